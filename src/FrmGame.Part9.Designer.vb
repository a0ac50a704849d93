Partial Class FrmGame
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.LbResultTime135.Name = "LbResultTime135"
        Me.LbResultTime135.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime135.TabIndex = 413
        Me.LbResultTime135.Text = "0:00"
        Me.LbResultTime135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime168
        '
        Me.LbResultTime168.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime168.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime168.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime168.Location = New System.Drawing.Point(142, 4993)
        Me.LbResultTime168.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime168.Name = "LbResultTime168"
        Me.LbResultTime168.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime168.TabIndex = 483
        Me.LbResultTime168.Text = "0:00"
        Me.LbResultTime168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime130
        '
        Me.LbResultTime130.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime130.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime130.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime130.Location = New System.Drawing.Point(9, 3920)
        Me.LbResultTime130.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime130.Name = "LbResultTime130"
        Me.LbResultTime130.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime130.TabIndex = 411
        Me.LbResultTime130.Text = "0:00"
        Me.LbResultTime130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime163
        '
        Me.LbResultTime163.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime163.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime163.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime163.Location = New System.Drawing.Point(9, 4903)
        Me.LbResultTime163.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime163.Name = "LbResultTime163"
        Me.LbResultTime163.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime163.TabIndex = 481
        Me.LbResultTime163.Text = "0:00"
        Me.LbResultTime163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime125
        '
        Me.LbResultTime125.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime125.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime125.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime125.Location = New System.Drawing.Point(76, 3741)
        Me.LbResultTime125.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime125.Name = "LbResultTime125"
        Me.LbResultTime125.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime125.TabIndex = 409
        Me.LbResultTime125.Text = "0:00"
        Me.LbResultTime125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime158
        '
        Me.LbResultTime158.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime158.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime158.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime158.Location = New System.Drawing.Point(76, 4722)
        Me.LbResultTime158.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime158.Name = "LbResultTime158"
        Me.LbResultTime158.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime158.TabIndex = 479
        Me.LbResultTime158.Text = "0:00"
        Me.LbResultTime158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime149
        '
        Me.LbResultTime149.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime149.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime149.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime149.Location = New System.Drawing.Point(76, 4454)
        Me.LbResultTime149.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime149.Name = "LbResultTime149"
        Me.LbResultTime149.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime149.TabIndex = 407
        Me.LbResultTime149.Text = "0:00"
        Me.LbResultTime149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime172
        '
        Me.LbResultTime172.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime172.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime172.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime172.Location = New System.Drawing.Point(9, 5172)
        Me.LbResultTime172.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime172.Name = "LbResultTime172"
        Me.LbResultTime172.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime172.TabIndex = 477
        Me.LbResultTime172.Text = "0:00"
        Me.LbResultTime172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime144
        '
        Me.LbResultTime144.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime144.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime144.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime144.Location = New System.Drawing.Point(142, 4278)
        Me.LbResultTime144.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime144.Name = "LbResultTime144"
        Me.LbResultTime144.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime144.TabIndex = 405
        Me.LbResultTime144.Text = "0:00"
        Me.LbResultTime144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime167
        '
        Me.LbResultTime167.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime167.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime167.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime167.Location = New System.Drawing.Point(76, 4993)
        Me.LbResultTime167.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime167.Name = "LbResultTime167"
        Me.LbResultTime167.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime167.TabIndex = 475
        Me.LbResultTime167.Text = "0:00"
        Me.LbResultTime167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime139
        '
        Me.LbResultTime139.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime139.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime139.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime139.Location = New System.Drawing.Point(9, 4189)
        Me.LbResultTime139.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime139.Name = "LbResultTime139"
        Me.LbResultTime139.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime139.TabIndex = 403
        Me.LbResultTime139.Text = "0:00"
        Me.LbResultTime139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime162
        '
        Me.LbResultTime162.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime162.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime162.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime162.Location = New System.Drawing.Point(142, 4814)
        Me.LbResultTime162.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime162.Name = "LbResultTime162"
        Me.LbResultTime162.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime162.TabIndex = 473
        Me.LbResultTime162.Text = "0:00"
        Me.LbResultTime162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime134
        '
        Me.LbResultTime134.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime134.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime134.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime134.Location = New System.Drawing.Point(76, 4009)
        Me.LbResultTime134.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime134.Name = "LbResultTime134"
        Me.LbResultTime134.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime134.TabIndex = 401
        Me.LbResultTime134.Text = "0:00"
        Me.LbResultTime134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime157
        '
        Me.LbResultTime157.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime157.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime157.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime157.Location = New System.Drawing.Point(9, 4722)
        Me.LbResultTime157.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime157.Name = "LbResultTime157"
        Me.LbResultTime157.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime157.TabIndex = 471
        Me.LbResultTime157.Text = "0:00"
        Me.LbResultTime157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime129
        '
        Me.LbResultTime129.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime129.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime129.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime129.Location = New System.Drawing.Point(142, 3832)
        Me.LbResultTime129.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime129.Name = "LbResultTime129"
        Me.LbResultTime129.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime129.TabIndex = 399
        Me.LbResultTime129.Text = "0:00"
        Me.LbResultTime129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime171
        '
        Me.LbResultTime171.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime171.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime171.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime171.Location = New System.Drawing.Point(142, 5083)
        Me.LbResultTime171.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime171.Name = "LbResultTime171"
        Me.LbResultTime171.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime171.TabIndex = 469
        Me.LbResultTime171.Text = "0:00"
        Me.LbResultTime171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime124
        '
        Me.LbResultTime124.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime124.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime124.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime124.Location = New System.Drawing.Point(9, 3741)
        Me.LbResultTime124.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime124.Name = "LbResultTime124"
        Me.LbResultTime124.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime124.TabIndex = 397
        Me.LbResultTime124.Text = "0:00"
        Me.LbResultTime124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime166
        '
        Me.LbResultTime166.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime166.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime166.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime166.Location = New System.Drawing.Point(9, 4993)
        Me.LbResultTime166.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime166.Name = "LbResultTime166"
        Me.LbResultTime166.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime166.TabIndex = 467
        Me.LbResultTime166.Text = "0:00"
        Me.LbResultTime166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime148
        '
        Me.LbResultTime148.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime148.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime148.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime148.Location = New System.Drawing.Point(9, 4454)
        Me.LbResultTime148.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime148.Name = "LbResultTime148"
        Me.LbResultTime148.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime148.TabIndex = 395
        Me.LbResultTime148.Text = "0:00"
        Me.LbResultTime148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime161
        '
        Me.LbResultTime161.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime161.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime161.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime161.Location = New System.Drawing.Point(76, 4814)
        Me.LbResultTime161.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime161.Name = "LbResultTime161"
        Me.LbResultTime161.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime161.TabIndex = 465
        Me.LbResultTime161.Text = "0:00"
        Me.LbResultTime161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime143
        '
        Me.LbResultTime143.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime143.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime143.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime143.Location = New System.Drawing.Point(76, 4278)
        Me.LbResultTime143.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime143.Name = "LbResultTime143"
        Me.LbResultTime143.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime143.TabIndex = 393
        Me.LbResultTime143.Text = "0:00"
        Me.LbResultTime143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime156
        '
        Me.LbResultTime156.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime156.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime156.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime156.Location = New System.Drawing.Point(142, 4632)
        Me.LbResultTime156.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime156.Name = "LbResultTime156"
        Me.LbResultTime156.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime156.TabIndex = 463
        Me.LbResultTime156.Text = "0:00"
        Me.LbResultTime156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime138
        '
        Me.LbResultTime138.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime138.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime138.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime138.Location = New System.Drawing.Point(142, 4098)
        Me.LbResultTime138.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime138.Name = "LbResultTime138"
        Me.LbResultTime138.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime138.TabIndex = 391
        Me.LbResultTime138.Text = "0:00"
        Me.LbResultTime138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime133
        '
        Me.LbResultTime133.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime133.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime133.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime133.Location = New System.Drawing.Point(9, 4009)
        Me.LbResultTime133.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime133.Name = "LbResultTime133"
        Me.LbResultTime133.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime133.TabIndex = 389
        Me.LbResultTime133.Text = "0:00"
        Me.LbResultTime133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime128
        '
        Me.LbResultTime128.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime128.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime128.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime128.Location = New System.Drawing.Point(76, 3832)
        Me.LbResultTime128.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime128.Name = "LbResultTime128"
        Me.LbResultTime128.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime128.TabIndex = 387
        Me.LbResultTime128.Text = "0:00"
        Me.LbResultTime128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime123
        '
        Me.LbResultTime123.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime123.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime123.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime123.Location = New System.Drawing.Point(142, 3653)
        Me.LbResultTime123.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime123.Name = "LbResultTime123"
        Me.LbResultTime123.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime123.TabIndex = 385
        Me.LbResultTime123.Text = "0:00"
        Me.LbResultTime123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime147
        '
        Me.LbResultTime147.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime147.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime147.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime147.Location = New System.Drawing.Point(142, 4365)
        Me.LbResultTime147.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime147.Name = "LbResultTime147"
        Me.LbResultTime147.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime147.TabIndex = 383
        Me.LbResultTime147.Text = "0:00"
        Me.LbResultTime147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime142
        '
        Me.LbResultTime142.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime142.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime142.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime142.Location = New System.Drawing.Point(9, 4278)
        Me.LbResultTime142.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime142.Name = "LbResultTime142"
        Me.LbResultTime142.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime142.TabIndex = 381
        Me.LbResultTime142.Text = "0:00"
        Me.LbResultTime142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime137
        '
        Me.LbResultTime137.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime137.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime137.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime137.Location = New System.Drawing.Point(76, 4098)
        Me.LbResultTime137.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime137.Name = "LbResultTime137"
        Me.LbResultTime137.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime137.TabIndex = 379
        Me.LbResultTime137.Text = "0:00"
        Me.LbResultTime137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime132
        '
        Me.LbResultTime132.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime132.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime132.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime132.Location = New System.Drawing.Point(142, 3920)
        Me.LbResultTime132.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime132.Name = "LbResultTime132"
        Me.LbResultTime132.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime132.TabIndex = 377
        Me.LbResultTime132.Text = "0:00"
        Me.LbResultTime132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime127
        '
        Me.LbResultTime127.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime127.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime127.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime127.Location = New System.Drawing.Point(9, 3832)
        Me.LbResultTime127.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime127.Name = "LbResultTime127"
        Me.LbResultTime127.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime127.TabIndex = 375
        Me.LbResultTime127.Text = "0:00"
        Me.LbResultTime127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime122
        '
        Me.LbResultTime122.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime122.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime122.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime122.Location = New System.Drawing.Point(76, 3653)
        Me.LbResultTime122.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime122.Name = "LbResultTime122"
        Me.LbResultTime122.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime122.TabIndex = 373
        Me.LbResultTime122.Text = "0:00"
        Me.LbResultTime122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime146
        '
        Me.LbResultTime146.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime146.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime146.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime146.Location = New System.Drawing.Point(76, 4365)
        Me.LbResultTime146.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime146.Name = "LbResultTime146"
        Me.LbResultTime146.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime146.TabIndex = 371
        Me.LbResultTime146.Text = "0:00"
        Me.LbResultTime146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime141
        '
        Me.LbResultTime141.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime141.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime141.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime141.Location = New System.Drawing.Point(142, 4189)
        Me.LbResultTime141.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime141.Name = "LbResultTime141"
        Me.LbResultTime141.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime141.TabIndex = 369
        Me.LbResultTime141.Text = "0:00"
        Me.LbResultTime141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime136
        '
        Me.LbResultTime136.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime136.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime136.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime136.Location = New System.Drawing.Point(9, 4098)
        Me.LbResultTime136.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime136.Name = "LbResultTime136"
        Me.LbResultTime136.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime136.TabIndex = 367
        Me.LbResultTime136.Text = "0:00"
        Me.LbResultTime136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime131
        '
        Me.LbResultTime131.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime131.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime131.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime131.Location = New System.Drawing.Point(76, 3920)
        Me.LbResultTime131.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime131.Name = "LbResultTime131"
        Me.LbResultTime131.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime131.TabIndex = 365
        Me.LbResultTime131.Text = "0:00"
        Me.LbResultTime131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime126
        '
        Me.LbResultTime126.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime126.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime126.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime126.Location = New System.Drawing.Point(142, 3741)
        Me.LbResultTime126.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime126.Name = "LbResultTime126"
        Me.LbResultTime126.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime126.TabIndex = 363
        Me.LbResultTime126.Text = "0:00"
        Me.LbResultTime126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime121
        '
        Me.LbResultTime121.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime121.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime121.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime121.Location = New System.Drawing.Point(9, 3653)
        Me.LbResultTime121.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime121.Name = "LbResultTime121"
        Me.LbResultTime121.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime121.TabIndex = 361
        Me.LbResultTime121.Text = "0:00"
        Me.LbResultTime121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime120
        '
        Me.LbResultTime120.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime120.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime120.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime120.Location = New System.Drawing.Point(142, 3564)
        Me.LbResultTime120.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime120.Name = "LbResultTime120"
        Me.LbResultTime120.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime120.TabIndex = 329
        Me.LbResultTime120.Text = "0:00"
        Me.LbResultTime120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime115
        '
        Me.LbResultTime115.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime115.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime115.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime115.Location = New System.Drawing.Point(9, 3472)
        Me.LbResultTime115.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime115.Name = "LbResultTime115"
        Me.LbResultTime115.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime115.TabIndex = 327
        Me.LbResultTime115.Text = "0:00"
        Me.LbResultTime115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime110
        '
        Me.LbResultTime110.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime110.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime110.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime110.Location = New System.Drawing.Point(76, 3293)
        Me.LbResultTime110.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime110.Name = "LbResultTime110"
        Me.LbResultTime110.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime110.TabIndex = 325
        Me.LbResultTime110.Text = "0:00"
        Me.LbResultTime110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime105
        '
        Me.LbResultTime105.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime105.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime105.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime105.Location = New System.Drawing.Point(142, 3116)
        Me.LbResultTime105.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime105.Name = "LbResultTime105"
        Me.LbResultTime105.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime105.TabIndex = 323
        Me.LbResultTime105.Text = "0:00"
        Me.LbResultTime105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime100
        '
        Me.LbResultTime100.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime100.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime100.Location = New System.Drawing.Point(9, 3025)
        Me.LbResultTime100.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime100.Name = "LbResultTime100"
        Me.LbResultTime100.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime100.TabIndex = 321
        Me.LbResultTime100.Text = "0:00"
        Me.LbResultTime100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime95
        '
        Me.LbResultTime95.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime95.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime95.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime95.Location = New System.Drawing.Point(76, 2843)
        Me.LbResultTime95.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime95.Name = "LbResultTime95"
        Me.LbResultTime95.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime95.TabIndex = 319
        Me.LbResultTime95.Text = "0:00"
        Me.LbResultTime95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime119
        '
        Me.LbResultTime119.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime119.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime119.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime119.Location = New System.Drawing.Point(76, 3564)
        Me.LbResultTime119.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime119.Name = "LbResultTime119"
        Me.LbResultTime119.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime119.TabIndex = 317
        Me.LbResultTime119.Text = "0:00"
        Me.LbResultTime119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime114
        '
        Me.LbResultTime114.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime114.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime114.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime114.Location = New System.Drawing.Point(142, 3382)
        Me.LbResultTime114.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime114.Name = "LbResultTime114"
        Me.LbResultTime114.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime114.TabIndex = 315
        Me.LbResultTime114.Text = "0:00"
        Me.LbResultTime114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime109
        '
        Me.LbResultTime109.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime109.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime109.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime109.Location = New System.Drawing.Point(9, 3293)
        Me.LbResultTime109.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime109.Name = "LbResultTime109"
        Me.LbResultTime109.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime109.TabIndex = 313
        Me.LbResultTime109.Text = "0:00"
        Me.LbResultTime109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime104
        '
        Me.LbResultTime104.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime104.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime104.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime104.Location = New System.Drawing.Point(76, 3116)
        Me.LbResultTime104.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime104.Name = "LbResultTime104"
        Me.LbResultTime104.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime104.TabIndex = 311
        Me.LbResultTime104.Text = "0:00"
        Me.LbResultTime104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime99
        '
        Me.LbResultTime99.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime99.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime99.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime99.Location = New System.Drawing.Point(142, 2933)
        Me.LbResultTime99.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime99.Name = "LbResultTime99"
        Me.LbResultTime99.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime99.TabIndex = 309
        Me.LbResultTime99.Text = "0:00"
        Me.LbResultTime99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime94
        '
        Me.LbResultTime94.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime94.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime94.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime94.Location = New System.Drawing.Point(9, 2843)
        Me.LbResultTime94.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime94.Name = "LbResultTime94"
        Me.LbResultTime94.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime94.TabIndex = 307
        Me.LbResultTime94.Text = "0:00"
        Me.LbResultTime94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime118
        '
        Me.LbResultTime118.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime118.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime118.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime118.Location = New System.Drawing.Point(9, 3564)
        Me.LbResultTime118.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime118.Name = "LbResultTime118"
        Me.LbResultTime118.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime118.TabIndex = 305
        Me.LbResultTime118.Text = "0:00"
        Me.LbResultTime118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime113
        '
        Me.LbResultTime113.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime113.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime113.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime113.Location = New System.Drawing.Point(76, 3382)
        Me.LbResultTime113.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime113.Name = "LbResultTime113"
        Me.LbResultTime113.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime113.TabIndex = 303
        Me.LbResultTime113.Text = "0:00"
        Me.LbResultTime113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime108
        '
        Me.LbResultTime108.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime108.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime108.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime108.Location = New System.Drawing.Point(142, 3204)
        Me.LbResultTime108.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime108.Name = "LbResultTime108"
        Me.LbResultTime108.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime108.TabIndex = 301
        Me.LbResultTime108.Text = "0:00"
        Me.LbResultTime108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime103
        '
        Me.LbResultTime103.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime103.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime103.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime103.Location = New System.Drawing.Point(9, 3116)
        Me.LbResultTime103.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime103.Name = "LbResultTime103"
        Me.LbResultTime103.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime103.TabIndex = 299
        Me.LbResultTime103.Text = "0:00"
        Me.LbResultTime103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime98
        '
        Me.LbResultTime98.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime98.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime98.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime98.Location = New System.Drawing.Point(76, 2933)
        Me.LbResultTime98.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime98.Name = "LbResultTime98"
        Me.LbResultTime98.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime98.TabIndex = 297
        Me.LbResultTime98.Text = "0:00"
        Me.LbResultTime98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime93
        '
        Me.LbResultTime93.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime93.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime93.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime93.Location = New System.Drawing.Point(142, 2754)
        Me.LbResultTime93.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime93.Name = "LbResultTime93"
        Me.LbResultTime93.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime93.TabIndex = 295
        Me.LbResultTime93.Text = "0:00"
        Me.LbResultTime93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime117
        '
        Me.LbResultTime117.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime117.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime117.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime117.Location = New System.Drawing.Point(142, 3472)
        Me.LbResultTime117.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime117.Name = "LbResultTime117"
        Me.LbResultTime117.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime117.TabIndex = 293
        Me.LbResultTime117.Text = "0:00"
        Me.LbResultTime117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime112
        '
        Me.LbResultTime112.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime112.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime112.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime112.Location = New System.Drawing.Point(9, 3382)
        Me.LbResultTime112.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime112.Name = "LbResultTime112"
        Me.LbResultTime112.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime112.TabIndex = 291
        Me.LbResultTime112.Text = "0:00"
        Me.LbResultTime112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime107
        '
        Me.LbResultTime107.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime107.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime107.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime107.Location = New System.Drawing.Point(76, 3204)
        Me.LbResultTime107.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime107.Name = "LbResultTime107"
        Me.LbResultTime107.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime107.TabIndex = 289
        Me.LbResultTime107.Text = "0:00"
        Me.LbResultTime107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime102
        '
        Me.LbResultTime102.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime102.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime102.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime102.Location = New System.Drawing.Point(142, 3025)
        Me.LbResultTime102.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime102.Name = "LbResultTime102"
        Me.LbResultTime102.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime102.TabIndex = 287
        Me.LbResultTime102.Text = "0:00"
        Me.LbResultTime102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime97
        '
        Me.LbResultTime97.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime97.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime97.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime97.Location = New System.Drawing.Point(9, 2933)
        Me.LbResultTime97.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime97.Name = "LbResultTime97"
        Me.LbResultTime97.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime97.TabIndex = 285
        Me.LbResultTime97.Text = "0:00"
        Me.LbResultTime97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime92
        '
        Me.LbResultTime92.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime92.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime92.Location = New System.Drawing.Point(76, 2754)
        Me.LbResultTime92.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime92.Name = "LbResultTime92"
        Me.LbResultTime92.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime92.TabIndex = 283
        Me.LbResultTime92.Text = "0:00"
        Me.LbResultTime92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime116
        '
        Me.LbResultTime116.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime116.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime116.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime116.Location = New System.Drawing.Point(76, 3472)
        Me.LbResultTime116.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime116.Name = "LbResultTime116"
        Me.LbResultTime116.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime116.TabIndex = 281
        Me.LbResultTime116.Text = "0:00"
        Me.LbResultTime116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime111
        '
        Me.LbResultTime111.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime111.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime111.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime111.Location = New System.Drawing.Point(144, 3292)
        Me.LbResultTime111.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime111.Name = "LbResultTime111"
        Me.LbResultTime111.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime111.TabIndex = 279
        Me.LbResultTime111.Text = "0:00"
        Me.LbResultTime111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime106
        '
        Me.LbResultTime106.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime106.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime106.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime106.Location = New System.Drawing.Point(9, 3204)
        Me.LbResultTime106.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime106.Name = "LbResultTime106"
        Me.LbResultTime106.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime106.TabIndex = 277
        Me.LbResultTime106.Text = "0:00"
        Me.LbResultTime106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime101
        '
        Me.LbResultTime101.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime101.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime101.Location = New System.Drawing.Point(76, 3025)
        Me.LbResultTime101.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime101.Name = "LbResultTime101"
        Me.LbResultTime101.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime101.TabIndex = 275
        Me.LbResultTime101.Text = "0:00"
        Me.LbResultTime101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime96
        '
        Me.LbResultTime96.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime96.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime96.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime96.Location = New System.Drawing.Point(142, 2843)
        Me.LbResultTime96.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime96.Name = "LbResultTime96"
        Me.LbResultTime96.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime96.TabIndex = 273
        Me.LbResultTime96.Text = "0:00"
        Me.LbResultTime96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime91
        '
        Me.LbResultTime91.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime91.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime91.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime91.Location = New System.Drawing.Point(9, 2754)
        Me.LbResultTime91.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime91.Name = "LbResultTime91"
        Me.LbResultTime91.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime91.TabIndex = 271
        Me.LbResultTime91.Text = "0:00"
        Me.LbResultTime91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime90
        '
        Me.LbResultTime90.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime90.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime90.Location = New System.Drawing.Point(142, 2663)
        Me.LbResultTime90.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime90.Name = "LbResultTime90"
        Me.LbResultTime90.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime90.TabIndex = 239
        Me.LbResultTime90.Text = "0:00"
        Me.LbResultTime90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime85
        '
        Me.LbResultTime85.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime85.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime85.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime85.Location = New System.Drawing.Point(9, 2573)
        Me.LbResultTime85.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime85.Name = "LbResultTime85"
        Me.LbResultTime85.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime85.TabIndex = 237
        Me.LbResultTime85.Text = "0:00"
        Me.LbResultTime85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime80
        '
        Me.LbResultTime80.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime80.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime80.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime80.Location = New System.Drawing.Point(76, 2391)
        Me.LbResultTime80.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime80.Name = "LbResultTime80"
        Me.LbResultTime80.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime80.TabIndex = 235
        Me.LbResultTime80.Text = "0:00"
        Me.LbResultTime80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime70
        '
        Me.LbResultTime70.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime70.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime70.Location = New System.Drawing.Point(9, 2124)
        Me.LbResultTime70.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime70.Name = "LbResultTime70"
        Me.LbResultTime70.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime70.TabIndex = 231
        Me.LbResultTime70.Text = "0:00"
        Me.LbResultTime70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime65
        '
        Me.LbResultTime65.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime65.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime65.Location = New System.Drawing.Point(76, 1946)
        Me.LbResultTime65.Margin = New System.Windows.Forms.Padding(0)

    End Sub

#End Region

End Class
