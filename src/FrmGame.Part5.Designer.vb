Partial Class FrmGame
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame))
        Me.LbBonus173.Visible = False
        '
        'LbBonus148
        '
        Me.LbBonus148.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus148.Image = CType(resources.GetObject("LbBonus148.Image"), System.Drawing.Image)
        Me.LbBonus148.Location = New System.Drawing.Point(48, 4430)
        Me.LbBonus148.Name = "LbBonus148"
        Me.LbBonus148.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus148.TabIndex = 448
        Me.LbBonus148.Text = "0"
        Me.LbBonus148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus148.Visible = False
        '
        'TbResult179
        '
        Me.TbResult179.BackColor = System.Drawing.Color.White
        Me.TbResult179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult179.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult179.ForeColor = System.Drawing.Color.Blue
        Me.TbResult179.Location = New System.Drawing.Point(76, 5290)
        Me.TbResult179.MaxLength = 2
        Me.TbResult179.Multiline = True
        Me.TbResult179.Name = "TbResult179"
        Me.TbResult179.ReadOnly = True
        Me.TbResult179.ShortcutsEnabled = False
        Me.TbResult179.Size = New System.Drawing.Size(60, 60)
        Me.TbResult179.TabIndex = 531
        Me.TbResult179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult154
        '
        Me.TbResult154.BackColor = System.Drawing.Color.White
        Me.TbResult154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult154.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult154.ForeColor = System.Drawing.Color.Red
        Me.TbResult154.Location = New System.Drawing.Point(9, 4569)
        Me.TbResult154.MaxLength = 2
        Me.TbResult154.Multiline = True
        Me.TbResult154.Name = "TbResult154"
        Me.TbResult154.ReadOnly = True
        Me.TbResult154.ShortcutsEnabled = False
        Me.TbResult154.Size = New System.Drawing.Size(60, 60)
        Me.TbResult154.TabIndex = 456
        Me.TbResult154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbBonus172
        '
        Me.LbBonus172.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus172.Image = Global.JackPot.My.Resources.Resources.game_bonus
        Me.LbBonus172.Location = New System.Drawing.Point(48, 5148)
        Me.LbBonus172.Name = "LbBonus172"
        Me.LbBonus172.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus172.TabIndex = 519
        Me.LbBonus172.Text = "0"
        Me.LbBonus172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus172.Visible = False
        '
        'LbBonus147
        '
        Me.LbBonus147.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus147.Image = CType(resources.GetObject("LbBonus147.Image"), System.Drawing.Image)
        Me.LbBonus147.Location = New System.Drawing.Point(181, 4341)
        Me.LbBonus147.Name = "LbBonus147"
        Me.LbBonus147.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus147.TabIndex = 447
        Me.LbBonus147.Text = "0"
        Me.LbBonus147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus147.Visible = False
        '
        'LbBonus171
        '
        Me.LbBonus171.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus171.Image = CType(resources.GetObject("LbBonus171.Image"), System.Drawing.Image)
        Me.LbBonus171.Location = New System.Drawing.Point(181, 5059)
        Me.LbBonus171.Name = "LbBonus171"
        Me.LbBonus171.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus171.TabIndex = 518
        Me.LbBonus171.Text = "0"
        Me.LbBonus171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus171.Visible = False
        '
        'LbBonus146
        '
        Me.LbBonus146.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus146.Image = CType(resources.GetObject("LbBonus146.Image"), System.Drawing.Image)
        Me.LbBonus146.Location = New System.Drawing.Point(115, 4341)
        Me.LbBonus146.Name = "LbBonus146"
        Me.LbBonus146.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus146.TabIndex = 446
        Me.LbBonus146.Text = "0"
        Me.LbBonus146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus146.Visible = False
        '
        'TbResult178
        '
        Me.TbResult178.BackColor = System.Drawing.Color.White
        Me.TbResult178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult178.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult178.ForeColor = System.Drawing.Color.Red
        Me.TbResult178.Location = New System.Drawing.Point(9, 5290)
        Me.TbResult178.MaxLength = 2
        Me.TbResult178.Multiline = True
        Me.TbResult178.Name = "TbResult178"
        Me.TbResult178.ReadOnly = True
        Me.TbResult178.ShortcutsEnabled = False
        Me.TbResult178.Size = New System.Drawing.Size(60, 60)
        Me.TbResult178.TabIndex = 529
        Me.TbResult178.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult153
        '
        Me.TbResult153.BackColor = System.Drawing.Color.White
        Me.TbResult153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult153.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult153.ForeColor = System.Drawing.Color.Blue
        Me.TbResult153.Location = New System.Drawing.Point(142, 4481)
        Me.TbResult153.MaxLength = 2
        Me.TbResult153.Multiline = True
        Me.TbResult153.Name = "TbResult153"
        Me.TbResult153.ReadOnly = True
        Me.TbResult153.ShortcutsEnabled = False
        Me.TbResult153.Size = New System.Drawing.Size(60, 60)
        Me.TbResult153.TabIndex = 454
        Me.TbResult153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbBonus170
        '
        Me.LbBonus170.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus170.Image = CType(resources.GetObject("LbBonus170.Image"), System.Drawing.Image)
        Me.LbBonus170.Location = New System.Drawing.Point(115, 5059)
        Me.LbBonus170.Name = "LbBonus170"
        Me.LbBonus170.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus170.TabIndex = 517
        Me.LbBonus170.Text = "0"
        Me.LbBonus170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus170.Visible = False
        '
        'LbBonus145
        '
        Me.LbBonus145.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus145.Image = CType(resources.GetObject("LbBonus145.Image"), System.Drawing.Image)
        Me.LbBonus145.Location = New System.Drawing.Point(48, 4341)
        Me.LbBonus145.Name = "LbBonus145"
        Me.LbBonus145.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus145.TabIndex = 445
        Me.LbBonus145.Text = "0"
        Me.LbBonus145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus145.Visible = False
        '
        'LbBonus169
        '
        Me.LbBonus169.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus169.Image = CType(resources.GetObject("LbBonus169.Image"), System.Drawing.Image)
        Me.LbBonus169.Location = New System.Drawing.Point(48, 5059)
        Me.LbBonus169.Name = "LbBonus169"
        Me.LbBonus169.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus169.TabIndex = 516
        Me.LbBonus169.Text = "0"
        Me.LbBonus169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus169.Visible = False
        '
        'LbBonus144
        '
        Me.LbBonus144.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus144.Image = CType(resources.GetObject("LbBonus144.Image"), System.Drawing.Image)
        Me.LbBonus144.Location = New System.Drawing.Point(181, 4254)
        Me.LbBonus144.Name = "LbBonus144"
        Me.LbBonus144.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus144.TabIndex = 444
        Me.LbBonus144.Text = "0"
        Me.LbBonus144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus144.Visible = False
        '
        'TbResult177
        '
        Me.TbResult177.BackColor = System.Drawing.Color.White
        Me.TbResult177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult177.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult177.ForeColor = System.Drawing.Color.Blue
        Me.TbResult177.Location = New System.Drawing.Point(142, 5199)
        Me.TbResult177.MaxLength = 2
        Me.TbResult177.Multiline = True
        Me.TbResult177.Name = "TbResult177"
        Me.TbResult177.ReadOnly = True
        Me.TbResult177.ShortcutsEnabled = False
        Me.TbResult177.Size = New System.Drawing.Size(60, 60)
        Me.TbResult177.TabIndex = 526
        Me.TbResult177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult152
        '
        Me.TbResult152.BackColor = System.Drawing.Color.White
        Me.TbResult152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult152.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult152.ForeColor = System.Drawing.Color.Red
        Me.TbResult152.Location = New System.Drawing.Point(76, 4481)
        Me.TbResult152.MaxLength = 2
        Me.TbResult152.Multiline = True
        Me.TbResult152.Name = "TbResult152"
        Me.TbResult152.ReadOnly = True
        Me.TbResult152.ShortcutsEnabled = False
        Me.TbResult152.Size = New System.Drawing.Size(60, 60)
        Me.TbResult152.TabIndex = 452
        Me.TbResult152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbBonus168
        '
        Me.LbBonus168.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus168.Image = CType(resources.GetObject("LbBonus168.Image"), System.Drawing.Image)
        Me.LbBonus168.Location = New System.Drawing.Point(181, 4969)
        Me.LbBonus168.Name = "LbBonus168"
        Me.LbBonus168.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus168.TabIndex = 515
        Me.LbBonus168.Text = "0"
        Me.LbBonus168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus168.Visible = False
        '
        'LbBonus143
        '
        Me.LbBonus143.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus143.Image = CType(resources.GetObject("LbBonus143.Image"), System.Drawing.Image)
        Me.LbBonus143.Location = New System.Drawing.Point(115, 4254)
        Me.LbBonus143.Name = "LbBonus143"
        Me.LbBonus143.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus143.TabIndex = 443
        Me.LbBonus143.Text = "0"
        Me.LbBonus143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus143.Visible = False
        '
        'LbBonus167
        '
        Me.LbBonus167.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus167.Image = CType(resources.GetObject("LbBonus167.Image"), System.Drawing.Image)
        Me.LbBonus167.Location = New System.Drawing.Point(115, 4969)
        Me.LbBonus167.Name = "LbBonus167"
        Me.LbBonus167.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus167.TabIndex = 514
        Me.LbBonus167.Text = "0"
        Me.LbBonus167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus167.Visible = False
        '
        'LbBonus142
        '
        Me.LbBonus142.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus142.Image = CType(resources.GetObject("LbBonus142.Image"), System.Drawing.Image)
        Me.LbBonus142.Location = New System.Drawing.Point(48, 4254)
        Me.LbBonus142.Name = "LbBonus142"
        Me.LbBonus142.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus142.TabIndex = 442
        Me.LbBonus142.Text = "0"
        Me.LbBonus142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus142.Visible = False
        '
        'LbBonus166
        '
        Me.LbBonus166.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus166.Image = CType(resources.GetObject("LbBonus166.Image"), System.Drawing.Image)
        Me.LbBonus166.Location = New System.Drawing.Point(48, 4969)
        Me.LbBonus166.Name = "LbBonus166"
        Me.LbBonus166.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus166.TabIndex = 513
        Me.LbBonus166.Text = "0"
        Me.LbBonus166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus166.Visible = False
        '
        'LbBonus141
        '
        Me.LbBonus141.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus141.Image = CType(resources.GetObject("LbBonus141.Image"), System.Drawing.Image)
        Me.LbBonus141.Location = New System.Drawing.Point(181, 4165)
        Me.LbBonus141.Name = "LbBonus141"
        Me.LbBonus141.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus141.TabIndex = 441
        Me.LbBonus141.Text = "0"
        Me.LbBonus141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus141.Visible = False
        '
        'LbBonus165
        '
        Me.LbBonus165.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus165.Image = CType(resources.GetObject("LbBonus165.Image"), System.Drawing.Image)
        Me.LbBonus165.Location = New System.Drawing.Point(180, 4879)
        Me.LbBonus165.Name = "LbBonus165"
        Me.LbBonus165.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus165.TabIndex = 512
        Me.LbBonus165.Text = "0"
        Me.LbBonus165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus165.Visible = False
        '
        'LbBonus140
        '
        Me.LbBonus140.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus140.Image = CType(resources.GetObject("LbBonus140.Image"), System.Drawing.Image)
        Me.LbBonus140.Location = New System.Drawing.Point(111, 4165)
        Me.LbBonus140.Name = "LbBonus140"
        Me.LbBonus140.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus140.TabIndex = 440
        Me.LbBonus140.Text = "0"
        Me.LbBonus140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus140.Visible = False
        '
        'LbBonus164
        '
        Me.LbBonus164.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus164.Image = CType(resources.GetObject("LbBonus164.Image"), System.Drawing.Image)
        Me.LbBonus164.Location = New System.Drawing.Point(114, 4879)
        Me.LbBonus164.Name = "LbBonus164"
        Me.LbBonus164.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus164.TabIndex = 511
        Me.LbBonus164.Text = "0"
        Me.LbBonus164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus164.Visible = False
        '
        'LbBonus139
        '
        Me.LbBonus139.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus139.Image = CType(resources.GetObject("LbBonus139.Image"), System.Drawing.Image)
        Me.LbBonus139.Location = New System.Drawing.Point(47, 4165)
        Me.LbBonus139.Name = "LbBonus139"
        Me.LbBonus139.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus139.TabIndex = 439
        Me.LbBonus139.Text = "0"
        Me.LbBonus139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus139.Visible = False
        '
        'LbBonus163
        '
        Me.LbBonus163.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus163.Image = CType(resources.GetObject("LbBonus163.Image"), System.Drawing.Image)
        Me.LbBonus163.Location = New System.Drawing.Point(47, 4879)
        Me.LbBonus163.Name = "LbBonus163"
        Me.LbBonus163.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus163.TabIndex = 510
        Me.LbBonus163.Text = "0"
        Me.LbBonus163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus163.Visible = False
        '
        'LbBonus138
        '
        Me.LbBonus138.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus138.Image = CType(resources.GetObject("LbBonus138.Image"), System.Drawing.Image)
        Me.LbBonus138.Location = New System.Drawing.Point(180, 4074)
        Me.LbBonus138.Name = "LbBonus138"
        Me.LbBonus138.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus138.TabIndex = 438
        Me.LbBonus138.Text = "0"
        Me.LbBonus138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus138.Visible = False
        '
        'LbBonus162
        '
        Me.LbBonus162.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus162.Image = CType(resources.GetObject("LbBonus162.Image"), System.Drawing.Image)
        Me.LbBonus162.Location = New System.Drawing.Point(180, 4790)
        Me.LbBonus162.Name = "LbBonus162"
        Me.LbBonus162.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus162.TabIndex = 509
        Me.LbBonus162.Text = "0"
        Me.LbBonus162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus162.Visible = False
        '
        'LbBonus137
        '
        Me.LbBonus137.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus137.Image = CType(resources.GetObject("LbBonus137.Image"), System.Drawing.Image)
        Me.LbBonus137.Location = New System.Drawing.Point(114, 4074)
        Me.LbBonus137.Name = "LbBonus137"
        Me.LbBonus137.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus137.TabIndex = 437
        Me.LbBonus137.Text = "0"
        Me.LbBonus137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus137.Visible = False
        '
        'LbBonus161
        '
        Me.LbBonus161.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus161.Image = CType(resources.GetObject("LbBonus161.Image"), System.Drawing.Image)
        Me.LbBonus161.Location = New System.Drawing.Point(114, 4790)
        Me.LbBonus161.Name = "LbBonus161"
        Me.LbBonus161.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus161.TabIndex = 508
        Me.LbBonus161.Text = "0"
        Me.LbBonus161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus161.Visible = False
        '
        'LbBonus136
        '
        Me.LbBonus136.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus136.Image = CType(resources.GetObject("LbBonus136.Image"), System.Drawing.Image)
        Me.LbBonus136.Location = New System.Drawing.Point(47, 4074)
        Me.LbBonus136.Name = "LbBonus136"
        Me.LbBonus136.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus136.TabIndex = 436
        Me.LbBonus136.Text = "0"
        Me.LbBonus136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus136.Visible = False
        '
        'LbBonus160
        '
        Me.LbBonus160.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus160.Image = CType(resources.GetObject("LbBonus160.Image"), System.Drawing.Image)
        Me.LbBonus160.Location = New System.Drawing.Point(48, 4788)
        Me.LbBonus160.Name = "LbBonus160"
        Me.LbBonus160.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus160.TabIndex = 507
        Me.LbBonus160.Text = "0"
        Me.LbBonus160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus160.Visible = False
        '
        'LbBonus135
        '
        Me.LbBonus135.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus135.Image = CType(resources.GetObject("LbBonus135.Image"), System.Drawing.Image)
        Me.LbBonus135.Location = New System.Drawing.Point(181, 3985)
        Me.LbBonus135.Name = "LbBonus135"
        Me.LbBonus135.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus135.TabIndex = 435
        Me.LbBonus135.Text = "0"
        Me.LbBonus135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus135.Visible = False
        '
        'LbBonus159
        '
        Me.LbBonus159.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus159.Image = CType(resources.GetObject("LbBonus159.Image"), System.Drawing.Image)
        Me.LbBonus159.Location = New System.Drawing.Point(181, 4698)
        Me.LbBonus159.Name = "LbBonus159"
        Me.LbBonus159.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus159.TabIndex = 506
        Me.LbBonus159.Text = "0"
        Me.LbBonus159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus159.Visible = False
        '
        'LbBonus134
        '
        Me.LbBonus134.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus134.Image = CType(resources.GetObject("LbBonus134.Image"), System.Drawing.Image)
        Me.LbBonus134.Location = New System.Drawing.Point(115, 3985)
        Me.LbBonus134.Name = "LbBonus134"
        Me.LbBonus134.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus134.TabIndex = 434
        Me.LbBonus134.Text = "0"
        Me.LbBonus134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus134.Visible = False
        '
        'LbBonus158
        '
        Me.LbBonus158.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus158.Image = CType(resources.GetObject("LbBonus158.Image"), System.Drawing.Image)
        Me.LbBonus158.Location = New System.Drawing.Point(115, 4698)
        Me.LbBonus158.Name = "LbBonus158"
        Me.LbBonus158.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus158.TabIndex = 505
        Me.LbBonus158.Text = "0"
        Me.LbBonus158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus158.Visible = False
        '
        'LbBonus133
        '
        Me.LbBonus133.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus133.Image = CType(resources.GetObject("LbBonus133.Image"), System.Drawing.Image)
        Me.LbBonus133.Location = New System.Drawing.Point(48, 3985)
        Me.LbBonus133.Name = "LbBonus133"
        Me.LbBonus133.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus133.TabIndex = 433
        Me.LbBonus133.Text = "0"
        Me.LbBonus133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus133.Visible = False
        '
        'LbBonus157
        '
        Me.LbBonus157.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus157.Image = CType(resources.GetObject("LbBonus157.Image"), System.Drawing.Image)
        Me.LbBonus157.Location = New System.Drawing.Point(48, 4698)
        Me.LbBonus157.Name = "LbBonus157"
        Me.LbBonus157.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus157.TabIndex = 504
        Me.LbBonus157.Text = "0"
        Me.LbBonus157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus157.Visible = False
        '
        'LbBonus132
        '
        Me.LbBonus132.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus132.Image = CType(resources.GetObject("LbBonus132.Image"), System.Drawing.Image)
        Me.LbBonus132.Location = New System.Drawing.Point(181, 3895)
        Me.LbBonus132.Name = "LbBonus132"
        Me.LbBonus132.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus132.TabIndex = 432
        Me.LbBonus132.Text = "0"
        Me.LbBonus132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus132.Visible = False
        '
        'LbBonus156
        '
        Me.LbBonus156.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus156.Image = CType(resources.GetObject("LbBonus156.Image"), System.Drawing.Image)
        Me.LbBonus156.Location = New System.Drawing.Point(181, 4608)
        Me.LbBonus156.Name = "LbBonus156"
        Me.LbBonus156.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus156.TabIndex = 503
        Me.LbBonus156.Text = "0"
        Me.LbBonus156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus156.Visible = False
        '
        'LbBonus131
        '
        Me.LbBonus131.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus131.Image = CType(resources.GetObject("LbBonus131.Image"), System.Drawing.Image)
        Me.LbBonus131.Location = New System.Drawing.Point(115, 3896)
        Me.LbBonus131.Name = "LbBonus131"
        Me.LbBonus131.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus131.TabIndex = 431
        Me.LbBonus131.Text = "0"
        Me.LbBonus131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus131.Visible = False
        '
        'TbResult175
        '
        Me.TbResult175.BackColor = System.Drawing.Color.White
        Me.TbResult175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult175.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult175.ForeColor = System.Drawing.Color.Blue
        Me.TbResult175.Location = New System.Drawing.Point(9, 5199)
        Me.TbResult175.MaxLength = 2
        Me.TbResult175.Multiline = True
        Me.TbResult175.Name = "TbResult175"
        Me.TbResult175.ReadOnly = True
        Me.TbResult175.ShortcutsEnabled = False
        Me.TbResult175.Size = New System.Drawing.Size(60, 60)
        Me.TbResult175.TabIndex = 502
        Me.TbResult175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbBonus130
        '
        Me.LbBonus130.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus130.Image = CType(resources.GetObject("LbBonus130.Image"), System.Drawing.Image)
        Me.LbBonus130.Location = New System.Drawing.Point(47, 3896)
        Me.LbBonus130.Name = "LbBonus130"
        Me.LbBonus130.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus130.TabIndex = 430
        Me.LbBonus130.Text = "0"
        Me.LbBonus130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus130.Visible = False
        '
        'LbBonus129
        '
        Me.LbBonus129.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus129.Image = CType(resources.GetObject("LbBonus129.Image"), System.Drawing.Image)
        Me.LbBonus129.Location = New System.Drawing.Point(180, 3808)
        Me.LbBonus129.Name = "LbBonus129"
        Me.LbBonus129.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus129.TabIndex = 429
        Me.LbBonus129.Text = "0"
        Me.LbBonus129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus129.Visible = False
        '
        'TbResult170
        '
        Me.TbResult170.BackColor = System.Drawing.Color.White
        Me.TbResult170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult170.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult170.ForeColor = System.Drawing.Color.Red
        Me.TbResult170.Location = New System.Drawing.Point(76, 5020)
        Me.TbResult170.MaxLength = 2
        Me.TbResult170.Multiline = True
        Me.TbResult170.Name = "TbResult170"
        Me.TbResult170.ReadOnly = True
        Me.TbResult170.ShortcutsEnabled = False
        Me.TbResult170.Size = New System.Drawing.Size(60, 60)
        Me.TbResult170.TabIndex = 500
        Me.TbResult170.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbBonus128
        '
        Me.LbBonus128.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus128.Image = CType(resources.GetObject("LbBonus128.Image"), System.Drawing.Image)
        Me.LbBonus128.Location = New System.Drawing.Point(114, 3808)
        Me.LbBonus128.Name = "LbBonus128"
        Me.LbBonus128.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus128.TabIndex = 428
        Me.LbBonus128.Text = "0"
        Me.LbBonus128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus128.Visible = False
        '
        'LbBonus127
        '
        Me.LbBonus127.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus127.Image = CType(resources.GetObject("LbBonus127.Image"), System.Drawing.Image)
        Me.LbBonus127.Location = New System.Drawing.Point(47, 3808)
        Me.LbBonus127.Name = "LbBonus127"
        Me.LbBonus127.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus127.TabIndex = 427
        Me.LbBonus127.Text = "0"
        Me.LbBonus127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus127.Visible = False
        '
        'TbResult165
        '
        Me.TbResult165.BackColor = System.Drawing.Color.White
        Me.TbResult165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult165.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult165.ForeColor = System.Drawing.Color.Blue
        Me.TbResult165.Location = New System.Drawing.Point(142, 4840)
        Me.TbResult165.MaxLength = 2
        Me.TbResult165.Multiline = True
        Me.TbResult165.Name = "TbResult165"
        Me.TbResult165.ReadOnly = True
        Me.TbResult165.ShortcutsEnabled = False
        Me.TbResult165.Size = New System.Drawing.Size(60, 60)
        Me.TbResult165.TabIndex = 498
        Me.TbResult165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbBonus126
        '
        Me.LbBonus126.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus126.Image = CType(resources.GetObject("LbBonus126.Image"), System.Drawing.Image)
        Me.LbBonus126.Location = New System.Drawing.Point(180, 3717)
        Me.LbBonus126.Name = "LbBonus126"
        Me.LbBonus126.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus126.TabIndex = 426
        Me.LbBonus126.Text = "0"
        Me.LbBonus126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus126.Visible = False
        '
        'LbBonus125
        '
        Me.LbBonus125.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus125.Image = CType(resources.GetObject("LbBonus125.Image"), System.Drawing.Image)
        Me.LbBonus125.Location = New System.Drawing.Point(113, 3716)
        Me.LbBonus125.Name = "LbBonus125"
        Me.LbBonus125.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus125.TabIndex = 425
        Me.LbBonus125.Text = "0"
        Me.LbBonus125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus125.Visible = False
        '
        'TbResult160
        '
        Me.TbResult160.BackColor = System.Drawing.Color.White
        Me.TbResult160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult160.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult160.ForeColor = System.Drawing.Color.Red
        Me.TbResult160.Location = New System.Drawing.Point(9, 4749)
        Me.TbResult160.MaxLength = 2
        Me.TbResult160.Multiline = True
        Me.TbResult160.Name = "TbResult160"
        Me.TbResult160.ReadOnly = True
        Me.TbResult160.ShortcutsEnabled = False
        Me.TbResult160.Size = New System.Drawing.Size(60, 60)
        Me.TbResult160.TabIndex = 496
        Me.TbResult160.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbBonus124
        '
        Me.LbBonus124.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus124.Image = CType(resources.GetObject("LbBonus124.Image"), System.Drawing.Image)
        Me.LbBonus124.Location = New System.Drawing.Point(47, 3716)
        Me.LbBonus124.Name = "LbBonus124"
        Me.LbBonus124.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus124.TabIndex = 424
        Me.LbBonus124.Text = "0"
        Me.LbBonus124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus124.Visible = False
        '
        'LbBonus123
        '
        Me.LbBonus123.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus123.Image = CType(resources.GetObject("LbBonus123.Image"), System.Drawing.Image)
        Me.LbBonus123.Location = New System.Drawing.Point(180, 3628)
        Me.LbBonus123.Name = "LbBonus123"
        Me.LbBonus123.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus123.TabIndex = 423
        Me.LbBonus123.Text = "0"
        Me.LbBonus123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus123.Visible = False
        '
        'TbResult174
        '
        Me.TbResult174.BackColor = System.Drawing.Color.White
        Me.TbResult174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult174.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult174.ForeColor = System.Drawing.Color.Red
        Me.TbResult174.Location = New System.Drawing.Point(142, 5109)
        Me.TbResult174.MaxLength = 2
        Me.TbResult174.Multiline = True
        Me.TbResult174.Name = "TbResult174"
        Me.TbResult174.ReadOnly = True
        Me.TbResult174.ShortcutsEnabled = False
        Me.TbResult174.Size = New System.Drawing.Size(60, 60)
        Me.TbResult174.TabIndex = 494
        Me.TbResult174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbBonus122
        '
        Me.LbBonus122.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus122.Image = CType(resources.GetObject("LbBonus122.Image"), System.Drawing.Image)
        Me.LbBonus122.Location = New System.Drawing.Point(114, 3628)
        Me.LbBonus122.Name = "LbBonus122"
        Me.LbBonus122.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus122.TabIndex = 422
        Me.LbBonus122.Text = "0"
        Me.LbBonus122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus122.Visible = False
        '
        'LbBonus121
        '
        Me.LbBonus121.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus121.Image = CType(resources.GetObject("LbBonus121.Image"), System.Drawing.Image)
        Me.LbBonus121.Location = New System.Drawing.Point(47, 3628)
        Me.LbBonus121.Name = "LbBonus121"
        Me.LbBonus121.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus121.TabIndex = 421
        Me.LbBonus121.Text = "0"
        Me.LbBonus121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus121.Visible = False
        '
        'TbResult169
        '
        Me.TbResult169.BackColor = System.Drawing.Color.White
        Me.TbResult169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult169.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult169.ForeColor = System.Drawing.Color.Blue
        Me.TbResult169.Location = New System.Drawing.Point(9, 5020)
        Me.TbResult169.MaxLength = 2
        Me.TbResult169.Multiline = True
        Me.TbResult169.Name = "TbResult169"
        Me.TbResult169.ReadOnly = True
        Me.TbResult169.ShortcutsEnabled = False
        Me.TbResult169.Size = New System.Drawing.Size(60, 60)
        Me.TbResult169.TabIndex = 492
        Me.TbResult169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult150
        '
        Me.TbResult150.BackColor = System.Drawing.Color.White
        Me.TbResult150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult150.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult150.ForeColor = System.Drawing.Color.Red
        Me.TbResult150.Location = New System.Drawing.Point(142, 4391)
        Me.TbResult150.MaxLength = 2
        Me.TbResult150.Multiline = True
        Me.TbResult150.Name = "TbResult150"
        Me.TbResult150.ReadOnly = True
        Me.TbResult150.ShortcutsEnabled = False
        Me.TbResult150.Size = New System.Drawing.Size(60, 60)
        Me.TbResult150.TabIndex = 420
        Me.TbResult150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult164
        '
        Me.TbResult164.BackColor = System.Drawing.Color.White
        Me.TbResult164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult164.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult164.ForeColor = System.Drawing.Color.Red
        Me.TbResult164.Location = New System.Drawing.Point(76, 4840)
        Me.TbResult164.MaxLength = 2
        Me.TbResult164.Multiline = True
        Me.TbResult164.Name = "TbResult164"
        Me.TbResult164.ReadOnly = True
        Me.TbResult164.ShortcutsEnabled = False
        Me.TbResult164.Size = New System.Drawing.Size(60, 60)
        Me.TbResult164.TabIndex = 490
        Me.TbResult164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult145
        '
        Me.TbResult145.BackColor = System.Drawing.Color.White
        Me.TbResult145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult145.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult145.ForeColor = System.Drawing.Color.Blue
        Me.TbResult145.Location = New System.Drawing.Point(9, 4302)
        Me.TbResult145.MaxLength = 2
        Me.TbResult145.Multiline = True
        Me.TbResult145.Name = "TbResult145"
        Me.TbResult145.ReadOnly = True
        Me.TbResult145.ShortcutsEnabled = False
        Me.TbResult145.Size = New System.Drawing.Size(60, 60)
        Me.TbResult145.TabIndex = 418
        Me.TbResult145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult159
        '
        Me.TbResult159.BackColor = System.Drawing.Color.White
        Me.TbResult159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult159.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult159.ForeColor = System.Drawing.Color.Blue
        Me.TbResult159.Location = New System.Drawing.Point(142, 4659)
        Me.TbResult159.MaxLength = 2
        Me.TbResult159.Multiline = True
        Me.TbResult159.Name = "TbResult159"
        Me.TbResult159.ReadOnly = True
        Me.TbResult159.ShortcutsEnabled = False
        Me.TbResult159.Size = New System.Drawing.Size(60, 60)
        Me.TbResult159.TabIndex = 488
        Me.TbResult159.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult140
        '
        Me.TbResult140.BackColor = System.Drawing.Color.White
        Me.TbResult140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult140.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult140.ForeColor = System.Drawing.Color.Red
        Me.TbResult140.Location = New System.Drawing.Point(76, 4126)
        Me.TbResult140.MaxLength = 2
        Me.TbResult140.Multiline = True
        Me.TbResult140.Name = "TbResult140"
        Me.TbResult140.ReadOnly = True
        Me.TbResult140.ShortcutsEnabled = False
        Me.TbResult140.Size = New System.Drawing.Size(60, 60)
        Me.TbResult140.TabIndex = 416
        Me.TbResult140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult173
        '
        Me.TbResult173.BackColor = System.Drawing.Color.White
        Me.TbResult173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult173.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult173.ForeColor = System.Drawing.Color.Blue
        Me.TbResult173.Location = New System.Drawing.Point(76, 5109)
        Me.TbResult173.MaxLength = 2
        Me.TbResult173.Multiline = True
        Me.TbResult173.Name = "TbResult173"
        Me.TbResult173.ReadOnly = True
        Me.TbResult173.ShortcutsEnabled = False
        Me.TbResult173.Size = New System.Drawing.Size(60, 60)
        Me.TbResult173.TabIndex = 486
        Me.TbResult173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult135
        '
        Me.TbResult135.BackColor = System.Drawing.Color.White
        Me.TbResult135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult135.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult135.ForeColor = System.Drawing.Color.Blue
        Me.TbResult135.Location = New System.Drawing.Point(142, 3946)
        Me.TbResult135.MaxLength = 2
        Me.TbResult135.Multiline = True
        Me.TbResult135.Name = "TbResult135"
        Me.TbResult135.ReadOnly = True
        Me.TbResult135.ShortcutsEnabled = False
        Me.TbResult135.Size = New System.Drawing.Size(60, 60)
        Me.TbResult135.TabIndex = 414
        Me.TbResult135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult168
        '
        Me.TbResult168.BackColor = System.Drawing.Color.White
        Me.TbResult168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult168.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult168.ForeColor = System.Drawing.Color.Red
        Me.TbResult168.Location = New System.Drawing.Point(142, 4930)
        Me.TbResult168.MaxLength = 2
        Me.TbResult168.Multiline = True
        Me.TbResult168.Name = "TbResult168"
        Me.TbResult168.ReadOnly = True
        Me.TbResult168.ShortcutsEnabled = False
        Me.TbResult168.Size = New System.Drawing.Size(60, 60)
        Me.TbResult168.TabIndex = 484
        Me.TbResult168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult130
        '
        Me.TbResult130.BackColor = System.Drawing.Color.White
        Me.TbResult130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult130.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult130.ForeColor = System.Drawing.Color.Red
        Me.TbResult130.Location = New System.Drawing.Point(9, 3857)
        Me.TbResult130.MaxLength = 2
        Me.TbResult130.Multiline = True
        Me.TbResult130.Name = "TbResult130"
        Me.TbResult130.ReadOnly = True
        Me.TbResult130.ShortcutsEnabled = False
        Me.TbResult130.Size = New System.Drawing.Size(60, 60)
        Me.TbResult130.TabIndex = 412
        Me.TbResult130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult163
        '
        Me.TbResult163.BackColor = System.Drawing.Color.White
        Me.TbResult163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult163.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult163.ForeColor = System.Drawing.Color.Blue
        Me.TbResult163.Location = New System.Drawing.Point(9, 4840)
        Me.TbResult163.MaxLength = 2
        Me.TbResult163.Multiline = True
        Me.TbResult163.Name = "TbResult163"
        Me.TbResult163.ReadOnly = True
        Me.TbResult163.ShortcutsEnabled = False
        Me.TbResult163.Size = New System.Drawing.Size(60, 60)
        Me.TbResult163.TabIndex = 482
        Me.TbResult163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult125
        '
        Me.TbResult125.BackColor = System.Drawing.Color.White
        Me.TbResult125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult125.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult125.ForeColor = System.Drawing.Color.Blue
        Me.TbResult125.Location = New System.Drawing.Point(76, 3678)
        Me.TbResult125.MaxLength = 2
        Me.TbResult125.Multiline = True
        Me.TbResult125.Name = "TbResult125"
        Me.TbResult125.ReadOnly = True
        Me.TbResult125.ShortcutsEnabled = False
        Me.TbResult125.Size = New System.Drawing.Size(60, 60)
        Me.TbResult125.TabIndex = 410
        Me.TbResult125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult158
        '
        Me.TbResult158.BackColor = System.Drawing.Color.White
        Me.TbResult158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult158.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult158.ForeColor = System.Drawing.Color.Red
        Me.TbResult158.Location = New System.Drawing.Point(76, 4659)
        Me.TbResult158.MaxLength = 2
        Me.TbResult158.Multiline = True
        Me.TbResult158.Name = "TbResult158"
        Me.TbResult158.ReadOnly = True
        Me.TbResult158.ShortcutsEnabled = False
        Me.TbResult158.Size = New System.Drawing.Size(60, 60)
        Me.TbResult158.TabIndex = 480
        Me.TbResult158.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult149
        '
        Me.TbResult149.BackColor = System.Drawing.Color.White
        Me.TbResult149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult149.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult149.ForeColor = System.Drawing.Color.Blue
        Me.TbResult149.Location = New System.Drawing.Point(76, 4391)
        Me.TbResult149.MaxLength = 2
        Me.TbResult149.Multiline = True
        Me.TbResult149.Name = "TbResult149"
        Me.TbResult149.ReadOnly = True
        Me.TbResult149.ShortcutsEnabled = False
        Me.TbResult149.Size = New System.Drawing.Size(60, 60)
        Me.TbResult149.TabIndex = 408
        Me.TbResult149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult172
        '
        Me.TbResult172.BackColor = System.Drawing.Color.White
        Me.TbResult172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult172.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult172.ForeColor = System.Drawing.Color.Red
        Me.TbResult172.Location = New System.Drawing.Point(9, 5109)
        Me.TbResult172.MaxLength = 2
        Me.TbResult172.Multiline = True
        Me.TbResult172.Name = "TbResult172"
        Me.TbResult172.ReadOnly = True
        Me.TbResult172.ShortcutsEnabled = False
        Me.TbResult172.Size = New System.Drawing.Size(60, 60)
        Me.TbResult172.TabIndex = 478
        Me.TbResult172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult144
        '
        Me.TbResult144.BackColor = System.Drawing.Color.White
        Me.TbResult144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult144.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult144.ForeColor = System.Drawing.Color.Red
        Me.TbResult144.Location = New System.Drawing.Point(142, 4215)
        Me.TbResult144.MaxLength = 2
        Me.TbResult144.Multiline = True
        Me.TbResult144.Name = "TbResult144"
        Me.TbResult144.ReadOnly = True
        Me.TbResult144.ShortcutsEnabled = False
        Me.TbResult144.Size = New System.Drawing.Size(60, 60)
        Me.TbResult144.TabIndex = 406
        Me.TbResult144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult167
        '
        Me.TbResult167.BackColor = System.Drawing.Color.White
        Me.TbResult167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult167.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult167.ForeColor = System.Drawing.Color.Blue
        Me.TbResult167.Location = New System.Drawing.Point(76, 4930)
        Me.TbResult167.MaxLength = 2
        Me.TbResult167.Multiline = True
        Me.TbResult167.Name = "TbResult167"
        Me.TbResult167.ReadOnly = True
        Me.TbResult167.ShortcutsEnabled = False
        Me.TbResult167.Size = New System.Drawing.Size(60, 60)
        Me.TbResult167.TabIndex = 476
        Me.TbResult167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult139
        '
        Me.TbResult139.BackColor = System.Drawing.Color.White
        Me.TbResult139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult139.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult139.ForeColor = System.Drawing.Color.Blue
        Me.TbResult139.Location = New System.Drawing.Point(9, 4126)
        Me.TbResult139.MaxLength = 2
        Me.TbResult139.Multiline = True
        Me.TbResult139.Name = "TbResult139"
        Me.TbResult139.ReadOnly = True
        Me.TbResult139.ShortcutsEnabled = False
        Me.TbResult139.Size = New System.Drawing.Size(60, 60)
        Me.TbResult139.TabIndex = 404
        Me.TbResult139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult162
        '
        Me.TbResult162.BackColor = System.Drawing.Color.White
        Me.TbResult162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult162.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult162.ForeColor = System.Drawing.Color.Red
        Me.TbResult162.Location = New System.Drawing.Point(142, 4751)
        Me.TbResult162.MaxLength = 2
        Me.TbResult162.Multiline = True
        Me.TbResult162.Name = "TbResult162"
        Me.TbResult162.ReadOnly = True
        Me.TbResult162.ShortcutsEnabled = False
        Me.TbResult162.Size = New System.Drawing.Size(60, 60)
        Me.TbResult162.TabIndex = 474
        Me.TbResult162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult134
        '
        Me.TbResult134.BackColor = System.Drawing.Color.White
        Me.TbResult134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult134.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult134.ForeColor = System.Drawing.Color.Red
        Me.TbResult134.Location = New System.Drawing.Point(76, 3946)
        Me.TbResult134.MaxLength = 2
        Me.TbResult134.Multiline = True
        Me.TbResult134.Name = "TbResult134"
        Me.TbResult134.ReadOnly = True
        Me.TbResult134.ShortcutsEnabled = False
        Me.TbResult134.Size = New System.Drawing.Size(60, 60)
        Me.TbResult134.TabIndex = 402
        Me.TbResult134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult157
        '
        Me.TbResult157.BackColor = System.Drawing.Color.White
        Me.TbResult157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult157.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult157.ForeColor = System.Drawing.Color.Blue
        Me.TbResult157.Location = New System.Drawing.Point(9, 4659)
        Me.TbResult157.MaxLength = 2
        Me.TbResult157.Multiline = True
        Me.TbResult157.Name = "TbResult157"
        Me.TbResult157.ReadOnly = True
        Me.TbResult157.ShortcutsEnabled = False
        Me.TbResult157.Size = New System.Drawing.Size(60, 60)
        Me.TbResult157.TabIndex = 472
        Me.TbResult157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult129
        '
        Me.TbResult129.BackColor = System.Drawing.Color.White
        Me.TbResult129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult129.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult129.ForeColor = System.Drawing.Color.Blue
        Me.TbResult129.Location = New System.Drawing.Point(142, 3769)
        Me.TbResult129.MaxLength = 2
        Me.TbResult129.Multiline = True
        Me.TbResult129.Name = "TbResult129"
        Me.TbResult129.ReadOnly = True
        Me.TbResult129.ShortcutsEnabled = False
        Me.TbResult129.Size = New System.Drawing.Size(60, 60)
        Me.TbResult129.TabIndex = 400
        Me.TbResult129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult171
        '
        Me.TbResult171.BackColor = System.Drawing.Color.White
        Me.TbResult171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult171.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult171.ForeColor = System.Drawing.Color.Blue
        Me.TbResult171.Location = New System.Drawing.Point(142, 5020)
        Me.TbResult171.MaxLength = 2
        Me.TbResult171.Multiline = True
        Me.TbResult171.Name = "TbResult171"
        Me.TbResult171.ReadOnly = True
        Me.TbResult171.ShortcutsEnabled = False
        Me.TbResult171.Size = New System.Drawing.Size(60, 60)
        Me.TbResult171.TabIndex = 470
        Me.TbResult171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult124
        '
        Me.TbResult124.BackColor = System.Drawing.Color.White
        Me.TbResult124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult124.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult124.ForeColor = System.Drawing.Color.Red
        Me.TbResult124.Location = New System.Drawing.Point(9, 3678)
        Me.TbResult124.MaxLength = 2
        Me.TbResult124.Multiline = True
        Me.TbResult124.Name = "TbResult124"
        Me.TbResult124.ReadOnly = True
        Me.TbResult124.ShortcutsEnabled = False
        Me.TbResult124.Size = New System.Drawing.Size(60, 60)
        Me.TbResult124.TabIndex = 398
        Me.TbResult124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult166
        '
        Me.TbResult166.BackColor = System.Drawing.Color.White
        Me.TbResult166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult166.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult166.ForeColor = System.Drawing.Color.Red
        Me.TbResult166.Location = New System.Drawing.Point(9, 4930)
        Me.TbResult166.MaxLength = 2
        Me.TbResult166.Multiline = True
        Me.TbResult166.Name = "TbResult166"
        Me.TbResult166.ReadOnly = True
        Me.TbResult166.ShortcutsEnabled = False
        Me.TbResult166.Size = New System.Drawing.Size(60, 60)
        Me.TbResult166.TabIndex = 468
        Me.TbResult166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult148
        '
        Me.TbResult148.BackColor = System.Drawing.Color.White
        Me.TbResult148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult148.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult148.ForeColor = System.Drawing.Color.Red
        Me.TbResult148.Location = New System.Drawing.Point(9, 4391)
        Me.TbResult148.MaxLength = 2
        Me.TbResult148.Multiline = True
        Me.TbResult148.Name = "TbResult148"
        Me.TbResult148.ReadOnly = True
        Me.TbResult148.ShortcutsEnabled = False
        Me.TbResult148.Size = New System.Drawing.Size(60, 60)
        Me.TbResult148.TabIndex = 396
        Me.TbResult148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult161
        '
        Me.TbResult161.BackColor = System.Drawing.Color.White
        Me.TbResult161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult161.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult161.ForeColor = System.Drawing.Color.Blue
        Me.TbResult161.Location = New System.Drawing.Point(76, 4751)
        Me.TbResult161.MaxLength = 2
        Me.TbResult161.Multiline = True
        Me.TbResult161.Name = "TbResult161"
        Me.TbResult161.ReadOnly = True
        Me.TbResult161.ShortcutsEnabled = False
        Me.TbResult161.Size = New System.Drawing.Size(60, 60)
        Me.TbResult161.TabIndex = 466
        Me.TbResult161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult143
        '
        Me.TbResult143.BackColor = System.Drawing.Color.White
        Me.TbResult143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult143.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult143.ForeColor = System.Drawing.Color.Blue
        Me.TbResult143.Location = New System.Drawing.Point(76, 4215)
        Me.TbResult143.MaxLength = 2
        Me.TbResult143.Multiline = True
        Me.TbResult143.Name = "TbResult143"
        Me.TbResult143.ReadOnly = True
        Me.TbResult143.ShortcutsEnabled = False
        Me.TbResult143.Size = New System.Drawing.Size(60, 60)
        Me.TbResult143.TabIndex = 394
        Me.TbResult143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult156
        '
        Me.TbResult156.BackColor = System.Drawing.Color.White
        Me.TbResult156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult156.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult156.ForeColor = System.Drawing.Color.Red
        Me.TbResult156.Location = New System.Drawing.Point(142, 4569)
        Me.TbResult156.MaxLength = 2
        Me.TbResult156.Multiline = True
        Me.TbResult156.Name = "TbResult156"
        Me.TbResult156.ReadOnly = True
        Me.TbResult156.ShortcutsEnabled = False
        Me.TbResult156.Size = New System.Drawing.Size(60, 60)
        Me.TbResult156.TabIndex = 464
        Me.TbResult156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult138
        '
        Me.TbResult138.BackColor = System.Drawing.Color.White
        Me.TbResult138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult138.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult138.ForeColor = System.Drawing.Color.Red
        Me.TbResult138.Location = New System.Drawing.Point(142, 4035)
        Me.TbResult138.MaxLength = 2
        Me.TbResult138.Multiline = True
        Me.TbResult138.Name = "TbResult138"
        Me.TbResult138.ReadOnly = True
        Me.TbResult138.ShortcutsEnabled = False
        Me.TbResult138.Size = New System.Drawing.Size(60, 60)
        Me.TbResult138.TabIndex = 392
        Me.TbResult138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult133
        '
        Me.TbResult133.BackColor = System.Drawing.Color.White
        Me.TbResult133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult133.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult133.ForeColor = System.Drawing.Color.Blue
        Me.TbResult133.Location = New System.Drawing.Point(9, 3946)
        Me.TbResult133.MaxLength = 2
        Me.TbResult133.Multiline = True
        Me.TbResult133.Name = "TbResult133"
        Me.TbResult133.ReadOnly = True
        Me.TbResult133.ShortcutsEnabled = False
        Me.TbResult133.Size = New System.Drawing.Size(60, 60)
        Me.TbResult133.TabIndex = 390
        Me.TbResult133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult128
        '
        Me.TbResult128.BackColor = System.Drawing.Color.White
        Me.TbResult128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult128.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult128.ForeColor = System.Drawing.Color.Red
        Me.TbResult128.Location = New System.Drawing.Point(76, 3769)
        Me.TbResult128.MaxLength = 2
        Me.TbResult128.Multiline = True
        Me.TbResult128.Name = "TbResult128"
        Me.TbResult128.ReadOnly = True
        Me.TbResult128.ShortcutsEnabled = False
        Me.TbResult128.Size = New System.Drawing.Size(60, 60)
        Me.TbResult128.TabIndex = 388
        Me.TbResult128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult123
        '
        Me.TbResult123.BackColor = System.Drawing.Color.White
        Me.TbResult123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult123.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult123.ForeColor = System.Drawing.Color.Blue
        Me.TbResult123.Location = New System.Drawing.Point(142, 3590)
        Me.TbResult123.MaxLength = 2
        Me.TbResult123.Multiline = True
        Me.TbResult123.Name = "TbResult123"
        Me.TbResult123.ReadOnly = True
        Me.TbResult123.ShortcutsEnabled = False
        Me.TbResult123.Size = New System.Drawing.Size(60, 60)
        Me.TbResult123.TabIndex = 386
        Me.TbResult123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult147
        '
        Me.TbResult147.BackColor = System.Drawing.Color.White
        Me.TbResult147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult147.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult147.ForeColor = System.Drawing.Color.Blue
        Me.TbResult147.Location = New System.Drawing.Point(142, 4302)
        Me.TbResult147.MaxLength = 2
        Me.TbResult147.Multiline = True
        Me.TbResult147.Name = "TbResult147"
        Me.TbResult147.ReadOnly = True
        Me.TbResult147.ShortcutsEnabled = False
        Me.TbResult147.Size = New System.Drawing.Size(60, 60)
        Me.TbResult147.TabIndex = 384
        Me.TbResult147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult142
        '
        Me.TbResult142.BackColor = System.Drawing.Color.White
        Me.TbResult142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult142.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult142.ForeColor = System.Drawing.Color.Red
        Me.TbResult142.Location = New System.Drawing.Point(9, 4215)
        Me.TbResult142.MaxLength = 2
        Me.TbResult142.Multiline = True
        Me.TbResult142.Name = "TbResult142"
        Me.TbResult142.ReadOnly = True
        Me.TbResult142.ShortcutsEnabled = False
        Me.TbResult142.Size = New System.Drawing.Size(60, 60)
        Me.TbResult142.TabIndex = 382
        Me.TbResult142.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult137
        '
        Me.TbResult137.BackColor = System.Drawing.Color.White
    End Sub
End Class
