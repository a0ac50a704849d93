Partial Public Class FrmGame
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame))
        Me.TbResult137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult137.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult137.ForeColor = System.Drawing.Color.Blue
        Me.TbResult137.Location = New System.Drawing.Point(76, 4035)
        Me.TbResult137.MaxLength = 2
        Me.TbResult137.Multiline = True
        Me.TbResult137.Name = "TbResult137"
        Me.TbResult137.ReadOnly = True
        Me.TbResult137.ShortcutsEnabled = False
        Me.TbResult137.Size = New System.Drawing.Size(60, 60)
        Me.TbResult137.TabIndex = 380
        Me.TbResult137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult132
        '
        Me.TbResult132.BackColor = System.Drawing.Color.White
        Me.TbResult132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult132.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult132.ForeColor = System.Drawing.Color.Red
        Me.TbResult132.Location = New System.Drawing.Point(142, 3857)
        Me.TbResult132.MaxLength = 2
        Me.TbResult132.Multiline = True
        Me.TbResult132.Name = "TbResult132"
        Me.TbResult132.ReadOnly = True
        Me.TbResult132.ShortcutsEnabled = False
        Me.TbResult132.Size = New System.Drawing.Size(60, 60)
        Me.TbResult132.TabIndex = 378
        Me.TbResult132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult127
        '
        Me.TbResult127.BackColor = System.Drawing.Color.White
        Me.TbResult127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult127.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult127.ForeColor = System.Drawing.Color.Blue
        Me.TbResult127.Location = New System.Drawing.Point(9, 3769)
        Me.TbResult127.MaxLength = 2
        Me.TbResult127.Multiline = True
        Me.TbResult127.Name = "TbResult127"
        Me.TbResult127.ReadOnly = True
        Me.TbResult127.ShortcutsEnabled = False
        Me.TbResult127.Size = New System.Drawing.Size(60, 60)
        Me.TbResult127.TabIndex = 376
        Me.TbResult127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult122
        '
        Me.TbResult122.BackColor = System.Drawing.Color.White
        Me.TbResult122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult122.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult122.ForeColor = System.Drawing.Color.Red
        Me.TbResult122.Location = New System.Drawing.Point(76, 3590)
        Me.TbResult122.MaxLength = 2
        Me.TbResult122.Multiline = True
        Me.TbResult122.Name = "TbResult122"
        Me.TbResult122.ReadOnly = True
        Me.TbResult122.ShortcutsEnabled = False
        Me.TbResult122.Size = New System.Drawing.Size(60, 60)
        Me.TbResult122.TabIndex = 374
        Me.TbResult122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult146
        '
        Me.TbResult146.BackColor = System.Drawing.Color.White
        Me.TbResult146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult146.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult146.ForeColor = System.Drawing.Color.Red
        Me.TbResult146.Location = New System.Drawing.Point(76, 4302)
        Me.TbResult146.MaxLength = 2
        Me.TbResult146.Multiline = True
        Me.TbResult146.Name = "TbResult146"
        Me.TbResult146.ReadOnly = True
        Me.TbResult146.ShortcutsEnabled = False
        Me.TbResult146.Size = New System.Drawing.Size(60, 60)
        Me.TbResult146.TabIndex = 372
        Me.TbResult146.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult141
        '
        Me.TbResult141.BackColor = System.Drawing.Color.White
        Me.TbResult141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult141.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult141.ForeColor = System.Drawing.Color.Blue
        Me.TbResult141.Location = New System.Drawing.Point(142, 4126)
        Me.TbResult141.MaxLength = 2
        Me.TbResult141.Multiline = True
        Me.TbResult141.Name = "TbResult141"
        Me.TbResult141.ReadOnly = True
        Me.TbResult141.ShortcutsEnabled = False
        Me.TbResult141.Size = New System.Drawing.Size(60, 60)
        Me.TbResult141.TabIndex = 370
        Me.TbResult141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult136
        '
        Me.TbResult136.BackColor = System.Drawing.Color.White
        Me.TbResult136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult136.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult136.ForeColor = System.Drawing.Color.Red
        Me.TbResult136.Location = New System.Drawing.Point(9, 4035)
        Me.TbResult136.MaxLength = 2
        Me.TbResult136.Multiline = True
        Me.TbResult136.Name = "TbResult136"
        Me.TbResult136.ReadOnly = True
        Me.TbResult136.ShortcutsEnabled = False
        Me.TbResult136.Size = New System.Drawing.Size(60, 60)
        Me.TbResult136.TabIndex = 368
        Me.TbResult136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult131
        '
        Me.TbResult131.BackColor = System.Drawing.Color.White
        Me.TbResult131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult131.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult131.ForeColor = System.Drawing.Color.Blue
        Me.TbResult131.Location = New System.Drawing.Point(76, 3857)
        Me.TbResult131.MaxLength = 2
        Me.TbResult131.Multiline = True
        Me.TbResult131.Name = "TbResult131"
        Me.TbResult131.ReadOnly = True
        Me.TbResult131.ShortcutsEnabled = False
        Me.TbResult131.Size = New System.Drawing.Size(60, 60)
        Me.TbResult131.TabIndex = 366
        Me.TbResult131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult126
        '
        Me.TbResult126.BackColor = System.Drawing.Color.White
        Me.TbResult126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult126.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult126.ForeColor = System.Drawing.Color.Red
        Me.TbResult126.Location = New System.Drawing.Point(142, 3678)
        Me.TbResult126.MaxLength = 2
        Me.TbResult126.Multiline = True
        Me.TbResult126.Name = "TbResult126"
        Me.TbResult126.ReadOnly = True
        Me.TbResult126.ShortcutsEnabled = False
        Me.TbResult126.Size = New System.Drawing.Size(60, 60)
        Me.TbResult126.TabIndex = 364
        Me.TbResult126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult121
        '
        Me.TbResult121.BackColor = System.Drawing.Color.White
        Me.TbResult121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult121.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult121.ForeColor = System.Drawing.Color.Blue
        Me.TbResult121.Location = New System.Drawing.Point(9, 3590)
        Me.TbResult121.MaxLength = 2
        Me.TbResult121.Multiline = True
        Me.TbResult121.Name = "TbResult121"
        Me.TbResult121.ReadOnly = True
        Me.TbResult121.ShortcutsEnabled = False
        Me.TbResult121.Size = New System.Drawing.Size(60, 60)
        Me.TbResult121.TabIndex = 362
        Me.TbResult121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbBonus120
        '
        Me.LbBonus120.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus120.Image = CType(resources.GetObject("LbBonus120.Image"), System.Drawing.Image)
        Me.LbBonus120.Location = New System.Drawing.Point(181, 3541)
        Me.LbBonus120.Name = "LbBonus120"
        Me.LbBonus120.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus120.TabIndex = 360
        Me.LbBonus120.Text = "0"
        Me.LbBonus120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus120.Visible = False
        '
        'LbBonus119
        '
        Me.LbBonus119.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus119.Image = CType(resources.GetObject("LbBonus119.Image"), System.Drawing.Image)
        Me.LbBonus119.Location = New System.Drawing.Point(115, 3540)
        Me.LbBonus119.Name = "LbBonus119"
        Me.LbBonus119.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus119.TabIndex = 359
        Me.LbBonus119.Text = "0"
        Me.LbBonus119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus119.Visible = False
        '
        'LbBonus118
        '
        Me.LbBonus118.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus118.Image = CType(resources.GetObject("LbBonus118.Image"), System.Drawing.Image)
        Me.LbBonus118.Location = New System.Drawing.Point(48, 3540)
        Me.LbBonus118.Name = "LbBonus118"
        Me.LbBonus118.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus118.TabIndex = 358
        Me.LbBonus118.Text = "0"
        Me.LbBonus118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus118.Visible = False
        '
        'LbBonus117
        '
        Me.LbBonus117.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus117.Image = CType(resources.GetObject("LbBonus117.Image"), System.Drawing.Image)
        Me.LbBonus117.Location = New System.Drawing.Point(181, 3448)
        Me.LbBonus117.Name = "LbBonus117"
        Me.LbBonus117.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus117.TabIndex = 357
        Me.LbBonus117.Text = "0"
        Me.LbBonus117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus117.Visible = False
        '
        'LbBonus116
        '
        Me.LbBonus116.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus116.Image = CType(resources.GetObject("LbBonus116.Image"), System.Drawing.Image)
        Me.LbBonus116.Location = New System.Drawing.Point(115, 3448)
        Me.LbBonus116.Name = "LbBonus116"
        Me.LbBonus116.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus116.TabIndex = 356
        Me.LbBonus116.Text = "0"
        Me.LbBonus116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus116.Visible = False
        '
        'LbBonus115
        '
        Me.LbBonus115.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus115.Image = CType(resources.GetObject("LbBonus115.Image"), System.Drawing.Image)
        Me.LbBonus115.Location = New System.Drawing.Point(48, 3448)
        Me.LbBonus115.Name = "LbBonus115"
        Me.LbBonus115.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus115.TabIndex = 355
        Me.LbBonus115.Text = "0"
        Me.LbBonus115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus115.Visible = False
        '
        'LbBonus114
        '
        Me.LbBonus114.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus114.Image = CType(resources.GetObject("LbBonus114.Image"), System.Drawing.Image)
        Me.LbBonus114.Location = New System.Drawing.Point(180, 3358)
        Me.LbBonus114.Name = "LbBonus114"
        Me.LbBonus114.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus114.TabIndex = 354
        Me.LbBonus114.Text = "0"
        Me.LbBonus114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus114.Visible = False
        '
        'LbBonus113
        '
        Me.LbBonus113.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus113.Image = CType(resources.GetObject("LbBonus113.Image"), System.Drawing.Image)
        Me.LbBonus113.Location = New System.Drawing.Point(115, 3358)
        Me.LbBonus113.Name = "LbBonus113"
        Me.LbBonus113.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus113.TabIndex = 353
        Me.LbBonus113.Text = "0"
        Me.LbBonus113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus113.Visible = False
        '
        'LbBonus112
        '
        Me.LbBonus112.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus112.Image = CType(resources.GetObject("LbBonus112.Image"), System.Drawing.Image)
        Me.LbBonus112.Location = New System.Drawing.Point(48, 3358)
        Me.LbBonus112.Name = "LbBonus112"
        Me.LbBonus112.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus112.TabIndex = 352
        Me.LbBonus112.Text = "0"
        Me.LbBonus112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus112.Visible = False
        '
        'LbBonus111
        '
        Me.LbBonus111.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus111.Image = CType(resources.GetObject("LbBonus111.Image"), System.Drawing.Image)
        Me.LbBonus111.Location = New System.Drawing.Point(183, 3268)
        Me.LbBonus111.Name = "LbBonus111"
        Me.LbBonus111.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus111.TabIndex = 351
        Me.LbBonus111.Text = "0"
        Me.LbBonus111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus111.Visible = False
        '
        'LbBonus110
        '
        Me.LbBonus110.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus110.Image = CType(resources.GetObject("LbBonus110.Image"), System.Drawing.Image)
        Me.LbBonus110.Location = New System.Drawing.Point(114, 3269)
        Me.LbBonus110.Name = "LbBonus110"
        Me.LbBonus110.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus110.TabIndex = 350
        Me.LbBonus110.Text = "0"
        Me.LbBonus110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus110.Visible = False
        '
        'LbBonus109
        '
        Me.LbBonus109.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus109.Image = CType(resources.GetObject("LbBonus109.Image"), System.Drawing.Image)
        Me.LbBonus109.Location = New System.Drawing.Point(47, 3269)
        Me.LbBonus109.Name = "LbBonus109"
        Me.LbBonus109.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus109.TabIndex = 349
        Me.LbBonus109.Text = "0"
        Me.LbBonus109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus109.Visible = False
        '
        'LbBonus108
        '
        Me.LbBonus108.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus108.Image = CType(resources.GetObject("LbBonus108.Image"), System.Drawing.Image)
        Me.LbBonus108.Location = New System.Drawing.Point(180, 3180)
        Me.LbBonus108.Name = "LbBonus108"
        Me.LbBonus108.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus108.TabIndex = 348
        Me.LbBonus108.Text = "0"
        Me.LbBonus108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus108.Visible = False
        '
        'LbBonus107
        '
        Me.LbBonus107.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus107.Image = CType(resources.GetObject("LbBonus107.Image"), System.Drawing.Image)
        Me.LbBonus107.Location = New System.Drawing.Point(114, 3180)
        Me.LbBonus107.Name = "LbBonus107"
        Me.LbBonus107.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus107.TabIndex = 347
        Me.LbBonus107.Text = "0"
        Me.LbBonus107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus107.Visible = False
        '
        'LbBonus106
        '
        Me.LbBonus106.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus106.Image = CType(resources.GetObject("LbBonus106.Image"), System.Drawing.Image)
        Me.LbBonus106.Location = New System.Drawing.Point(47, 3180)
        Me.LbBonus106.Name = "LbBonus106"
        Me.LbBonus106.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus106.TabIndex = 346
        Me.LbBonus106.Text = "0"
        Me.LbBonus106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus106.Visible = False
        '
        'LbBonus105
        '
        Me.LbBonus105.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus105.Image = CType(resources.GetObject("LbBonus105.Image"), System.Drawing.Image)
        Me.LbBonus105.Location = New System.Drawing.Point(181, 3092)
        Me.LbBonus105.Name = "LbBonus105"
        Me.LbBonus105.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus105.TabIndex = 345
        Me.LbBonus105.Text = "0"
        Me.LbBonus105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus105.Visible = False
        '
        'LbBonus104
        '
        Me.LbBonus104.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus104.Image = CType(resources.GetObject("LbBonus104.Image"), System.Drawing.Image)
        Me.LbBonus104.Location = New System.Drawing.Point(115, 3092)
        Me.LbBonus104.Name = "LbBonus104"
        Me.LbBonus104.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus104.TabIndex = 344
        Me.LbBonus104.Text = "0"
        Me.LbBonus104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus104.Visible = False
        '
        'LbBonus103
        '
        Me.LbBonus103.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus103.Image = CType(resources.GetObject("LbBonus103.Image"), System.Drawing.Image)
        Me.LbBonus103.Location = New System.Drawing.Point(48, 3092)
        Me.LbBonus103.Name = "LbBonus103"
        Me.LbBonus103.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus103.TabIndex = 343
        Me.LbBonus103.Text = "0"
        Me.LbBonus103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus103.Visible = False
        '
        'LbBonus102
        '
        Me.LbBonus102.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus102.Image = CType(resources.GetObject("LbBonus102.Image"), System.Drawing.Image)
        Me.LbBonus102.Location = New System.Drawing.Point(181, 3001)
        Me.LbBonus102.Name = "LbBonus102"
        Me.LbBonus102.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus102.TabIndex = 342
        Me.LbBonus102.Text = "0"
        Me.LbBonus102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus102.Visible = False
        '
        'LbBonus101
        '
        Me.LbBonus101.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus101.Image = CType(resources.GetObject("LbBonus101.Image"), System.Drawing.Image)
        Me.LbBonus101.Location = New System.Drawing.Point(113, 3003)
        Me.LbBonus101.Name = "LbBonus101"
        Me.LbBonus101.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus101.TabIndex = 341
        Me.LbBonus101.Text = "0"
        Me.LbBonus101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus101.Visible = False
        '
        'LbBonus100
        '
        Me.LbBonus100.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus100.Image = CType(resources.GetObject("LbBonus100.Image"), System.Drawing.Image)
        Me.LbBonus100.Location = New System.Drawing.Point(47, 3001)
        Me.LbBonus100.Name = "LbBonus100"
        Me.LbBonus100.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus100.TabIndex = 340
        Me.LbBonus100.Text = "0"
        Me.LbBonus100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus100.Visible = False
        '
        'LbBonus99
        '
        Me.LbBonus99.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus99.Image = CType(resources.GetObject("LbBonus99.Image"), System.Drawing.Image)
        Me.LbBonus99.Location = New System.Drawing.Point(180, 2909)
        Me.LbBonus99.Name = "LbBonus99"
        Me.LbBonus99.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus99.TabIndex = 339
        Me.LbBonus99.Text = "0"
        Me.LbBonus99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus99.Visible = False
        '
        'LbBonus98
        '
        Me.LbBonus98.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus98.Image = CType(resources.GetObject("LbBonus98.Image"), System.Drawing.Image)
        Me.LbBonus98.Location = New System.Drawing.Point(114, 2909)
        Me.LbBonus98.Name = "LbBonus98"
        Me.LbBonus98.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus98.TabIndex = 338
        Me.LbBonus98.Text = "0"
        Me.LbBonus98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus98.Visible = False
        '
        'LbBonus97
        '
        Me.LbBonus97.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus97.Image = CType(resources.GetObject("LbBonus97.Image"), System.Drawing.Image)
        Me.LbBonus97.Location = New System.Drawing.Point(47, 2909)
        Me.LbBonus97.Name = "LbBonus97"
        Me.LbBonus97.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus97.TabIndex = 337
        Me.LbBonus97.Text = "0"
        Me.LbBonus97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus97.Visible = False
        '
        'LbBonus96
        '
        Me.LbBonus96.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus96.Image = CType(resources.GetObject("LbBonus96.Image"), System.Drawing.Image)
        Me.LbBonus96.Location = New System.Drawing.Point(180, 2819)
        Me.LbBonus96.Name = "LbBonus96"
        Me.LbBonus96.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus96.TabIndex = 336
        Me.LbBonus96.Text = "0"
        Me.LbBonus96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus96.Visible = False
        '
        'LbBonus95
        '
        Me.LbBonus95.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus95.Image = CType(resources.GetObject("LbBonus95.Image"), System.Drawing.Image)
        Me.LbBonus95.Location = New System.Drawing.Point(114, 2818)
        Me.LbBonus95.Name = "LbBonus95"
        Me.LbBonus95.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus95.TabIndex = 335
        Me.LbBonus95.Text = "0"
        Me.LbBonus95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus95.Visible = False
        '
        'LbBonus94
        '
        Me.LbBonus94.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus94.Image = CType(resources.GetObject("LbBonus94.Image"), System.Drawing.Image)
        Me.LbBonus94.Location = New System.Drawing.Point(47, 2818)
        Me.LbBonus94.Name = "LbBonus94"
        Me.LbBonus94.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus94.TabIndex = 334
        Me.LbBonus94.Text = "0"
        Me.LbBonus94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus94.Visible = False
        '
        'LbBonus93
        '
        Me.LbBonus93.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus93.Image = CType(resources.GetObject("LbBonus93.Image"), System.Drawing.Image)
        Me.LbBonus93.Location = New System.Drawing.Point(180, 2729)
        Me.LbBonus93.Name = "LbBonus93"
        Me.LbBonus93.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus93.TabIndex = 333
        Me.LbBonus93.Text = "0"
        Me.LbBonus93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus93.Visible = False
        '
        'LbBonus92
        '
        Me.LbBonus92.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus92.Image = CType(resources.GetObject("LbBonus92.Image"), System.Drawing.Image)
        Me.LbBonus92.Location = New System.Drawing.Point(114, 2729)
        Me.LbBonus92.Name = "LbBonus92"
        Me.LbBonus92.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus92.TabIndex = 332
        Me.LbBonus92.Text = "0"
        Me.LbBonus92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus92.Visible = False
        '
        'LbBonus91
        '
        Me.LbBonus91.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus91.Image = CType(resources.GetObject("LbBonus91.Image"), System.Drawing.Image)
        Me.LbBonus91.Location = New System.Drawing.Point(47, 2729)
        Me.LbBonus91.Name = "LbBonus91"
        Me.LbBonus91.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus91.TabIndex = 331
        Me.LbBonus91.Text = "0"
        Me.LbBonus91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus91.Visible = False
        '
        'TbResult120
        '
        Me.TbResult120.BackColor = System.Drawing.Color.White
        Me.TbResult120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult120.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult120.ForeColor = System.Drawing.Color.Blue
        Me.TbResult120.Location = New System.Drawing.Point(142, 3501)
        Me.TbResult120.MaxLength = 2
        Me.TbResult120.Multiline = True
        Me.TbResult120.Name = "TbResult120"
        Me.TbResult120.ReadOnly = True
        Me.TbResult120.ShortcutsEnabled = False
        Me.TbResult120.Size = New System.Drawing.Size(60, 60)
        Me.TbResult120.TabIndex = 330
        Me.TbResult120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult115
        '
        Me.TbResult115.BackColor = System.Drawing.Color.White
        Me.TbResult115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult115.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult115.ForeColor = System.Drawing.Color.Blue
        Me.TbResult115.Location = New System.Drawing.Point(9, 3409)
        Me.TbResult115.MaxLength = 2
        Me.TbResult115.Multiline = True
        Me.TbResult115.Name = "TbResult115"
        Me.TbResult115.ReadOnly = True
        Me.TbResult115.ShortcutsEnabled = False
        Me.TbResult115.Size = New System.Drawing.Size(60, 60)
        Me.TbResult115.TabIndex = 328
        Me.TbResult115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult110
        '
        Me.TbResult110.BackColor = System.Drawing.Color.White
        Me.TbResult110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult110.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult110.ForeColor = System.Drawing.Color.Red
        Me.TbResult110.Location = New System.Drawing.Point(76, 3230)
        Me.TbResult110.MaxLength = 2
        Me.TbResult110.Multiline = True
        Me.TbResult110.Name = "TbResult110"
        Me.TbResult110.ReadOnly = True
        Me.TbResult110.ShortcutsEnabled = False
        Me.TbResult110.Size = New System.Drawing.Size(60, 60)
        Me.TbResult110.TabIndex = 326
        Me.TbResult110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult105
        '
        Me.TbResult105.BackColor = System.Drawing.Color.White
        Me.TbResult105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult105.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult105.ForeColor = System.Drawing.Color.Blue
        Me.TbResult105.Location = New System.Drawing.Point(142, 3053)
        Me.TbResult105.MaxLength = 2
        Me.TbResult105.Multiline = True
        Me.TbResult105.Name = "TbResult105"
        Me.TbResult105.ReadOnly = True
        Me.TbResult105.ShortcutsEnabled = False
        Me.TbResult105.Size = New System.Drawing.Size(60, 60)
        Me.TbResult105.TabIndex = 324
        Me.TbResult105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult100
        '
        Me.TbResult100.BackColor = System.Drawing.Color.White
        Me.TbResult100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult100.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult100.ForeColor = System.Drawing.Color.Red
        Me.TbResult100.Location = New System.Drawing.Point(9, 2962)
        Me.TbResult100.MaxLength = 2
        Me.TbResult100.Multiline = True
        Me.TbResult100.Name = "TbResult100"
        Me.TbResult100.ReadOnly = True
        Me.TbResult100.ShortcutsEnabled = False
        Me.TbResult100.Size = New System.Drawing.Size(60, 60)
        Me.TbResult100.TabIndex = 322
        Me.TbResult100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult95
        '
        Me.TbResult95.BackColor = System.Drawing.Color.White
        Me.TbResult95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult95.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult95.ForeColor = System.Drawing.Color.Blue
        Me.TbResult95.Location = New System.Drawing.Point(76, 2780)
        Me.TbResult95.MaxLength = 2
        Me.TbResult95.Multiline = True
        Me.TbResult95.Name = "TbResult95"
        Me.TbResult95.ReadOnly = True
        Me.TbResult95.ShortcutsEnabled = False
        Me.TbResult95.Size = New System.Drawing.Size(60, 60)
        Me.TbResult95.TabIndex = 320
        Me.TbResult95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult119
        '
        Me.TbResult119.BackColor = System.Drawing.Color.White
        Me.TbResult119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult119.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult119.ForeColor = System.Drawing.Color.Blue
        Me.TbResult119.Location = New System.Drawing.Point(76, 3501)
        Me.TbResult119.MaxLength = 2
        Me.TbResult119.Multiline = True
        Me.TbResult119.Name = "TbResult119"
        Me.TbResult119.ReadOnly = True
        Me.TbResult119.ShortcutsEnabled = False
        Me.TbResult119.Size = New System.Drawing.Size(60, 60)
        Me.TbResult119.TabIndex = 318
        Me.TbResult119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult114
        '
        Me.TbResult114.BackColor = System.Drawing.Color.White
        Me.TbResult114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult114.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult114.ForeColor = System.Drawing.Color.Red
        Me.TbResult114.Location = New System.Drawing.Point(142, 3319)
        Me.TbResult114.MaxLength = 2
        Me.TbResult114.Multiline = True
        Me.TbResult114.Name = "TbResult114"
        Me.TbResult114.ReadOnly = True
        Me.TbResult114.ShortcutsEnabled = False
        Me.TbResult114.Size = New System.Drawing.Size(60, 60)
        Me.TbResult114.TabIndex = 316
        Me.TbResult114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult109
        '
        Me.TbResult109.BackColor = System.Drawing.Color.White
        Me.TbResult109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult109.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult109.ForeColor = System.Drawing.Color.Blue
        Me.TbResult109.Location = New System.Drawing.Point(9, 3230)
        Me.TbResult109.MaxLength = 2
        Me.TbResult109.Multiline = True
        Me.TbResult109.Name = "TbResult109"
        Me.TbResult109.ReadOnly = True
        Me.TbResult109.ShortcutsEnabled = False
        Me.TbResult109.Size = New System.Drawing.Size(60, 60)
        Me.TbResult109.TabIndex = 314
        Me.TbResult109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult104
        '
        Me.TbResult104.BackColor = System.Drawing.Color.White
        Me.TbResult104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult104.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult104.ForeColor = System.Drawing.Color.Red
        Me.TbResult104.Location = New System.Drawing.Point(76, 3053)
        Me.TbResult104.MaxLength = 2
        Me.TbResult104.Multiline = True
        Me.TbResult104.Name = "TbResult104"
        Me.TbResult104.ReadOnly = True
        Me.TbResult104.ShortcutsEnabled = False
        Me.TbResult104.Size = New System.Drawing.Size(60, 60)
        Me.TbResult104.TabIndex = 312
        Me.TbResult104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult99
        '
        Me.TbResult99.BackColor = System.Drawing.Color.White
        Me.TbResult99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult99.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult99.ForeColor = System.Drawing.Color.Blue
        Me.TbResult99.Location = New System.Drawing.Point(142, 2870)
        Me.TbResult99.MaxLength = 2
        Me.TbResult99.Multiline = True
        Me.TbResult99.Name = "TbResult99"
        Me.TbResult99.ReadOnly = True
        Me.TbResult99.ShortcutsEnabled = False
        Me.TbResult99.Size = New System.Drawing.Size(60, 60)
        Me.TbResult99.TabIndex = 310
        Me.TbResult99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult94
        '
        Me.TbResult94.BackColor = System.Drawing.Color.White
        Me.TbResult94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult94.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult94.ForeColor = System.Drawing.Color.Red
        Me.TbResult94.Location = New System.Drawing.Point(9, 2780)
        Me.TbResult94.MaxLength = 2
        Me.TbResult94.Multiline = True
        Me.TbResult94.Name = "TbResult94"
        Me.TbResult94.ReadOnly = True
        Me.TbResult94.ShortcutsEnabled = False
        Me.TbResult94.Size = New System.Drawing.Size(60, 60)
        Me.TbResult94.TabIndex = 308
        Me.TbResult94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult118
        '
        Me.TbResult118.BackColor = System.Drawing.Color.White
        Me.TbResult118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult118.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult118.ForeColor = System.Drawing.Color.Red
        Me.TbResult118.Location = New System.Drawing.Point(9, 3501)
        Me.TbResult118.MaxLength = 2
        Me.TbResult118.Multiline = True
        Me.TbResult118.Name = "TbResult118"
        Me.TbResult118.ReadOnly = True
        Me.TbResult118.ShortcutsEnabled = False
        Me.TbResult118.Size = New System.Drawing.Size(60, 60)
        Me.TbResult118.TabIndex = 306
        Me.TbResult118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult113
        '
        Me.TbResult113.BackColor = System.Drawing.Color.White
        Me.TbResult113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult113.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult113.ForeColor = System.Drawing.Color.Blue
        Me.TbResult113.Location = New System.Drawing.Point(76, 3319)
        Me.TbResult113.MaxLength = 2
        Me.TbResult113.Multiline = True
        Me.TbResult113.Name = "TbResult113"
        Me.TbResult113.ReadOnly = True
        Me.TbResult113.ShortcutsEnabled = False
        Me.TbResult113.Size = New System.Drawing.Size(60, 60)
        Me.TbResult113.TabIndex = 304
        Me.TbResult113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult108
        '
        Me.TbResult108.BackColor = System.Drawing.Color.White
        Me.TbResult108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult108.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult108.ForeColor = System.Drawing.Color.Red
        Me.TbResult108.Location = New System.Drawing.Point(142, 3141)
        Me.TbResult108.MaxLength = 2
        Me.TbResult108.Multiline = True
        Me.TbResult108.Name = "TbResult108"
        Me.TbResult108.ReadOnly = True
        Me.TbResult108.ShortcutsEnabled = False
        Me.TbResult108.Size = New System.Drawing.Size(60, 60)
        Me.TbResult108.TabIndex = 302
        Me.TbResult108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult103
        '
        Me.TbResult103.BackColor = System.Drawing.Color.White
        Me.TbResult103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult103.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult103.ForeColor = System.Drawing.Color.Blue
        Me.TbResult103.Location = New System.Drawing.Point(9, 3053)
        Me.TbResult103.MaxLength = 2
        Me.TbResult103.Multiline = True
        Me.TbResult103.Name = "TbResult103"
        Me.TbResult103.ReadOnly = True
        Me.TbResult103.ShortcutsEnabled = False
        Me.TbResult103.Size = New System.Drawing.Size(60, 60)
        Me.TbResult103.TabIndex = 300
        Me.TbResult103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult98
        '
        Me.TbResult98.BackColor = System.Drawing.Color.White
        Me.TbResult98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult98.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult98.ForeColor = System.Drawing.Color.Red
        Me.TbResult98.Location = New System.Drawing.Point(76, 2870)
        Me.TbResult98.MaxLength = 2
        Me.TbResult98.Multiline = True
        Me.TbResult98.Name = "TbResult98"
        Me.TbResult98.ReadOnly = True
        Me.TbResult98.ShortcutsEnabled = False
        Me.TbResult98.Size = New System.Drawing.Size(60, 60)
        Me.TbResult98.TabIndex = 298
        Me.TbResult98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult93
        '
        Me.TbResult93.BackColor = System.Drawing.Color.White
        Me.TbResult93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult93.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult93.ForeColor = System.Drawing.Color.Blue
        Me.TbResult93.Location = New System.Drawing.Point(142, 2691)
        Me.TbResult93.MaxLength = 2
        Me.TbResult93.Multiline = True
        Me.TbResult93.Name = "TbResult93"
        Me.TbResult93.ReadOnly = True
        Me.TbResult93.ShortcutsEnabled = False
        Me.TbResult93.Size = New System.Drawing.Size(60, 60)
        Me.TbResult93.TabIndex = 296
        Me.TbResult93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult117
        '
        Me.TbResult117.BackColor = System.Drawing.Color.White
        Me.TbResult117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult117.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult117.ForeColor = System.Drawing.Color.Blue
        Me.TbResult117.Location = New System.Drawing.Point(142, 3409)
        Me.TbResult117.MaxLength = 2
        Me.TbResult117.Multiline = True
        Me.TbResult117.Name = "TbResult117"
        Me.TbResult117.ReadOnly = True
        Me.TbResult117.ShortcutsEnabled = False
        Me.TbResult117.Size = New System.Drawing.Size(60, 60)
        Me.TbResult117.TabIndex = 294
        Me.TbResult117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult112
        '
        Me.TbResult112.BackColor = System.Drawing.Color.White
        Me.TbResult112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult112.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult112.ForeColor = System.Drawing.Color.Red
        Me.TbResult112.Location = New System.Drawing.Point(9, 3319)
        Me.TbResult112.MaxLength = 2
        Me.TbResult112.Multiline = True
        Me.TbResult112.Name = "TbResult112"
        Me.TbResult112.ReadOnly = True
        Me.TbResult112.ShortcutsEnabled = False
        Me.TbResult112.Size = New System.Drawing.Size(60, 60)
        Me.TbResult112.TabIndex = 292
        Me.TbResult112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult107
        '
        Me.TbResult107.BackColor = System.Drawing.Color.White
        Me.TbResult107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult107.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult107.ForeColor = System.Drawing.Color.Blue
        Me.TbResult107.Location = New System.Drawing.Point(76, 3141)
        Me.TbResult107.MaxLength = 2
        Me.TbResult107.Multiline = True
        Me.TbResult107.Name = "TbResult107"
        Me.TbResult107.ReadOnly = True
        Me.TbResult107.ShortcutsEnabled = False
        Me.TbResult107.Size = New System.Drawing.Size(60, 60)
        Me.TbResult107.TabIndex = 290
        Me.TbResult107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult102
        '
        Me.TbResult102.BackColor = System.Drawing.Color.White
        Me.TbResult102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult102.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult102.ForeColor = System.Drawing.Color.Red
        Me.TbResult102.Location = New System.Drawing.Point(142, 2962)
        Me.TbResult102.MaxLength = 2
        Me.TbResult102.Multiline = True
        Me.TbResult102.Name = "TbResult102"
        Me.TbResult102.ReadOnly = True
        Me.TbResult102.ShortcutsEnabled = False
        Me.TbResult102.Size = New System.Drawing.Size(60, 60)
        Me.TbResult102.TabIndex = 288
        Me.TbResult102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult97
        '
        Me.TbResult97.BackColor = System.Drawing.Color.White
        Me.TbResult97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult97.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult97.ForeColor = System.Drawing.Color.Blue
        Me.TbResult97.Location = New System.Drawing.Point(9, 2870)
        Me.TbResult97.MaxLength = 2
        Me.TbResult97.Multiline = True
        Me.TbResult97.Name = "TbResult97"
        Me.TbResult97.ReadOnly = True
        Me.TbResult97.ShortcutsEnabled = False
        Me.TbResult97.Size = New System.Drawing.Size(60, 60)
        Me.TbResult97.TabIndex = 286
        Me.TbResult97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult92
        '
        Me.TbResult92.BackColor = System.Drawing.Color.White
        Me.TbResult92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult92.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult92.ForeColor = System.Drawing.Color.Red
        Me.TbResult92.Location = New System.Drawing.Point(76, 2691)
        Me.TbResult92.MaxLength = 2
        Me.TbResult92.Multiline = True
        Me.TbResult92.Name = "TbResult92"
        Me.TbResult92.ReadOnly = True
        Me.TbResult92.ShortcutsEnabled = False
        Me.TbResult92.Size = New System.Drawing.Size(60, 60)
        Me.TbResult92.TabIndex = 284
        Me.TbResult92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult116
        '
        Me.TbResult116.BackColor = System.Drawing.Color.White
        Me.TbResult116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult116.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult116.ForeColor = System.Drawing.Color.Red
        Me.TbResult116.Location = New System.Drawing.Point(76, 3409)
        Me.TbResult116.MaxLength = 2
        Me.TbResult116.Multiline = True
        Me.TbResult116.Name = "TbResult116"
        Me.TbResult116.ReadOnly = True
        Me.TbResult116.ShortcutsEnabled = False
        Me.TbResult116.Size = New System.Drawing.Size(60, 60)
        Me.TbResult116.TabIndex = 282
        Me.TbResult116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult111
        '
        Me.TbResult111.BackColor = System.Drawing.Color.White
        Me.TbResult111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult111.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult111.ForeColor = System.Drawing.Color.Blue
        Me.TbResult111.Location = New System.Drawing.Point(144, 3229)
        Me.TbResult111.MaxLength = 2
        Me.TbResult111.Multiline = True
        Me.TbResult111.Name = "TbResult111"
        Me.TbResult111.ReadOnly = True
        Me.TbResult111.ShortcutsEnabled = False
        Me.TbResult111.Size = New System.Drawing.Size(60, 60)
        Me.TbResult111.TabIndex = 280
        Me.TbResult111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult106
        '
        Me.TbResult106.BackColor = System.Drawing.Color.White
        Me.TbResult106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult106.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult106.ForeColor = System.Drawing.Color.Red
        Me.TbResult106.Location = New System.Drawing.Point(9, 3141)
        Me.TbResult106.MaxLength = 2
        Me.TbResult106.Multiline = True
        Me.TbResult106.Name = "TbResult106"
        Me.TbResult106.ReadOnly = True
        Me.TbResult106.ShortcutsEnabled = False
        Me.TbResult106.Size = New System.Drawing.Size(60, 60)
        Me.TbResult106.TabIndex = 278
        Me.TbResult106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult101
        '
        Me.TbResult101.BackColor = System.Drawing.Color.White
        Me.TbResult101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult101.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult101.ForeColor = System.Drawing.Color.Blue
        Me.TbResult101.Location = New System.Drawing.Point(76, 2964)
        Me.TbResult101.MaxLength = 2
        Me.TbResult101.Multiline = True
        Me.TbResult101.Name = "TbResult101"
        Me.TbResult101.ReadOnly = True
        Me.TbResult101.ShortcutsEnabled = False
        Me.TbResult101.Size = New System.Drawing.Size(60, 60)
        Me.TbResult101.TabIndex = 276
        Me.TbResult101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult96
        '
        Me.TbResult96.BackColor = System.Drawing.Color.White
        Me.TbResult96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult96.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult96.ForeColor = System.Drawing.Color.Red
        Me.TbResult96.Location = New System.Drawing.Point(142, 2780)
        Me.TbResult96.MaxLength = 2
        Me.TbResult96.Multiline = True
        Me.TbResult96.Name = "TbResult96"
        Me.TbResult96.ReadOnly = True
        Me.TbResult96.ShortcutsEnabled = False
        Me.TbResult96.Size = New System.Drawing.Size(60, 60)
        Me.TbResult96.TabIndex = 274
        Me.TbResult96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult91
        '
        Me.TbResult91.BackColor = System.Drawing.Color.White
        Me.TbResult91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult91.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult91.ForeColor = System.Drawing.Color.Blue
        Me.TbResult91.Location = New System.Drawing.Point(9, 2691)
        Me.TbResult91.MaxLength = 2
        Me.TbResult91.Multiline = True
        Me.TbResult91.Name = "TbResult91"
        Me.TbResult91.ReadOnly = True
        Me.TbResult91.ShortcutsEnabled = False
        Me.TbResult91.Size = New System.Drawing.Size(60, 60)
        Me.TbResult91.TabIndex = 272
        Me.TbResult91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbBonus90
        '
        Me.LbBonus90.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus90.Image = CType(resources.GetObject("LbBonus90.Image"), System.Drawing.Image)
        Me.LbBonus90.Location = New System.Drawing.Point(181, 2640)
        Me.LbBonus90.Name = "LbBonus90"
        Me.LbBonus90.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus90.TabIndex = 270
        Me.LbBonus90.Text = "0"
        Me.LbBonus90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus90.Visible = False
        '
        'LbBonus89
        '
        Me.LbBonus89.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus89.Image = CType(resources.GetObject("LbBonus89.Image"), System.Drawing.Image)
        Me.LbBonus89.Location = New System.Drawing.Point(115, 2639)
        Me.LbBonus89.Name = "LbBonus89"
        Me.LbBonus89.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus89.TabIndex = 269
        Me.LbBonus89.Text = "0"
        Me.LbBonus89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus89.Visible = False
        '
        'LbBonus88
        '
        Me.LbBonus88.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus88.Image = CType(resources.GetObject("LbBonus88.Image"), System.Drawing.Image)
        Me.LbBonus88.Location = New System.Drawing.Point(48, 2639)
        Me.LbBonus88.Name = "LbBonus88"
        Me.LbBonus88.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus88.TabIndex = 268
        Me.LbBonus88.Text = "0"
        Me.LbBonus88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus88.Visible = False
        '
        'LbBonus87
        '
        Me.LbBonus87.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus87.Image = CType(resources.GetObject("LbBonus87.Image"), System.Drawing.Image)
        Me.LbBonus87.Location = New System.Drawing.Point(181, 2549)
        Me.LbBonus87.Name = "LbBonus87"
        Me.LbBonus87.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus87.TabIndex = 267
        Me.LbBonus87.Text = "0"
        Me.LbBonus87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus87.Visible = False
        '
        'LbBonus86
        '
        Me.LbBonus86.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus86.Image = CType(resources.GetObject("LbBonus86.Image"), System.Drawing.Image)
        Me.LbBonus86.Location = New System.Drawing.Point(115, 2549)
        Me.LbBonus86.Name = "LbBonus86"
        Me.LbBonus86.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus86.TabIndex = 266
        Me.LbBonus86.Text = "0"
        Me.LbBonus86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus86.Visible = False
        '
        'LbBonus85
        '
        Me.LbBonus85.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus85.Image = CType(resources.GetObject("LbBonus85.Image"), System.Drawing.Image)
        Me.LbBonus85.Location = New System.Drawing.Point(48, 2549)
        Me.LbBonus85.Name = "LbBonus85"
        Me.LbBonus85.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus85.TabIndex = 265
        Me.LbBonus85.Text = "0"
        Me.LbBonus85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus85.Visible = False
        '
        'LbBonus84
        '
        Me.LbBonus84.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus84.Image = CType(resources.GetObject("LbBonus84.Image"), System.Drawing.Image)
        Me.LbBonus84.Location = New System.Drawing.Point(181, 2457)
        Me.LbBonus84.Name = "LbBonus84"
        Me.LbBonus84.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus84.TabIndex = 264
        Me.LbBonus84.Text = "0"
        Me.LbBonus84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus84.Visible = False
        '
        'LbBonus83
        '
        Me.LbBonus83.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus83.Image = CType(resources.GetObject("LbBonus83.Image"), System.Drawing.Image)
        Me.LbBonus83.Location = New System.Drawing.Point(115, 2457)
        Me.LbBonus83.Name = "LbBonus83"
        Me.LbBonus83.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus83.TabIndex = 263
        Me.LbBonus83.Text = "0"
        Me.LbBonus83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus83.Visible = False
        '
        'LbBonus82
        '
        Me.LbBonus82.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus82.Image = CType(resources.GetObject("LbBonus82.Image"), System.Drawing.Image)
        Me.LbBonus82.Location = New System.Drawing.Point(48, 2457)
        Me.LbBonus82.Name = "LbBonus82"
        Me.LbBonus82.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus82.TabIndex = 262
        Me.LbBonus82.Text = "0"
        Me.LbBonus82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus82.Visible = False
        '
        'LbBonus81
        '
        Me.LbBonus81.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus81.Image = CType(resources.GetObject("LbBonus81.Image"), System.Drawing.Image)
        Me.LbBonus81.Location = New System.Drawing.Point(181, 2366)
        Me.LbBonus81.Name = "LbBonus81"
        Me.LbBonus81.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus81.TabIndex = 261
        Me.LbBonus81.Text = "0"
        Me.LbBonus81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus81.Visible = False
        '
        'LbBonus80
        '
        Me.LbBonus80.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus80.Image = CType(resources.GetObject("LbBonus80.Image"), System.Drawing.Image)
        Me.LbBonus80.Location = New System.Drawing.Point(114, 2367)
        Me.LbBonus80.Name = "LbBonus80"
        Me.LbBonus80.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus80.TabIndex = 260
        Me.LbBonus80.Text = "0"
        Me.LbBonus80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus80.Visible = False
        '
        'LbBonus79
        '
        Me.LbBonus79.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus79.Image = CType(resources.GetObject("LbBonus79.Image"), System.Drawing.Image)
        Me.LbBonus79.Location = New System.Drawing.Point(47, 2367)
        Me.LbBonus79.Name = "LbBonus79"
        Me.LbBonus79.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus79.TabIndex = 259
        Me.LbBonus79.Text = "0"
        Me.LbBonus79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus79.Visible = False
        '
        'LbBonus78
        '
        Me.LbBonus78.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus78.Image = CType(resources.GetObject("LbBonus78.Image"), System.Drawing.Image)
        Me.LbBonus78.Location = New System.Drawing.Point(180, 2278)
        Me.LbBonus78.Name = "LbBonus78"
        Me.LbBonus78.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus78.TabIndex = 258
        Me.LbBonus78.Text = "0"
        Me.LbBonus78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus78.Visible = False
        '
        'LbBonus77
        '
        Me.LbBonus77.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus77.Image = CType(resources.GetObject("LbBonus77.Image"), System.Drawing.Image)
        Me.LbBonus77.Location = New System.Drawing.Point(114, 2278)
        Me.LbBonus77.Name = "LbBonus77"
        Me.LbBonus77.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus77.TabIndex = 257
        Me.LbBonus77.Text = "0"
        Me.LbBonus77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus77.Visible = False
        '
        'LbBonus76
        '
        Me.LbBonus76.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus76.Image = CType(resources.GetObject("LbBonus76.Image"), System.Drawing.Image)
        Me.LbBonus76.Location = New System.Drawing.Point(47, 2278)
        Me.LbBonus76.Name = "LbBonus76"
        Me.LbBonus76.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus76.TabIndex = 256
        Me.LbBonus76.Text = "0"
        Me.LbBonus76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus76.Visible = False
        '
        'LbBonus75
        '
        Me.LbBonus75.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus75.Image = CType(resources.GetObject("LbBonus75.Image"), System.Drawing.Image)
        Me.LbBonus75.Location = New System.Drawing.Point(181, 2188)
        Me.LbBonus75.Name = "LbBonus75"
        Me.LbBonus75.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus75.TabIndex = 255
        Me.LbBonus75.Text = "0"
        Me.LbBonus75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus75.Visible = False
        '
        'LbBonus74
        '
        Me.LbBonus74.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus74.Image = CType(resources.GetObject("LbBonus74.Image"), System.Drawing.Image)
        Me.LbBonus74.Location = New System.Drawing.Point(115, 2187)
        Me.LbBonus74.Name = "LbBonus74"
        Me.LbBonus74.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus74.TabIndex = 254
        Me.LbBonus74.Text = "0"
        Me.LbBonus74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus74.Visible = False
        '
        'LbBonus73
        '
        Me.LbBonus73.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus73.Image = CType(resources.GetObject("LbBonus73.Image"), System.Drawing.Image)
        Me.LbBonus73.Location = New System.Drawing.Point(48, 2188)
        Me.LbBonus73.Name = "LbBonus73"
        Me.LbBonus73.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus73.TabIndex = 253
        Me.LbBonus73.Text = "0"
        Me.LbBonus73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus73.Visible = False
        '
        'LbBonus72
        '
        Me.LbBonus72.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus72.Image = CType(resources.GetObject("LbBonus72.Image"), System.Drawing.Image)
        Me.LbBonus72.Location = New System.Drawing.Point(181, 2100)
        Me.LbBonus72.Name = "LbBonus72"
        Me.LbBonus72.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus72.TabIndex = 252
        Me.LbBonus72.Text = "0"
        Me.LbBonus72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus72.Visible = False
        '
        'LbBonus71
        '
        Me.LbBonus71.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus71.Image = CType(resources.GetObject("LbBonus71.Image"), System.Drawing.Image)
        Me.LbBonus71.Location = New System.Drawing.Point(115, 2100)
        Me.LbBonus71.Name = "LbBonus71"
        Me.LbBonus71.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus71.TabIndex = 251
        Me.LbBonus71.Text = "0"
        Me.LbBonus71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus71.Visible = False
        '
        'LbBonus70
        '
        Me.LbBonus70.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus70.Image = CType(resources.GetObject("LbBonus70.Image"), System.Drawing.Image)
        Me.LbBonus70.Location = New System.Drawing.Point(47, 2100)
        Me.LbBonus70.Name = "LbBonus70"
        Me.LbBonus70.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus70.TabIndex = 250
        Me.LbBonus70.Text = "0"
        Me.LbBonus70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus70.Visible = False
        '
        'LbBonus69
        '
        Me.LbBonus69.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus69.Image = CType(resources.GetObject("LbBonus69.Image"), System.Drawing.Image)
        Me.LbBonus69.Location = New System.Drawing.Point(180, 2011)
        Me.LbBonus69.Name = "LbBonus69"
        Me.LbBonus69.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus69.TabIndex = 249
        Me.LbBonus69.Text = "0"
        Me.LbBonus69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus69.Visible = False
        '
        'LbBonus68
        '
        Me.LbBonus68.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus68.Image = CType(resources.GetObject("LbBonus68.Image"), System.Drawing.Image)
        Me.LbBonus68.Location = New System.Drawing.Point(114, 2011)
        Me.LbBonus68.Name = "LbBonus68"
        Me.LbBonus68.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus68.TabIndex = 248
        Me.LbBonus68.Text = "0"
        Me.LbBonus68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus68.Visible = False
        '
        'LbBonus67
        '
        Me.LbBonus67.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus67.Image = CType(resources.GetObject("LbBonus67.Image"), System.Drawing.Image)
        Me.LbBonus67.Location = New System.Drawing.Point(47, 2011)
        Me.LbBonus67.Name = "LbBonus67"
        Me.LbBonus67.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus67.TabIndex = 247
        Me.LbBonus67.Text = "0"
        Me.LbBonus67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus67.Visible = False
        '
        'LbBonus66
        '
        Me.LbBonus66.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus66.Image = CType(resources.GetObject("LbBonus66.Image"), System.Drawing.Image)
        Me.LbBonus66.Location = New System.Drawing.Point(180, 1922)
        Me.LbBonus66.Name = "LbBonus66"
        Me.LbBonus66.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus66.TabIndex = 246
        Me.LbBonus66.Text = "0"
        Me.LbBonus66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus66.Visible = False
        '
        'LbBonus65
        '
        Me.LbBonus65.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus65.Image = CType(resources.GetObject("LbBonus65.Image"), System.Drawing.Image)
        Me.LbBonus65.Location = New System.Drawing.Point(114, 1921)
        Me.LbBonus65.Name = "LbBonus65"
        Me.LbBonus65.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus65.TabIndex = 245
        Me.LbBonus65.Text = "0"
        Me.LbBonus65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub
End Class
