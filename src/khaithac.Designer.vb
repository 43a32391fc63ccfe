<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class khaithac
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
        Me.dluoi = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tdieukien = New System.Windows.Forms.TextBox()
        Me.bloc = New System.Windows.Forms.Button()
        Me.lsodong = New System.Windows.Forms.Label()
        Me.bthoat = New System.Windows.Forms.Button()
        CType(Me.dluoi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dluoi
        '
        Me.dluoi.AllowUserToAddRows = False
        Me.dluoi.AllowUserToDeleteRows = False
        Me.dluoi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dluoi.Location = New System.Drawing.Point(12, 12)
        Me.dluoi.Name = "dluoi"
        Me.dluoi.ReadOnly = True
        Me.dluoi.Size = New System.Drawing.Size(560, 300)
        Me.dluoi.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 331)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Điều kiện"
        '
        'tdieukien
        '
        Me.tdieukien.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tdieukien.Location = New System.Drawing.Point(75, 328)
        Me.tdieukien.Name = "tdieukien"
        Me.tdieukien.Size = New System.Drawing.Size(180, 20)
        Me.tdieukien.TabIndex = 2
        '
        'bloc
        '
        Me.bloc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bloc.Location = New System.Drawing.Point(265, 325)
        Me.bloc.Name = "bloc"
        Me.bloc.Size = New System.Drawing.Size(75, 26)
        Me.bloc.TabIndex = 3
        Me.bloc.Text = "Lọc"
        Me.bloc.UseVisualStyleBackColor = True
        '
        'lsodong
        '
        Me.lsodong.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lsodong.AutoSize = True
        Me.lsodong.Location = New System.Drawing.Point(355, 331)
        Me.lsodong.Name = "lsodong"
        Me.lsodong.Size = New System.Drawing.Size(60, 13)
        Me.lsodong.TabIndex = 4
        Me.lsodong.Text = "Số dòng"
        '
        'bthoat
        '
        Me.bthoat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bthoat.Location = New System.Drawing.Point(497, 325)
        Me.bthoat.Name = "bthoat"
        Me.bthoat.Size = New System.Drawing.Size(75, 26)
        Me.bthoat.TabIndex = 5
        Me.bthoat.Text = "Thoát"
        Me.bthoat.UseVisualStyleBackColor = True
        '
        'khaithac
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 361)
        Me.Controls.Add(Me.bthoat)
        Me.Controls.Add(Me.lsodong)
        Me.Controls.Add(Me.bloc)
        Me.Controls.Add(Me.tdieukien)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dluoi)
        Me.Name = "khaithac"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Khai thác dữ liệu"
        CType(Me.dluoi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents dluoi As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents tdieukien As TextBox
    Friend WithEvents bloc As Button
    Friend WithEvents lsodong As Label
    Friend WithEvents bthoat As Button
End Class
