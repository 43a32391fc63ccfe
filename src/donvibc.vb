Public Class donvibc
    Inherits Form
End Class
