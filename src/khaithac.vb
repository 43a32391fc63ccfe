Public Class khaithac
    Inherits Form
End Class
