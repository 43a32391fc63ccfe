<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class nhandulieu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ttep = New System.Windows.Forms.TextBox()
        Me.bchon = New System.Windows.Forms.Button()
        Me.bnhan = New System.Windows.Forms.Button()
        Me.bthoat = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Tệp dữ liệu"
        '
        'ttep
        '
        Me.ttep.Location = New System.Drawing.Point(100, 15)
        Me.ttep.Name = "ttep"
        Me.ttep.Size = New System.Drawing.Size(300, 20)
        Me.ttep.TabIndex = 1
        '
        'bchon
        '
        Me.bchon.Location = New System.Drawing.Point(406, 13)
        Me.bchon.Name = "bchon"
        Me.bchon.Size = New System.Drawing.Size(30, 24)
        Me.bchon.TabIndex = 2
        Me.bchon.Text = "..."
        Me.bchon.UseVisualStyleBackColor = True
        '
        'bnhan
        '
        Me.bnhan.Location = New System.Drawing.Point(100, 50)
        Me.bnhan.Name = "bnhan"
        Me.bnhan.Size = New System.Drawing.Size(75, 26)
        Me.bnhan.TabIndex = 3
        Me.bnhan.Text = "Nhận"
        Me.bnhan.UseVisualStyleBackColor = True
        '
        'bthoat
        '
        Me.bthoat.Location = New System.Drawing.Point(325, 50)
        Me.bthoat.Name = "bthoat"
        Me.bthoat.Size = New System.Drawing.Size(75, 26)
        Me.bthoat.TabIndex = 4
        Me.bthoat.Text = "Thoát"
        Me.bthoat.UseVisualStyleBackColor = True
        '
        'nhandulieu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(450, 90)
        Me.Controls.Add(Me.bthoat)
        Me.Controls.Add(Me.bnhan)
        Me.Controls.Add(Me.bchon)
        Me.Controls.Add(Me.ttep)
        Me.Controls.Add(Me.Label1)
        Me.Name = "nhandulieu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Nhận dữ liệu"
        Me.OpenFileDialog1.Filter = "Tệp dữ liệu (*.mdb)|*.mdb"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents ttep As TextBox
    Friend WithEvents bchon As Button
    Friend WithEvents bnhan As Button
    Friend WithEvents bthoat As Button
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
End Class
