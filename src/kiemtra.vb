Public Class kiemtra
    Inherits Form
End Class
