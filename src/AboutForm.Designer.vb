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
        Me.lbDateCaption = New System.Windows.Forms.Label()
        Me.lbNameCaption = New System.Windows.Forms.Label()
        Me.lbVerCaption = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lbAppDate = New System.Windows.Forms.Label()
        Me.lbAppVer = New System.Windows.Forms.Label()
        Me.lbAppName = New System.Windows.Forms.Label()
        Me.lbAppContact = New System.Windows.Forms.Label()
        Me.lbAppWebsite = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbDateCaption
        '
        Me.lbDateCaption.AutoSize = True
        Me.lbDateCaption.BackColor = System.Drawing.Color.Transparent
        Me.lbDateCaption.Location = New System.Drawing.Point(88, 58)
        Me.lbDateCaption.Name = "lbDateCaption"
        Me.lbDateCaption.Size = New System.Drawing.Size(29, 12)
        Me.lbDateCaption.TabIndex = 25
        Me.lbDateCaption.Text = "日期"
        '
        'lbNameCaption
        '
        Me.lbNameCaption.AutoSize = True
        Me.lbNameCaption.BackColor = System.Drawing.Color.Transparent
        Me.lbNameCaption.Location = New System.Drawing.Point(88, 12)
        Me.lbNameCaption.Name = "lbNameCaption"
        Me.lbNameCaption.Size = New System.Drawing.Size(29, 12)
        Me.lbNameCaption.TabIndex = 24
        Me.lbNameCaption.Text = "名称"
        '
        'lbVerCaption
        '
        Me.lbVerCaption.AutoSize = True
        Me.lbVerCaption.BackColor = System.Drawing.Color.Transparent
        Me.lbVerCaption.Location = New System.Drawing.Point(88, 35)
        Me.lbVerCaption.Name = "lbVerCaption"
        Me.lbVerCaption.Size = New System.Drawing.Size(29, 12)
        Me.lbVerCaption.TabIndex = 23
        Me.lbVerCaption.Text = "版本"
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
        Me.Controls.Add(Me.lbDateCaption)
        Me.Controls.Add(Me.lbNameCaption)
        Me.Controls.Add(Me.lbVerCaption)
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
    Friend WithEvents lbDateCaption As System.Windows.Forms.Label
    Friend WithEvents lbNameCaption As System.Windows.Forms.Label
    Friend WithEvents lbVerCaption As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbAppDate As System.Windows.Forms.Label
    Friend WithEvents lbAppVer As System.Windows.Forms.Label
    Friend WithEvents lbAppName As System.Windows.Forms.Label
    Friend WithEvents lbAppContact As System.Windows.Forms.Label
    Friend WithEvents lbAppWebsite As System.Windows.Forms.Label
End Class
