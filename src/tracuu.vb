Public Class tracuu
    Inherits Form
End Class
