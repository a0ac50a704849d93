<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLogin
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLogin))
        Me.PbLogo = New System.Windows.Forms.PictureBox()
        Me.TbUserName = New System.Windows.Forms.TextBox()
        Me.TbPassword = New System.Windows.Forms.TextBox()
        Me.BtnLogin = New System.Windows.Forms.Button()
        Me.PnlLogin = New System.Windows.Forms.Panel()
        Me.LbContact = New System.Windows.Forms.Label()
        Me.BtnSetting = New System.Windows.Forms.Button()
        Me.btnAmmy = New System.Windows.Forms.Button()
        Me.BtnQuit = New System.Windows.Forms.Button()
        Me.BtnAmmyy = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        CType(Me.PbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlLogin.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PbLogo
        '
        Me.PbLogo.BackColor = System.Drawing.Color.Transparent
        Me.PbLogo.Location = New System.Drawing.Point(307, 297)
        Me.PbLogo.Name = "PbLogo"
        Me.PbLogo.Size = New System.Drawing.Size(410, 135)
        Me.PbLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PbLogo.TabIndex = 1
        Me.PbLogo.TabStop = False
        '
        'TbUserName
        '
        Me.TbUserName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbUserName.Location = New System.Drawing.Point(381, 453)
        Me.TbUserName.Name = "TbUserName"
        Me.TbUserName.Size = New System.Drawing.Size(287, 29)
        Me.TbUserName.TabIndex = 0
        Me.TbUserName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbPassword
        '
        Me.TbPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbPassword.Location = New System.Drawing.Point(381, 492)
        Me.TbPassword.Name = "TbPassword"
        Me.TbPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TbPassword.Size = New System.Drawing.Size(287, 29)
        Me.TbPassword.TabIndex = 1
        Me.TbPassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnLogin
        '
        Me.BtnLogin.BackColor = System.Drawing.Color.Transparent
        Me.BtnLogin.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnLogin.FlatAppearance.BorderSize = 0
        Me.BtnLogin.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnLogin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLogin.ForeColor = System.Drawing.Color.White
        Me.BtnLogin.Image = CType(resources.GetObject("BtnLogin.Image"), System.Drawing.Image)
        Me.BtnLogin.Location = New System.Drawing.Point(381, 537)
        Me.BtnLogin.Name = "BtnLogin"
        Me.BtnLogin.Size = New System.Drawing.Size(287, 47)
        Me.BtnLogin.TabIndex = 2
        Me.BtnLogin.UseVisualStyleBackColor = False
        '
        'PnlLogin
        '
        Me.PnlLogin.BackgroundImage = CType(resources.GetObject("PnlLogin.BackgroundImage"), System.Drawing.Image)
        Me.PnlLogin.Controls.Add(Me.LbContact)
        Me.PnlLogin.Location = New System.Drawing.Point(585, 179)
        Me.PnlLogin.Name = "PnlLogin"
        Me.PnlLogin.Size = New System.Drawing.Size(371, 112)
        Me.PnlLogin.TabIndex = 5
        Me.PnlLogin.Visible = False
        '
        'LbContact
        '
        Me.LbContact.BackColor = System.Drawing.Color.Transparent
        Me.LbContact.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbContact.ForeColor = System.Drawing.Color.Red
        Me.LbContact.Location = New System.Drawing.Point(40, 84)
        Me.LbContact.Name = "LbContact"
        Me.LbContact.Size = New System.Drawing.Size(275, 24)
        Me.LbContact.TabIndex = 6
        Me.LbContact.Text = "If Any Problem Contact : 5550100100"
        Me.LbContact.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSetting
        '
        Me.BtnSetting.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSetting.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSetting.FlatAppearance.BorderSize = 0
        Me.BtnSetting.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSetting.Image = CType(resources.GetObject("BtnSetting.Image"), System.Drawing.Image)
        Me.BtnSetting.Location = New System.Drawing.Point(1, 671)
        Me.BtnSetting.Name = "BtnSetting"
        Me.BtnSetting.Size = New System.Drawing.Size(92, 57)
        Me.BtnSetting.TabIndex = 7
        Me.BtnSetting.UseVisualStyleBackColor = False
        Me.BtnSetting.Visible = False
        '
        'btnAmmy
        '
        Me.btnAmmy.BackColor = System.Drawing.SystemColors.Control
        Me.btnAmmy.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnAmmy.FlatAppearance.BorderSize = 0
        Me.btnAmmy.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnAmmy.Image = CType(resources.GetObject("btnAmmy.Image"), System.Drawing.Image)
        Me.btnAmmy.Location = New System.Drawing.Point(930, 671)
        Me.btnAmmy.Name = "btnAmmy"
        Me.btnAmmy.Size = New System.Drawing.Size(92, 57)
        Me.btnAmmy.TabIndex = 8
        Me.btnAmmy.UseVisualStyleBackColor = False
        Me.btnAmmy.Visible = False
        '
        'BtnQuit
        '
        Me.BtnQuit.BackColor = System.Drawing.Color.Transparent
        Me.BtnQuit.FlatAppearance.BorderSize = 0
        Me.BtnQuit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnQuit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnQuit.ForeColor = System.Drawing.Color.White
        Me.BtnQuit.Image = CType(resources.GetObject("BtnQuit.Image"), System.Drawing.Image)
        Me.BtnQuit.Location = New System.Drawing.Point(531, 597)
        Me.BtnQuit.Name = "BtnQuit"
        Me.BtnQuit.Size = New System.Drawing.Size(137, 52)
        Me.BtnQuit.TabIndex = 9
        Me.BtnQuit.UseVisualStyleBackColor = False
        '
        'BtnAmmyy
        '
        Me.BtnAmmyy.BackColor = System.Drawing.Color.LightCoral
        Me.BtnAmmyy.FlatAppearance.BorderSize = 0
        Me.BtnAmmyy.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnAmmyy.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAmmyy.ForeColor = System.Drawing.Color.White
        Me.BtnAmmyy.Image = CType(resources.GetObject("BtnAmmyy.Image"), System.Drawing.Image)
        Me.BtnAmmyy.Location = New System.Drawing.Point(381, 597)
        Me.BtnAmmyy.Name = "BtnAmmyy"
        Me.BtnAmmyy.Size = New System.Drawing.Size(137, 52)
        Me.BtnAmmyy.TabIndex = 10
        Me.BtnAmmyy.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(356, 458)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(19, 24)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(387, 497)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(387, 458)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox3.TabIndex = 13
        Me.PictureBox3.TabStop = False
        '
        'FrmLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TbUserName)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.BtnAmmyy)
        Me.Controls.Add(Me.BtnQuit)
        Me.Controls.Add(Me.btnAmmy)
        Me.Controls.Add(Me.BtnLogin)
        Me.Controls.Add(Me.BtnSetting)
        Me.Controls.Add(Me.PnlLogin)
        Me.Controls.Add(Me.PbLogo)
        Me.Controls.Add(Me.TbPassword)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "FrmLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmLogin"
        CType(Me.PbLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlLogin.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PbLogo As System.Windows.Forms.PictureBox
    Friend WithEvents TbUserName As System.Windows.Forms.TextBox
    Friend WithEvents TbPassword As System.Windows.Forms.TextBox
    Friend WithEvents BtnLogin As System.Windows.Forms.Button
    Friend WithEvents PnlLogin As System.Windows.Forms.Panel
    Friend WithEvents LbContact As System.Windows.Forms.Label
    Friend WithEvents BtnSetting As System.Windows.Forms.Button
    Friend WithEvents btnAmmy As System.Windows.Forms.Button
    Friend WithEvents BtnQuit As System.Windows.Forms.Button
    Friend WithEvents BtnAmmyy As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
End Class
