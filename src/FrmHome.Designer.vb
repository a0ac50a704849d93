<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmHome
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmHome))
        Me.pbLogo = New System.Windows.Forms.PictureBox()
        Me.BtnConnect = New System.Windows.Forms.Button()
        Me.PbWhatsApp = New System.Windows.Forms.PictureBox()
        Me.BtnAmmyy = New System.Windows.Forms.Button()
        Me.BtnQuit = New System.Windows.Forms.Button()
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbWhatsApp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbLogo
        '
        Me.pbLogo.BackColor = System.Drawing.Color.Transparent
        Me.pbLogo.Location = New System.Drawing.Point(307, 192)
        Me.pbLogo.Name = "pbLogo"
        Me.pbLogo.Size = New System.Drawing.Size(410, 135)
        Me.pbLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbLogo.TabIndex = 0
        Me.pbLogo.TabStop = False
        '
        'BtnConnect
        '
        Me.BtnConnect.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(2, Byte), Integer))
        Me.BtnConnect.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnConnect.FlatAppearance.BorderSize = 0
        Me.BtnConnect.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnConnect.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnConnect.ForeColor = System.Drawing.Color.White
        Me.BtnConnect.Location = New System.Drawing.Point(362, 346)
        Me.BtnConnect.Name = "BtnConnect"
        Me.BtnConnect.Size = New System.Drawing.Size(301, 56)
        Me.BtnConnect.TabIndex = 1
        Me.BtnConnect.Text = "Login"
        Me.BtnConnect.UseVisualStyleBackColor = False
        '
        'PbWhatsApp
        '
        Me.PbWhatsApp.BackColor = System.Drawing.Color.Transparent
        Me.PbWhatsApp.Image = CType(resources.GetObject("PbWhatsApp.Image"), System.Drawing.Image)
        Me.PbWhatsApp.Location = New System.Drawing.Point(388, 544)
        Me.PbWhatsApp.Name = "PbWhatsApp"
        Me.PbWhatsApp.Size = New System.Drawing.Size(183, 40)
        Me.PbWhatsApp.TabIndex = 10
        Me.PbWhatsApp.TabStop = False
        Me.PbWhatsApp.Visible = False
        '
        'BtnAmmyy
        '
        Me.BtnAmmyy.BackColor = System.Drawing.Color.LightCoral
        Me.BtnAmmyy.FlatAppearance.BorderSize = 0
        Me.BtnAmmyy.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnAmmyy.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAmmyy.ForeColor = System.Drawing.Color.White
        Me.BtnAmmyy.Image = CType(resources.GetObject("BtnAmmyy.Image"), System.Drawing.Image)
        Me.BtnAmmyy.Location = New System.Drawing.Point(362, 419)
        Me.BtnAmmyy.Name = "BtnAmmyy"
        Me.BtnAmmyy.Size = New System.Drawing.Size(137, 52)
        Me.BtnAmmyy.TabIndex = 12
        Me.BtnAmmyy.UseVisualStyleBackColor = False
        '
        'BtnQuit
        '
        Me.BtnQuit.BackColor = System.Drawing.Color.Transparent
        Me.BtnQuit.FlatAppearance.BorderSize = 0
        Me.BtnQuit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnQuit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnQuit.ForeColor = System.Drawing.Color.White
        Me.BtnQuit.Image = CType(resources.GetObject("BtnQuit.Image"), System.Drawing.Image)
        Me.BtnQuit.Location = New System.Drawing.Point(526, 419)
        Me.BtnQuit.Name = "BtnQuit"
        Me.BtnQuit.Size = New System.Drawing.Size(137, 52)
        Me.BtnQuit.TabIndex = 11
        Me.BtnQuit.UseVisualStyleBackColor = False
        '
        'FrmHome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.BtnAmmyy)
        Me.Controls.Add(Me.BtnQuit)
        Me.Controls.Add(Me.PbWhatsApp)
        Me.Controls.Add(Me.BtnConnect)
        Me.Controls.Add(Me.pbLogo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "FrmHome"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmMain"
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbWhatsApp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pbLogo As System.Windows.Forms.PictureBox
    Friend WithEvents BtnConnect As System.Windows.Forms.Button
    Friend WithEvents PbWhatsApp As System.Windows.Forms.PictureBox
    Friend WithEvents BtnAmmyy As System.Windows.Forms.Button
    Friend WithEvents BtnQuit As System.Windows.Forms.Button
End Class
