Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.b22.Chinh
        End Sub
    End Class
End Namespace
