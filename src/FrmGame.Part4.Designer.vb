Partial Public Class FrmGame
    Inherits Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame))
        Me.Tb96.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb96.Location = New System.Drawing.Point(459, 634)
        Me.Tb96.MaxLength = 2
        Me.Tb96.Name = "Tb96"
        Me.Tb96.Size = New System.Drawing.Size(52, 34)
        Me.Tb96.TabIndex = 117
        Me.Tb96.Tag = "96"
        Me.Tb96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb95
        '
        Me.Tb95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb95.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb95.Location = New System.Drawing.Point(390, 634)
        Me.Tb95.MaxLength = 2
        Me.Tb95.Name = "Tb95"
        Me.Tb95.Size = New System.Drawing.Size(52, 34)
        Me.Tb95.TabIndex = 116
        Me.Tb95.Tag = "95"
        Me.Tb95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb94
        '
        Me.Tb94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb94.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb94.Location = New System.Drawing.Point(321, 634)
        Me.Tb94.MaxLength = 2
        Me.Tb94.Name = "Tb94"
        Me.Tb94.Size = New System.Drawing.Size(52, 34)
        Me.Tb94.TabIndex = 115
        Me.Tb94.Tag = "94"
        Me.Tb94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb93
        '
        Me.Tb93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb93.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb93.Location = New System.Drawing.Point(252, 634)
        Me.Tb93.MaxLength = 2
        Me.Tb93.Name = "Tb93"
        Me.Tb93.Size = New System.Drawing.Size(52, 34)
        Me.Tb93.TabIndex = 114
        Me.Tb93.Tag = "93"
        Me.Tb93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb92
        '
        Me.Tb92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb92.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb92.Location = New System.Drawing.Point(183, 634)
        Me.Tb92.MaxLength = 2
        Me.Tb92.Name = "Tb92"
        Me.Tb92.Size = New System.Drawing.Size(52, 34)
        Me.Tb92.TabIndex = 113
        Me.Tb92.Tag = "92"
        Me.Tb92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb91
        '
        Me.Tb91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb91.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb91.Location = New System.Drawing.Point(114, 634)
        Me.Tb91.MaxLength = 2
        Me.Tb91.Name = "Tb91"
        Me.Tb91.Size = New System.Drawing.Size(52, 34)
        Me.Tb91.TabIndex = 112
        Me.Tb91.Tag = "91"
        Me.Tb91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tb90
        '
        Me.Tb90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb90.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb90.Location = New System.Drawing.Point(45, 635)
        Me.Tb90.MaxLength = 2
        Me.Tb90.Name = "Tb90"
        Me.Tb90.Size = New System.Drawing.Size(52, 34)
        Me.Tb90.TabIndex = 111
        Me.Tb90.Tag = "90"
        Me.Tb90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnLP
        '
        Me.BtnLP.FlatAppearance.BorderSize = 0
        Me.BtnLP.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnLP.Image = CType(resources.GetObject("BtnLP.Image"), System.Drawing.Image)
        Me.BtnLP.Location = New System.Drawing.Point(757, 626)
        Me.BtnLP.Name = "BtnLP"
        Me.BtnLP.Size = New System.Drawing.Size(25, 40)
        Me.BtnLP.TabIndex = 275
        Me.BtnLP.UseVisualStyleBackColor = True
        Me.BtnLP.Visible = False
        '
        'TbLP
        '
        Me.TbLP.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TbLP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbLP.Font = New System.Drawing.Font("Times New Roman", 14.78571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbLP.ForeColor = System.Drawing.Color.LightGray
        Me.TbLP.Location = New System.Drawing.Point(736, 689)
        Me.TbLP.MaxLength = 2
        Me.TbLP.Name = "TbLP"
        Me.TbLP.Size = New System.Drawing.Size(44, 34)
        Me.TbLP.TabIndex = 276
        Me.TbLP.Tag = ""
        Me.TbLP.Text = "LP"
        Me.TbLP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Timer1
        '
        Me.Timer1.Interval = 18000
        '
        'BtnDebug
        '
        Me.BtnDebug.Location = New System.Drawing.Point(227, 12)
        Me.BtnDebug.Name = "BtnDebug"
        Me.BtnDebug.Size = New System.Drawing.Size(90, 30)
        Me.BtnDebug.TabIndex = 278
        Me.BtnDebug.Text = "Debug"
        Me.BtnDebug.UseVisualStyleBackColor = True
        '
        'PnlResultPanelContainer
        '
        Me.PnlResultPanelContainer.AutoScroll = True
        Me.PnlResultPanelContainer.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PnlResultPanelContainer.Controls.Add(Me.PnlResultPanel)
        Me.PnlResultPanelContainer.Location = New System.Drawing.Point(795, 104)
        Me.PnlResultPanelContainer.Name = "PnlResultPanelContainer"
        Me.PnlResultPanelContainer.Size = New System.Drawing.Size(225, 620)
        Me.PnlResultPanelContainer.TabIndex = 16
        '
        'PnlResultPanel
        '
        Me.PnlResultPanel.BackColor = System.Drawing.SystemColors.Control
        Me.PnlResultPanel.BackgroundImage = CType(resources.GetObject("PnlResultPanel.BackgroundImage"), System.Drawing.Image)
        Me.PnlResultPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime75)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus155)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus176)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus151)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus179)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus154)
        Me.PnlResultPanel.Controls.Add(Me.TbResult176)
        Me.PnlResultPanel.Controls.Add(Me.TbResult151)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus178)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus153)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus177)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus152)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus175)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus150)
        Me.PnlResultPanel.Controls.Add(Me.TbResult155)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus174)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus149)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus173)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus148)
        Me.PnlResultPanel.Controls.Add(Me.TbResult179)
        Me.PnlResultPanel.Controls.Add(Me.TbResult154)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus172)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus147)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus171)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus146)
        Me.PnlResultPanel.Controls.Add(Me.TbResult178)
        Me.PnlResultPanel.Controls.Add(Me.TbResult153)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus170)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus145)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus169)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus144)
        Me.PnlResultPanel.Controls.Add(Me.TbResult177)
        Me.PnlResultPanel.Controls.Add(Me.TbResult152)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus168)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus143)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus167)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus142)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus166)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus141)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus165)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus140)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus164)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus139)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus163)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus138)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus162)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus137)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus161)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus136)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus160)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus135)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus159)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus134)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus158)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus133)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus157)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus132)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus156)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus131)
        Me.PnlResultPanel.Controls.Add(Me.TbResult175)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus130)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus129)
        Me.PnlResultPanel.Controls.Add(Me.TbResult170)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus128)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus127)
        Me.PnlResultPanel.Controls.Add(Me.TbResult165)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus126)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus125)
        Me.PnlResultPanel.Controls.Add(Me.TbResult160)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus124)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus123)
        Me.PnlResultPanel.Controls.Add(Me.TbResult174)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus122)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus121)
        Me.PnlResultPanel.Controls.Add(Me.TbResult169)
        Me.PnlResultPanel.Controls.Add(Me.TbResult150)
        Me.PnlResultPanel.Controls.Add(Me.TbResult164)
        Me.PnlResultPanel.Controls.Add(Me.TbResult145)
        Me.PnlResultPanel.Controls.Add(Me.TbResult159)
        Me.PnlResultPanel.Controls.Add(Me.TbResult140)
        Me.PnlResultPanel.Controls.Add(Me.TbResult173)
        Me.PnlResultPanel.Controls.Add(Me.TbResult135)
        Me.PnlResultPanel.Controls.Add(Me.TbResult168)
        Me.PnlResultPanel.Controls.Add(Me.TbResult130)
        Me.PnlResultPanel.Controls.Add(Me.TbResult163)
        Me.PnlResultPanel.Controls.Add(Me.TbResult125)
        Me.PnlResultPanel.Controls.Add(Me.TbResult158)
        Me.PnlResultPanel.Controls.Add(Me.TbResult149)
        Me.PnlResultPanel.Controls.Add(Me.TbResult172)
        Me.PnlResultPanel.Controls.Add(Me.TbResult144)
        Me.PnlResultPanel.Controls.Add(Me.TbResult167)
        Me.PnlResultPanel.Controls.Add(Me.TbResult139)
        Me.PnlResultPanel.Controls.Add(Me.TbResult162)
        Me.PnlResultPanel.Controls.Add(Me.TbResult134)
        Me.PnlResultPanel.Controls.Add(Me.TbResult157)
        Me.PnlResultPanel.Controls.Add(Me.TbResult129)
        Me.PnlResultPanel.Controls.Add(Me.TbResult171)
        Me.PnlResultPanel.Controls.Add(Me.TbResult124)
        Me.PnlResultPanel.Controls.Add(Me.TbResult166)
        Me.PnlResultPanel.Controls.Add(Me.TbResult148)
        Me.PnlResultPanel.Controls.Add(Me.TbResult161)
        Me.PnlResultPanel.Controls.Add(Me.TbResult143)
        Me.PnlResultPanel.Controls.Add(Me.TbResult156)
        Me.PnlResultPanel.Controls.Add(Me.TbResult138)
        Me.PnlResultPanel.Controls.Add(Me.TbResult133)
        Me.PnlResultPanel.Controls.Add(Me.TbResult128)
        Me.PnlResultPanel.Controls.Add(Me.TbResult123)
        Me.PnlResultPanel.Controls.Add(Me.TbResult147)
        Me.PnlResultPanel.Controls.Add(Me.TbResult142)
        Me.PnlResultPanel.Controls.Add(Me.TbResult137)
        Me.PnlResultPanel.Controls.Add(Me.TbResult132)
        Me.PnlResultPanel.Controls.Add(Me.TbResult127)
        Me.PnlResultPanel.Controls.Add(Me.TbResult122)
        Me.PnlResultPanel.Controls.Add(Me.TbResult146)
        Me.PnlResultPanel.Controls.Add(Me.TbResult141)
        Me.PnlResultPanel.Controls.Add(Me.TbResult136)
        Me.PnlResultPanel.Controls.Add(Me.TbResult131)
        Me.PnlResultPanel.Controls.Add(Me.TbResult126)
        Me.PnlResultPanel.Controls.Add(Me.TbResult121)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus120)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus119)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus118)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus117)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus116)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus115)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus114)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus113)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus112)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus111)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus110)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus109)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus108)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus107)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus106)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus105)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus104)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus103)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus102)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus101)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus100)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus99)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus98)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus97)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus96)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus95)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus94)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus93)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus92)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus91)
        Me.PnlResultPanel.Controls.Add(Me.TbResult120)
        Me.PnlResultPanel.Controls.Add(Me.TbResult115)
        Me.PnlResultPanel.Controls.Add(Me.TbResult110)
        Me.PnlResultPanel.Controls.Add(Me.TbResult105)
        Me.PnlResultPanel.Controls.Add(Me.TbResult100)
        Me.PnlResultPanel.Controls.Add(Me.TbResult95)
        Me.PnlResultPanel.Controls.Add(Me.TbResult119)
        Me.PnlResultPanel.Controls.Add(Me.TbResult114)
        Me.PnlResultPanel.Controls.Add(Me.TbResult109)
        Me.PnlResultPanel.Controls.Add(Me.TbResult104)
        Me.PnlResultPanel.Controls.Add(Me.TbResult99)
        Me.PnlResultPanel.Controls.Add(Me.TbResult94)
        Me.PnlResultPanel.Controls.Add(Me.TbResult118)
        Me.PnlResultPanel.Controls.Add(Me.TbResult113)
        Me.PnlResultPanel.Controls.Add(Me.TbResult108)
        Me.PnlResultPanel.Controls.Add(Me.TbResult103)
        Me.PnlResultPanel.Controls.Add(Me.TbResult98)
        Me.PnlResultPanel.Controls.Add(Me.TbResult93)
        Me.PnlResultPanel.Controls.Add(Me.TbResult117)
        Me.PnlResultPanel.Controls.Add(Me.TbResult112)
        Me.PnlResultPanel.Controls.Add(Me.TbResult107)
        Me.PnlResultPanel.Controls.Add(Me.TbResult102)
        Me.PnlResultPanel.Controls.Add(Me.TbResult97)
        Me.PnlResultPanel.Controls.Add(Me.TbResult92)
        Me.PnlResultPanel.Controls.Add(Me.TbResult116)
        Me.PnlResultPanel.Controls.Add(Me.TbResult111)
        Me.PnlResultPanel.Controls.Add(Me.TbResult106)
        Me.PnlResultPanel.Controls.Add(Me.TbResult101)
        Me.PnlResultPanel.Controls.Add(Me.TbResult96)
        Me.PnlResultPanel.Controls.Add(Me.TbResult91)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus90)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus89)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus88)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus87)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus86)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus85)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus84)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus83)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus82)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus81)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus80)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus79)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus78)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus77)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus76)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus75)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus74)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus73)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus72)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus71)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus70)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus69)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus68)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus67)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus66)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus65)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus64)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus63)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus62)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus61)
        Me.PnlResultPanel.Controls.Add(Me.TbResult90)
        Me.PnlResultPanel.Controls.Add(Me.TbResult85)
        Me.PnlResultPanel.Controls.Add(Me.TbResult80)
        Me.PnlResultPanel.Controls.Add(Me.TbResult70)
        Me.PnlResultPanel.Controls.Add(Me.TbResult65)
        Me.PnlResultPanel.Controls.Add(Me.TbResult89)
        Me.PnlResultPanel.Controls.Add(Me.TbResult84)
        Me.PnlResultPanel.Controls.Add(Me.TbResult79)
        Me.PnlResultPanel.Controls.Add(Me.TbResult74)
        Me.PnlResultPanel.Controls.Add(Me.TbResult69)
        Me.PnlResultPanel.Controls.Add(Me.TbResult64)
        Me.PnlResultPanel.Controls.Add(Me.TbResult88)
        Me.PnlResultPanel.Controls.Add(Me.TbResult83)
        Me.PnlResultPanel.Controls.Add(Me.TbResult78)
        Me.PnlResultPanel.Controls.Add(Me.TbResult73)
        Me.PnlResultPanel.Controls.Add(Me.TbResult68)
        Me.PnlResultPanel.Controls.Add(Me.TbResult63)
        Me.PnlResultPanel.Controls.Add(Me.TbResult87)
        Me.PnlResultPanel.Controls.Add(Me.TbResult82)
        Me.PnlResultPanel.Controls.Add(Me.TbResult77)
        Me.PnlResultPanel.Controls.Add(Me.TbResult72)
        Me.PnlResultPanel.Controls.Add(Me.TbResult67)
        Me.PnlResultPanel.Controls.Add(Me.TbResult62)
        Me.PnlResultPanel.Controls.Add(Me.TbResult86)
        Me.PnlResultPanel.Controls.Add(Me.TbResult81)
        Me.PnlResultPanel.Controls.Add(Me.TbResult76)
        Me.PnlResultPanel.Controls.Add(Me.TbResult71)
        Me.PnlResultPanel.Controls.Add(Me.TbResult66)
        Me.PnlResultPanel.Controls.Add(Me.TbResult61)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus60)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus59)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus58)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus57)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus56)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus55)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus54)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus53)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus52)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus51)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus50)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus49)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus48)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus47)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus46)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus45)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus44)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus43)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus42)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus41)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus40)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus39)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus38)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus37)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus36)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus35)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus34)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus33)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus32)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus31)
        Me.PnlResultPanel.Controls.Add(Me.TbResult60)
        Me.PnlResultPanel.Controls.Add(Me.TbResult55)
        Me.PnlResultPanel.Controls.Add(Me.TbResult50)
        Me.PnlResultPanel.Controls.Add(Me.TbResult45)
        Me.PnlResultPanel.Controls.Add(Me.TbResult40)
        Me.PnlResultPanel.Controls.Add(Me.TbResult35)
        Me.PnlResultPanel.Controls.Add(Me.TbResult59)
        Me.PnlResultPanel.Controls.Add(Me.TbResult54)
        Me.PnlResultPanel.Controls.Add(Me.TbResult49)
        Me.PnlResultPanel.Controls.Add(Me.TbResult44)
        Me.PnlResultPanel.Controls.Add(Me.TbResult39)
        Me.PnlResultPanel.Controls.Add(Me.TbResult34)
        Me.PnlResultPanel.Controls.Add(Me.TbResult58)
        Me.PnlResultPanel.Controls.Add(Me.TbResult53)
        Me.PnlResultPanel.Controls.Add(Me.TbResult48)
        Me.PnlResultPanel.Controls.Add(Me.TbResult43)
        Me.PnlResultPanel.Controls.Add(Me.TbResult38)
        Me.PnlResultPanel.Controls.Add(Me.TbResult33)
        Me.PnlResultPanel.Controls.Add(Me.TbResult57)
        Me.PnlResultPanel.Controls.Add(Me.TbResult52)
        Me.PnlResultPanel.Controls.Add(Me.TbResult47)
        Me.PnlResultPanel.Controls.Add(Me.TbResult42)
        Me.PnlResultPanel.Controls.Add(Me.TbResult37)
        Me.PnlResultPanel.Controls.Add(Me.TbResult32)
        Me.PnlResultPanel.Controls.Add(Me.TbResult56)
        Me.PnlResultPanel.Controls.Add(Me.TbResult51)
        Me.PnlResultPanel.Controls.Add(Me.TbResult46)
        Me.PnlResultPanel.Controls.Add(Me.TbResult41)
        Me.PnlResultPanel.Controls.Add(Me.TbResult36)
        Me.PnlResultPanel.Controls.Add(Me.TbResult31)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus30)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus29)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus28)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus27)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus26)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus25)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus24)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus23)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus22)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus21)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus20)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus19)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus18)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus17)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus16)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus15)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus14)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus13)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus12)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus11)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus10)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus9)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus8)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus7)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus6)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus5)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus4)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus3)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus2)
        Me.PnlResultPanel.Controls.Add(Me.LbBonus1)
        Me.PnlResultPanel.Controls.Add(Me.TbResult30)
        Me.PnlResultPanel.Controls.Add(Me.TbResult25)
        Me.PnlResultPanel.Controls.Add(Me.TbResult20)
        Me.PnlResultPanel.Controls.Add(Me.TbResult15)
        Me.PnlResultPanel.Controls.Add(Me.TbResult10)
        Me.PnlResultPanel.Controls.Add(Me.TbResult5)
        Me.PnlResultPanel.Controls.Add(Me.TbResult29)
        Me.PnlResultPanel.Controls.Add(Me.TbResult24)
        Me.PnlResultPanel.Controls.Add(Me.TbResult19)
        Me.PnlResultPanel.Controls.Add(Me.TbResult14)
        Me.PnlResultPanel.Controls.Add(Me.TbResult9)
        Me.PnlResultPanel.Controls.Add(Me.TbResult4)
        Me.PnlResultPanel.Controls.Add(Me.TbResult28)
        Me.PnlResultPanel.Controls.Add(Me.TbResult23)
        Me.PnlResultPanel.Controls.Add(Me.TbResult18)
        Me.PnlResultPanel.Controls.Add(Me.TbResult13)
        Me.PnlResultPanel.Controls.Add(Me.TbResult8)
        Me.PnlResultPanel.Controls.Add(Me.TbResult3)
        Me.PnlResultPanel.Controls.Add(Me.TbResult27)
        Me.PnlResultPanel.Controls.Add(Me.TbResult22)
        Me.PnlResultPanel.Controls.Add(Me.TbResult17)
        Me.PnlResultPanel.Controls.Add(Me.TbResult12)
        Me.PnlResultPanel.Controls.Add(Me.TbResult7)
        Me.PnlResultPanel.Controls.Add(Me.TbResult2)
        Me.PnlResultPanel.Controls.Add(Me.TbResult26)
        Me.PnlResultPanel.Controls.Add(Me.TbResult21)
        Me.PnlResultPanel.Controls.Add(Me.TbResult16)
        Me.PnlResultPanel.Controls.Add(Me.TbResult11)
        Me.PnlResultPanel.Controls.Add(Me.TbResult6)
        Me.PnlResultPanel.Controls.Add(Me.TbResult1)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime176)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime151)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime155)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime179)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime154)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime178)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime153)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime177)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime152)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime175)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime170)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime165)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime160)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime174)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime169)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime150)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime164)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime145)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime159)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime140)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime173)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime135)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime168)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime130)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime163)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime125)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime158)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime149)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime172)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime144)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime167)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime139)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime162)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime134)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime157)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime129)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime171)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime124)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime166)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime148)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime161)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime143)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime156)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime138)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime133)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime128)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime123)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime147)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime142)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime137)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime132)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime127)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime122)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime146)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime141)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime136)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime131)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime126)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime121)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime120)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime115)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime110)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime105)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime100)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime95)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime119)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime114)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime109)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime104)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime99)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime94)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime118)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime113)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime108)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime103)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime98)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime93)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime117)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime112)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime107)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime102)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime97)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime92)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime116)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime111)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime106)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime101)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime96)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime91)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime90)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime85)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime80)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime70)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime65)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime89)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime84)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime79)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime74)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime69)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime64)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime88)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime83)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime78)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime73)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime68)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime63)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime87)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime82)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime77)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime72)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime67)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime62)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime86)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime81)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime76)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime71)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime66)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime61)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime60)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime55)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime50)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime45)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime40)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime35)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime59)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime54)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime49)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime44)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime39)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime34)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime58)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime53)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime48)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime43)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime38)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime33)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime57)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime52)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime47)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime42)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime37)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime32)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime56)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime51)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime46)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime41)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime36)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime31)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime30)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime25)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime20)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime15)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime10)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime5)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime29)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime24)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime19)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime14)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime9)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime4)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime28)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime23)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime18)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime13)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime8)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime3)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime27)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime22)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime17)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime12)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime7)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime2)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime26)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime21)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime16)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime11)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime6)
        Me.PnlResultPanel.Controls.Add(Me.LbResultTime1)
        Me.PnlResultPanel.Controls.Add(Me.TbResult75)
        Me.PnlResultPanel.Location = New System.Drawing.Point(0, 0)
        Me.PnlResultPanel.Name = "PnlResultPanel"
        Me.PnlResultPanel.Size = New System.Drawing.Size(202, 5380)
        Me.PnlResultPanel.TabIndex = 283
        '
        'LbResultTime75
        '
        Me.LbResultTime75.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime75.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime75.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime75.Location = New System.Drawing.Point(142, 2212)
        Me.LbResultTime75.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime75.Name = "LbResultTime75"
        Me.LbResultTime75.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime75.TabIndex = 233
        Me.LbResultTime75.Text = "0:00"
        Me.LbResultTime75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbBonus155
        '
        Me.LbBonus155.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus155.Image = CType(resources.GetObject("LbBonus155.Image"), System.Drawing.Image)
        Me.LbBonus155.Location = New System.Drawing.Point(115, 4609)
        Me.LbBonus155.Name = "LbBonus155"
        Me.LbBonus155.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus155.TabIndex = 462
        Me.LbBonus155.Text = "0"
        Me.LbBonus155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus155.Visible = False
        '
        'LbBonus176
        '
        Me.LbBonus176.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus176.Image = CType(resources.GetObject("LbBonus176.Image"), System.Drawing.Image)
        Me.LbBonus176.Location = New System.Drawing.Point(115, 5238)
        Me.LbBonus176.Name = "LbBonus176"
        Me.LbBonus176.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus176.TabIndex = 527
        Me.LbBonus176.Text = "0"
        Me.LbBonus176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus176.Visible = False
        '
        'LbBonus151
        '
        Me.LbBonus151.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus151.Image = CType(resources.GetObject("LbBonus151.Image"), System.Drawing.Image)
        Me.LbBonus151.Location = New System.Drawing.Point(48, 4519)
        Me.LbBonus151.Name = "LbBonus151"
        Me.LbBonus151.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus151.TabIndex = 453
        Me.LbBonus151.Text = "0"
        Me.LbBonus151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus151.Visible = False
        '
        'LbBonus179
        '
        Me.LbBonus179.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus179.Image = CType(resources.GetObject("LbBonus179.Image"), System.Drawing.Image)
        Me.LbBonus179.Location = New System.Drawing.Point(115, 5329)
        Me.LbBonus179.Name = "LbBonus179"
        Me.LbBonus179.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus179.TabIndex = 536
        Me.LbBonus179.Text = "0"
        Me.LbBonus179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus179.Visible = False
        '
        'LbBonus154
        '
        Me.LbBonus154.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus154.Image = CType(resources.GetObject("LbBonus154.Image"), System.Drawing.Image)
        Me.LbBonus154.Location = New System.Drawing.Point(48, 4608)
        Me.LbBonus154.Name = "LbBonus154"
        Me.LbBonus154.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus154.TabIndex = 461
        Me.LbBonus154.Text = "0"
        Me.LbBonus154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus154.Visible = False
        '
        'TbResult176
        '
        Me.TbResult176.BackColor = System.Drawing.Color.White
        Me.TbResult176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult176.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult176.ForeColor = System.Drawing.Color.Red
        Me.TbResult176.Location = New System.Drawing.Point(76, 5199)
        Me.TbResult176.MaxLength = 2
        Me.TbResult176.Multiline = True
        Me.TbResult176.Name = "TbResult176"
        Me.TbResult176.ReadOnly = True
        Me.TbResult176.ShortcutsEnabled = False
        Me.TbResult176.Size = New System.Drawing.Size(60, 60)
        Me.TbResult176.TabIndex = 525
        Me.TbResult176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult151
        '
        Me.TbResult151.BackColor = System.Drawing.Color.White
        Me.TbResult151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult151.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult151.ForeColor = System.Drawing.Color.Blue
        Me.TbResult151.Location = New System.Drawing.Point(9, 4480)
        Me.TbResult151.MaxLength = 2
        Me.TbResult151.Multiline = True
        Me.TbResult151.Name = "TbResult151"
        Me.TbResult151.ReadOnly = True
        Me.TbResult151.ShortcutsEnabled = False
        Me.TbResult151.Size = New System.Drawing.Size(60, 60)
        Me.TbResult151.TabIndex = 452
        Me.TbResult151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbBonus178
        '
        Me.LbBonus178.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus178.Image = CType(resources.GetObject("LbBonus178.Image"), System.Drawing.Image)
        Me.LbBonus178.Location = New System.Drawing.Point(48, 5329)
        Me.LbBonus178.Name = "LbBonus178"
        Me.LbBonus178.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus178.TabIndex = 535
        Me.LbBonus178.Text = "0"
        Me.LbBonus178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus178.Visible = False
        '
        'LbBonus153
        '
        Me.LbBonus153.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus153.Image = CType(resources.GetObject("LbBonus153.Image"), System.Drawing.Image)
        Me.LbBonus153.Location = New System.Drawing.Point(181, 4520)
        Me.LbBonus153.Name = "LbBonus153"
        Me.LbBonus153.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus153.TabIndex = 460
        Me.LbBonus153.Text = "0"
        Me.LbBonus153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus153.Visible = False
        '
        'LbBonus177
        '
        Me.LbBonus177.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus177.Image = CType(resources.GetObject("LbBonus177.Image"), System.Drawing.Image)
        Me.LbBonus177.Location = New System.Drawing.Point(181, 5238)
        Me.LbBonus177.Name = "LbBonus177"
        Me.LbBonus177.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus177.TabIndex = 534
        Me.LbBonus177.Text = "0"
        Me.LbBonus177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus177.Visible = False
        '
        'LbBonus152
        '
        Me.LbBonus152.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus152.Image = CType(resources.GetObject("LbBonus152.Image"), System.Drawing.Image)
        Me.LbBonus152.Location = New System.Drawing.Point(115, 4520)
        Me.LbBonus152.Name = "LbBonus152"
        Me.LbBonus152.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus152.TabIndex = 459
        Me.LbBonus152.Text = "0"
        Me.LbBonus152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus152.Visible = False
        '
        'LbBonus175
        '
        Me.LbBonus175.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus175.Image = CType(resources.GetObject("LbBonus175.Image"), System.Drawing.Image)
        Me.LbBonus175.Location = New System.Drawing.Point(48, 5239)
        Me.LbBonus175.Name = "LbBonus175"
        Me.LbBonus175.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus175.TabIndex = 522
        Me.LbBonus175.Text = "0"
        Me.LbBonus175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus175.Visible = False
        '
        'LbBonus150
        '
        Me.LbBonus150.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus150.Image = CType(resources.GetObject("LbBonus150.Image"), System.Drawing.Image)
        Me.LbBonus150.Location = New System.Drawing.Point(181, 4431)
        Me.LbBonus150.Name = "LbBonus150"
        Me.LbBonus150.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus150.TabIndex = 450
        Me.LbBonus150.Text = "0"
        Me.LbBonus150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus150.Visible = False
        '
        'TbResult155
        '
        Me.TbResult155.BackColor = System.Drawing.Color.White
        Me.TbResult155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult155.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult155.ForeColor = System.Drawing.Color.Blue
        Me.TbResult155.Location = New System.Drawing.Point(76, 4569)
        Me.TbResult155.MaxLength = 2
        Me.TbResult155.Multiline = True
        Me.TbResult155.Name = "TbResult155"
        Me.TbResult155.ReadOnly = True
        Me.TbResult155.ShortcutsEnabled = False
        Me.TbResult155.Size = New System.Drawing.Size(60, 60)
        Me.TbResult155.TabIndex = 458
        Me.TbResult155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbBonus174
        '
        Me.LbBonus174.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus174.Image = CType(resources.GetObject("LbBonus174.Image"), System.Drawing.Image)
        Me.LbBonus174.Location = New System.Drawing.Point(181, 5148)
        Me.LbBonus174.Name = "LbBonus174"
        Me.LbBonus174.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus174.TabIndex = 521
        Me.LbBonus174.Text = "0"
        Me.LbBonus174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus174.Visible = False
        '
        'LbBonus149
        '
        Me.LbBonus149.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus149.Image = CType(resources.GetObject("LbBonus149.Image"), System.Drawing.Image)
        Me.LbBonus149.Location = New System.Drawing.Point(115, 4430)
        Me.LbBonus149.Name = "LbBonus149"
        Me.LbBonus149.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus149.TabIndex = 449
        Me.LbBonus149.Text = "0"
        Me.LbBonus149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus149.Visible = False
        '
        'LbBonus173
        '
        Me.LbBonus173.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus173.Image = CType(resources.GetObject("LbBonus173.Image"), System.Drawing.Image)
        Me.LbBonus173.Location = New System.Drawing.Point(115, 5148)
        Me.LbBonus173.Name = "LbBonus173"
        Me.LbBonus173.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus173.TabIndex = 520
        Me.LbBonus173.Text = "0"
        Me.LbBonus173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
