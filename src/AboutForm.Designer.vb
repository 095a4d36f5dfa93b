<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutForm
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutForm))
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lbAppDate = New System.Windows.Forms.Label()
        Me.lbAppVer = New System.Windows.Forms.Label()
        Me.lbAppName = New System.Windows.Forms.Label()
        Me.lbAppContact = New System.Windows.Forms.Label()
        Me.lbAppWebsite = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Location = New System.Drawing.Point(88, 58)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(29, 12)
        Me.Label109.TabIndex = 25
        Me.Label109.Text = "日期"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Location = New System.Drawing.Point(88, 12)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(29, 12)
        Me.Label108.TabIndex = 24
        Me.Label108.Text = "名称"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Location = New System.Drawing.Point(88, 35)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(29, 12)
        Me.Label107.TabIndex = 23
        Me.Label107.Text = "版本"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'lbAppDate
        '
        Me.lbAppDate.AutoSize = True
        Me.lbAppDate.BackColor = System.Drawing.Color.Transparent
        Me.lbAppDate.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbAppDate.ForeColor = System.Drawing.Color.Blue
        Me.lbAppDate.Location = New System.Drawing.Point(123, 57)
        Me.lbAppDate.Name = "lbAppDate"
        Me.lbAppDate.Size = New System.Drawing.Size(35, 14)
        Me.lbAppDate.TabIndex = 20
        Me.lbAppDate.Text = "日期"
        '
        'lbAppVer
        '
        Me.lbAppVer.AutoSize = True
        Me.lbAppVer.BackColor = System.Drawing.Color.Transparent
        Me.lbAppVer.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbAppVer.ForeColor = System.Drawing.Color.Blue
        Me.lbAppVer.Location = New System.Drawing.Point(123, 33)
        Me.lbAppVer.Name = "lbAppVer"
        Me.lbAppVer.Size = New System.Drawing.Size(35, 14)
        Me.lbAppVer.TabIndex = 19
        Me.lbAppVer.Text = "版本"
        '
        'lbAppName
        '
        Me.lbAppName.AutoSize = True
        Me.lbAppName.BackColor = System.Drawing.Color.Transparent
        Me.lbAppName.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbAppName.ForeColor = System.Drawing.Color.Blue
        Me.lbAppName.Location = New System.Drawing.Point(123, 9)
        Me.lbAppName.Name = "lbAppName"
        Me.lbAppName.Size = New System.Drawing.Size(49, 14)
        Me.lbAppName.TabIndex = 18
        Me.lbAppName.Text = "程序名"
        '
        'lbAppContact
        '
        Me.lbAppContact.AutoSize = True
        Me.lbAppContact.BackColor = System.Drawing.Color.Transparent
        Me.lbAppContact.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbAppContact.ForeColor = System.Drawing.Color.Blue
        Me.lbAppContact.Location = New System.Drawing.Point(12, 80)
        Me.lbAppContact.Name = "lbAppContact"
        Me.lbAppContact.Size = New System.Drawing.Size(35, 14)
        Me.lbAppContact.TabIndex = 26
        Me.lbAppContact.Text = "说明"
        '
        'lbAppWebsite
        '
        Me.lbAppWebsite.AutoSize = True
        Me.lbAppWebsite.BackColor = System.Drawing.Color.Transparent
        Me.lbAppWebsite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbAppWebsite.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbAppWebsite.ForeColor = System.Drawing.Color.Blue
        Me.lbAppWebsite.Location = New System.Drawing.Point(12, 130)
        Me.lbAppWebsite.Name = "lbAppWebsite"
        Me.lbAppWebsite.Size = New System.Drawing.Size(35, 14)
        Me.lbAppWebsite.TabIndex = 27
        Me.lbAppWebsite.Text = "淘宝"
        '
        'AboutForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(370, 164)
        Me.Controls.Add(Me.lbAppWebsite)
        Me.Controls.Add(Me.lbAppContact)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lbAppDate)
        Me.Controls.Add(Me.lbAppVer)
        Me.Controls.Add(Me.lbAppName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "AboutForm"
        Me.ShowInTaskbar = False
        Me.Text = "关于本程序"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbAppDate As System.Windows.Forms.Label
    Friend WithEvents lbAppVer As System.Windows.Forms.Label
    Friend WithEvents lbAppName As System.Windows.Forms.Label
    Friend WithEvents lbAppContact As System.Windows.Forms.Label
    Friend WithEvents lbAppWebsite As System.Windows.Forms.Label
End Class
