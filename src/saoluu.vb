Public Class saoluu
    Inherits Form
End Class
