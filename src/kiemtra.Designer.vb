<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kiemtra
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
        Me.lketqua = New System.Windows.Forms.ListBox()
        Me.bthoat = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lketqua
        '
        Me.lketqua.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lketqua.Location = New System.Drawing.Point(12, 12)
        Me.lketqua.Name = "lketqua"
        Me.lketqua.Size = New System.Drawing.Size(400, 251)
        Me.lketqua.TabIndex = 0
        '
        'bthoat
        '
        Me.bthoat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bthoat.Location = New System.Drawing.Point(337, 280)
        Me.bthoat.Name = "bthoat"
        Me.bthoat.Size = New System.Drawing.Size(75, 26)
        Me.bthoat.TabIndex = 1
        Me.bthoat.Text = "Thoát"
        Me.bthoat.UseVisualStyleBackColor = True
        '
        'kiemtra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 318)
        Me.Controls.Add(Me.bthoat)
        Me.Controls.Add(Me.lketqua)
        Me.Name = "kiemtra"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "kiemtra"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lketqua As ListBox
    Friend WithEvents bthoat As Button
End Class
