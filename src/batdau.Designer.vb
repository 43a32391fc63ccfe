<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class batdau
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
        Me.cbbieu = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tky = New System.Windows.Forms.TextBox()
        Me.bdongy = New System.Windows.Forms.Button()
        Me.bthoat = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Biểu báo cáo"
        '
        'cbbieu
        '
        Me.cbbieu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbbieu.Location = New System.Drawing.Point(100, 15)
        Me.cbbieu.Name = "cbbieu"
        Me.cbbieu.Size = New System.Drawing.Size(260, 21)
        Me.cbbieu.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Kỳ thống kê"
        '
        'tky
        '
        Me.tky.Location = New System.Drawing.Point(100, 49)
        Me.tky.Name = "tky"
        Me.tky.Size = New System.Drawing.Size(260, 20)
        Me.tky.TabIndex = 3
        '
        'bdongy
        '
        Me.bdongy.Location = New System.Drawing.Point(100, 85)
        Me.bdongy.Name = "bdongy"
        Me.bdongy.Size = New System.Drawing.Size(75, 26)
        Me.bdongy.TabIndex = 4
        Me.bdongy.Text = "Đồng ý"
        Me.bdongy.UseVisualStyleBackColor = True
        '
        'bthoat
        '
        Me.bthoat.Location = New System.Drawing.Point(285, 85)
        Me.bthoat.Name = "bthoat"
        Me.bthoat.Size = New System.Drawing.Size(75, 26)
        Me.bthoat.TabIndex = 5
        Me.bthoat.Text = "Thoát"
        Me.bthoat.UseVisualStyleBackColor = True
        '
        'batdau
        '
        Me.AcceptButton = Me.bdongy
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 125)
        Me.ControlBox = False
        Me.Controls.Add(Me.bthoat)
        Me.Controls.Add(Me.bdongy)
        Me.Controls.Add(Me.tky)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cbbieu)
        Me.Controls.Add(Me.Label1)
        Me.Name = "batdau"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chọn biểu báo cáo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents cbbieu As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents tky As TextBox
    Friend WithEvents bdongy As Button
    Friend WithEvents bthoat As Button
End Class
