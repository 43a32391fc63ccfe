Public Class nhandulieu
    Inherits Form
End Class
