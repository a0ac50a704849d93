Partial Class FrmGame
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame))
        Me.TbResult51.Location = New System.Drawing.Point(142, 1435)
        Me.TbResult51.MaxLength = 2
        Me.TbResult51.Multiline = True
        Me.TbResult51.Name = "TbResult51"
        Me.TbResult51.ReadOnly = True
        Me.TbResult51.ShortcutsEnabled = False
        Me.TbResult51.Size = New System.Drawing.Size(60, 60)
        Me.TbResult51.TabIndex = 100
        Me.TbResult51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult46
        '
        Me.TbResult46.BackColor = System.Drawing.Color.White
        Me.TbResult46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult46.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult46.ForeColor = System.Drawing.Color.Red
        Me.TbResult46.Location = New System.Drawing.Point(9, 1346)
        Me.TbResult46.MaxLength = 2
        Me.TbResult46.Multiline = True
        Me.TbResult46.Name = "TbResult46"
        Me.TbResult46.ReadOnly = True
        Me.TbResult46.ShortcutsEnabled = False
        Me.TbResult46.Size = New System.Drawing.Size(60, 60)
        Me.TbResult46.TabIndex = 98
        Me.TbResult46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult41
        '
        Me.TbResult41.BackColor = System.Drawing.Color.White
        Me.TbResult41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult41.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult41.ForeColor = System.Drawing.Color.Blue
        Me.TbResult41.Location = New System.Drawing.Point(76, 1168)
        Me.TbResult41.MaxLength = 2
        Me.TbResult41.Multiline = True
        Me.TbResult41.Name = "TbResult41"
        Me.TbResult41.ReadOnly = True
        Me.TbResult41.ShortcutsEnabled = False
        Me.TbResult41.Size = New System.Drawing.Size(60, 60)
        Me.TbResult41.TabIndex = 96
        Me.TbResult41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult36
        '
        Me.TbResult36.BackColor = System.Drawing.Color.White
        Me.TbResult36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult36.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult36.ForeColor = System.Drawing.Color.Red
        Me.TbResult36.Location = New System.Drawing.Point(142, 992)
        Me.TbResult36.MaxLength = 2
        Me.TbResult36.Multiline = True
        Me.TbResult36.Name = "TbResult36"
        Me.TbResult36.ReadOnly = True
        Me.TbResult36.ShortcutsEnabled = False
        Me.TbResult36.Size = New System.Drawing.Size(60, 60)
        Me.TbResult36.TabIndex = 94
        Me.TbResult36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult31
        '
        Me.TbResult31.BackColor = System.Drawing.Color.White
        Me.TbResult31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult31.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult31.ForeColor = System.Drawing.Color.Blue
        Me.TbResult31.Location = New System.Drawing.Point(9, 902)
        Me.TbResult31.MaxLength = 2
        Me.TbResult31.Multiline = True
        Me.TbResult31.Name = "TbResult31"
        Me.TbResult31.ReadOnly = True
        Me.TbResult31.ShortcutsEnabled = False
        Me.TbResult31.Size = New System.Drawing.Size(60, 60)
        Me.TbResult31.TabIndex = 92
        Me.TbResult31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbBonus30
        '
        Me.LbBonus30.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus30.Image = CType(resources.GetObject("LbBonus30.Image"), System.Drawing.Image)
        Me.LbBonus30.Location = New System.Drawing.Point(181, 854)
        Me.LbBonus30.Name = "LbBonus30"
        Me.LbBonus30.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus30.TabIndex = 90
        Me.LbBonus30.Text = "0"
        Me.LbBonus30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus30.Visible = False
        '
        'LbBonus29
        '
        Me.LbBonus29.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus29.Image = CType(resources.GetObject("LbBonus29.Image"), System.Drawing.Image)
        Me.LbBonus29.Location = New System.Drawing.Point(115, 853)
        Me.LbBonus29.Name = "LbBonus29"
        Me.LbBonus29.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus29.TabIndex = 89
        Me.LbBonus29.Text = "0"
        Me.LbBonus29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus29.Visible = False
        '
        'LbBonus28
        '
        Me.LbBonus28.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus28.Image = CType(resources.GetObject("LbBonus28.Image"), System.Drawing.Image)
        Me.LbBonus28.Location = New System.Drawing.Point(48, 853)
        Me.LbBonus28.Name = "LbBonus28"
        Me.LbBonus28.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus28.TabIndex = 88
        Me.LbBonus28.Text = "0"
        Me.LbBonus28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus28.Visible = False
        '
        'LbBonus27
        '
        Me.LbBonus27.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus27.Image = CType(resources.GetObject("LbBonus27.Image"), System.Drawing.Image)
        Me.LbBonus27.Location = New System.Drawing.Point(181, 764)
        Me.LbBonus27.Name = "LbBonus27"
        Me.LbBonus27.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus27.TabIndex = 87
        Me.LbBonus27.Text = "0"
        Me.LbBonus27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus27.Visible = False
        '
        'LbBonus26
        '
        Me.LbBonus26.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus26.Image = CType(resources.GetObject("LbBonus26.Image"), System.Drawing.Image)
        Me.LbBonus26.Location = New System.Drawing.Point(115, 764)
        Me.LbBonus26.Name = "LbBonus26"
        Me.LbBonus26.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus26.TabIndex = 86
        Me.LbBonus26.Text = "0"
        Me.LbBonus26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus26.Visible = False
        '
        'LbBonus25
        '
        Me.LbBonus25.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus25.Image = CType(resources.GetObject("LbBonus25.Image"), System.Drawing.Image)
        Me.LbBonus25.Location = New System.Drawing.Point(48, 764)
        Me.LbBonus25.Name = "LbBonus25"
        Me.LbBonus25.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus25.TabIndex = 85
        Me.LbBonus25.Text = "0"
        Me.LbBonus25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus25.Visible = False
        '
        'LbBonus24
        '
        Me.LbBonus24.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus24.Image = CType(resources.GetObject("LbBonus24.Image"), System.Drawing.Image)
        Me.LbBonus24.Location = New System.Drawing.Point(181, 675)
        Me.LbBonus24.Name = "LbBonus24"
        Me.LbBonus24.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus24.TabIndex = 84
        Me.LbBonus24.Text = "0"
        Me.LbBonus24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus24.Visible = False
        '
        'LbBonus23
        '
        Me.LbBonus23.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus23.Image = CType(resources.GetObject("LbBonus23.Image"), System.Drawing.Image)
        Me.LbBonus23.Location = New System.Drawing.Point(115, 675)
        Me.LbBonus23.Name = "LbBonus23"
        Me.LbBonus23.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus23.TabIndex = 83
        Me.LbBonus23.Text = "0"
        Me.LbBonus23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus23.Visible = False
        '
        'LbBonus22
        '
        Me.LbBonus22.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus22.Image = CType(resources.GetObject("LbBonus22.Image"), System.Drawing.Image)
        Me.LbBonus22.Location = New System.Drawing.Point(48, 675)
        Me.LbBonus22.Name = "LbBonus22"
        Me.LbBonus22.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus22.TabIndex = 82
        Me.LbBonus22.Text = "0"
        Me.LbBonus22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus22.Visible = False
        '
        'LbBonus21
        '
        Me.LbBonus21.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus21.Image = CType(resources.GetObject("LbBonus21.Image"), System.Drawing.Image)
        Me.LbBonus21.Location = New System.Drawing.Point(181, 588)
        Me.LbBonus21.Name = "LbBonus21"
        Me.LbBonus21.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus21.TabIndex = 81
        Me.LbBonus21.Text = "0"
        Me.LbBonus21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus21.Visible = False
        '
        'LbBonus20
        '
        Me.LbBonus20.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus20.Image = CType(resources.GetObject("LbBonus20.Image"), System.Drawing.Image)
        Me.LbBonus20.Location = New System.Drawing.Point(114, 588)
        Me.LbBonus20.Name = "LbBonus20"
        Me.LbBonus20.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus20.TabIndex = 80
        Me.LbBonus20.Text = "0"
        Me.LbBonus20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus20.Visible = False
        '
        'LbBonus19
        '
        Me.LbBonus19.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus19.Image = CType(resources.GetObject("LbBonus19.Image"), System.Drawing.Image)
        Me.LbBonus19.Location = New System.Drawing.Point(47, 588)
        Me.LbBonus19.Name = "LbBonus19"
        Me.LbBonus19.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus19.TabIndex = 79
        Me.LbBonus19.Text = "0"
        Me.LbBonus19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus19.Visible = False
        '
        'LbBonus18
        '
        Me.LbBonus18.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus18.Image = CType(resources.GetObject("LbBonus18.Image"), System.Drawing.Image)
        Me.LbBonus18.Location = New System.Drawing.Point(180, 500)
        Me.LbBonus18.Name = "LbBonus18"
        Me.LbBonus18.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus18.TabIndex = 78
        Me.LbBonus18.Text = "0"
        Me.LbBonus18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus18.Visible = False
        '
        'LbBonus17
        '
        Me.LbBonus17.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus17.Image = CType(resources.GetObject("LbBonus17.Image"), System.Drawing.Image)
        Me.LbBonus17.Location = New System.Drawing.Point(114, 500)
        Me.LbBonus17.Name = "LbBonus17"
        Me.LbBonus17.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus17.TabIndex = 77
        Me.LbBonus17.Text = "0"
        Me.LbBonus17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus17.Visible = False
        '
        'LbBonus16
        '
        Me.LbBonus16.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus16.Image = CType(resources.GetObject("LbBonus16.Image"), System.Drawing.Image)
        Me.LbBonus16.Location = New System.Drawing.Point(47, 500)
        Me.LbBonus16.Name = "LbBonus16"
        Me.LbBonus16.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus16.TabIndex = 76
        Me.LbBonus16.Text = "0"
        Me.LbBonus16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus16.Visible = False
        '
        'LbBonus15
        '
        Me.LbBonus15.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus15.Image = CType(resources.GetObject("LbBonus15.Image"), System.Drawing.Image)
        Me.LbBonus15.Location = New System.Drawing.Point(181, 412)
        Me.LbBonus15.Name = "LbBonus15"
        Me.LbBonus15.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus15.TabIndex = 75
        Me.LbBonus15.Text = "0"
        Me.LbBonus15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus15.Visible = False
        '
        'LbBonus14
        '
        Me.LbBonus14.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus14.Image = CType(resources.GetObject("LbBonus14.Image"), System.Drawing.Image)
        Me.LbBonus14.Location = New System.Drawing.Point(115, 412)
        Me.LbBonus14.Name = "LbBonus14"
        Me.LbBonus14.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus14.TabIndex = 74
        Me.LbBonus14.Text = "0"
        Me.LbBonus14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus14.Visible = False
        '
        'LbBonus13
        '
        Me.LbBonus13.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus13.Image = CType(resources.GetObject("LbBonus13.Image"), System.Drawing.Image)
        Me.LbBonus13.Location = New System.Drawing.Point(48, 412)
        Me.LbBonus13.Name = "LbBonus13"
        Me.LbBonus13.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus13.TabIndex = 73
        Me.LbBonus13.Text = "0"
        Me.LbBonus13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus13.Visible = False
        '
        'LbBonus12
        '
        Me.LbBonus12.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus12.Image = CType(resources.GetObject("LbBonus12.Image"), System.Drawing.Image)
        Me.LbBonus12.Location = New System.Drawing.Point(181, 324)
        Me.LbBonus12.Name = "LbBonus12"
        Me.LbBonus12.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus12.TabIndex = 72
        Me.LbBonus12.Text = "0"
        Me.LbBonus12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus12.Visible = False
        '
        'LbBonus11
        '
        Me.LbBonus11.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus11.Image = CType(resources.GetObject("LbBonus11.Image"), System.Drawing.Image)
        Me.LbBonus11.Location = New System.Drawing.Point(115, 324)
        Me.LbBonus11.Name = "LbBonus11"
        Me.LbBonus11.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus11.TabIndex = 71
        Me.LbBonus11.Text = "0"
        Me.LbBonus11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus11.Visible = False
        '
        'LbBonus10
        '
        Me.LbBonus10.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus10.Image = CType(resources.GetObject("LbBonus10.Image"), System.Drawing.Image)
        Me.LbBonus10.Location = New System.Drawing.Point(47, 324)
        Me.LbBonus10.Name = "LbBonus10"
        Me.LbBonus10.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus10.TabIndex = 70
        Me.LbBonus10.Text = "0"
        Me.LbBonus10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus10.Visible = False
        '
        'LbBonus9
        '
        Me.LbBonus9.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus9.Image = CType(resources.GetObject("LbBonus9.Image"), System.Drawing.Image)
        Me.LbBonus9.Location = New System.Drawing.Point(180, 235)
        Me.LbBonus9.Name = "LbBonus9"
        Me.LbBonus9.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus9.TabIndex = 69
        Me.LbBonus9.Text = "0"
        Me.LbBonus9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus9.Visible = False
        '
        'LbBonus8
        '
        Me.LbBonus8.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus8.Image = CType(resources.GetObject("LbBonus8.Image"), System.Drawing.Image)
        Me.LbBonus8.Location = New System.Drawing.Point(114, 235)
        Me.LbBonus8.Name = "LbBonus8"
        Me.LbBonus8.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus8.TabIndex = 68
        Me.LbBonus8.Text = "0"
        Me.LbBonus8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus8.Visible = False
        '
        'LbBonus7
        '
        Me.LbBonus7.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus7.Image = CType(resources.GetObject("LbBonus7.Image"), System.Drawing.Image)
        Me.LbBonus7.Location = New System.Drawing.Point(47, 235)
        Me.LbBonus7.Name = "LbBonus7"
        Me.LbBonus7.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus7.TabIndex = 67
        Me.LbBonus7.Text = "0"
        Me.LbBonus7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus7.Visible = False
        '
        'LbBonus6
        '
        Me.LbBonus6.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus6.Image = CType(resources.GetObject("LbBonus6.Image"), System.Drawing.Image)
        Me.LbBonus6.Location = New System.Drawing.Point(180, 148)
        Me.LbBonus6.Name = "LbBonus6"
        Me.LbBonus6.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus6.TabIndex = 66
        Me.LbBonus6.Text = "0"
        Me.LbBonus6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus6.Visible = False
        '
        'LbBonus5
        '
        Me.LbBonus5.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus5.Image = CType(resources.GetObject("LbBonus5.Image"), System.Drawing.Image)
        Me.LbBonus5.Location = New System.Drawing.Point(114, 147)
        Me.LbBonus5.Name = "LbBonus5"
        Me.LbBonus5.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus5.TabIndex = 65
        Me.LbBonus5.Text = "0"
        Me.LbBonus5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus5.Visible = False
        '
        'LbBonus4
        '
        Me.LbBonus4.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus4.Image = CType(resources.GetObject("LbBonus4.Image"), System.Drawing.Image)
        Me.LbBonus4.Location = New System.Drawing.Point(47, 147)
        Me.LbBonus4.Name = "LbBonus4"
        Me.LbBonus4.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus4.TabIndex = 64
        Me.LbBonus4.Text = "0"
        Me.LbBonus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus4.Visible = False
        '
        'LbBonus3
        '
        Me.LbBonus3.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus3.Image = CType(resources.GetObject("LbBonus3.Image"), System.Drawing.Image)
        Me.LbBonus3.Location = New System.Drawing.Point(180, 59)
        Me.LbBonus3.Name = "LbBonus3"
        Me.LbBonus3.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus3.TabIndex = 63
        Me.LbBonus3.Text = "0"
        Me.LbBonus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus3.Visible = False
        '
        'LbBonus2
        '
        Me.LbBonus2.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus2.Image = CType(resources.GetObject("LbBonus2.Image"), System.Drawing.Image)
        Me.LbBonus2.Location = New System.Drawing.Point(114, 59)
        Me.LbBonus2.Name = "LbBonus2"
        Me.LbBonus2.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus2.TabIndex = 62
        Me.LbBonus2.Text = "0"
        Me.LbBonus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus2.Visible = False
        '
        'LbBonus1
        '
        Me.LbBonus1.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus1.Image = CType(resources.GetObject("LbBonus1.Image"), System.Drawing.Image)
        Me.LbBonus1.Location = New System.Drawing.Point(47, 59)
        Me.LbBonus1.Name = "LbBonus1"
        Me.LbBonus1.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus1.TabIndex = 61
        Me.LbBonus1.Text = "0"
        Me.LbBonus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus1.Visible = False
        '
        'TbResult30
        '
        Me.TbResult30.BackColor = System.Drawing.Color.White
        Me.TbResult30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult30.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult30.ForeColor = System.Drawing.Color.Blue
        Me.TbResult30.Location = New System.Drawing.Point(142, 814)
        Me.TbResult30.MaxLength = 2
        Me.TbResult30.Multiline = True
        Me.TbResult30.Name = "TbResult30"
        Me.TbResult30.ReadOnly = True
        Me.TbResult30.ShortcutsEnabled = False
        Me.TbResult30.Size = New System.Drawing.Size(60, 60)
        Me.TbResult30.TabIndex = 59
        Me.TbResult30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult25
        '
        Me.TbResult25.BackColor = System.Drawing.Color.White
        Me.TbResult25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult25.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult25.ForeColor = System.Drawing.Color.Blue
        Me.TbResult25.Location = New System.Drawing.Point(9, 725)
        Me.TbResult25.MaxLength = 2
        Me.TbResult25.Multiline = True
        Me.TbResult25.Name = "TbResult25"
        Me.TbResult25.ReadOnly = True
        Me.TbResult25.ShortcutsEnabled = False
        Me.TbResult25.Size = New System.Drawing.Size(60, 60)
        Me.TbResult25.TabIndex = 57
        Me.TbResult25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult20
        '
        Me.TbResult20.BackColor = System.Drawing.Color.White
        Me.TbResult20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult20.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult20.ForeColor = System.Drawing.Color.Red
        Me.TbResult20.Location = New System.Drawing.Point(76, 549)
        Me.TbResult20.MaxLength = 2
        Me.TbResult20.Multiline = True
        Me.TbResult20.Name = "TbResult20"
        Me.TbResult20.ReadOnly = True
        Me.TbResult20.ShortcutsEnabled = False
        Me.TbResult20.Size = New System.Drawing.Size(60, 60)
        Me.TbResult20.TabIndex = 55
        Me.TbResult20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult15
        '
        Me.TbResult15.BackColor = System.Drawing.Color.White
        Me.TbResult15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult15.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult15.ForeColor = System.Drawing.Color.Blue
        Me.TbResult15.Location = New System.Drawing.Point(142, 373)
        Me.TbResult15.MaxLength = 2
        Me.TbResult15.Multiline = True
        Me.TbResult15.Name = "TbResult15"
        Me.TbResult15.ReadOnly = True
        Me.TbResult15.ShortcutsEnabled = False
        Me.TbResult15.Size = New System.Drawing.Size(60, 60)
        Me.TbResult15.TabIndex = 53
        Me.TbResult15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult10
        '
        Me.TbResult10.BackColor = System.Drawing.Color.White
        Me.TbResult10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult10.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult10.ForeColor = System.Drawing.Color.Red
        Me.TbResult10.Location = New System.Drawing.Point(9, 285)
        Me.TbResult10.MaxLength = 2
        Me.TbResult10.Multiline = True
        Me.TbResult10.Name = "TbResult10"
        Me.TbResult10.ReadOnly = True
        Me.TbResult10.ShortcutsEnabled = False
        Me.TbResult10.Size = New System.Drawing.Size(60, 60)
        Me.TbResult10.TabIndex = 51
        Me.TbResult10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult5
        '
        Me.TbResult5.BackColor = System.Drawing.Color.White
        Me.TbResult5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult5.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult5.ForeColor = System.Drawing.Color.Blue
        Me.TbResult5.Location = New System.Drawing.Point(76, 109)
        Me.TbResult5.MaxLength = 2
        Me.TbResult5.Multiline = True
        Me.TbResult5.Name = "TbResult5"
        Me.TbResult5.ReadOnly = True
        Me.TbResult5.ShortcutsEnabled = False
        Me.TbResult5.Size = New System.Drawing.Size(60, 60)
        Me.TbResult5.TabIndex = 49
        Me.TbResult5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult29
        '
        Me.TbResult29.BackColor = System.Drawing.Color.White
        Me.TbResult29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult29.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult29.ForeColor = System.Drawing.Color.Blue
        Me.TbResult29.Location = New System.Drawing.Point(76, 814)
        Me.TbResult29.MaxLength = 2
        Me.TbResult29.Multiline = True
        Me.TbResult29.Name = "TbResult29"
        Me.TbResult29.ReadOnly = True
        Me.TbResult29.ShortcutsEnabled = False
        Me.TbResult29.Size = New System.Drawing.Size(60, 60)
        Me.TbResult29.TabIndex = 47
        Me.TbResult29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult24
        '
        Me.TbResult24.BackColor = System.Drawing.Color.White
        Me.TbResult24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult24.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult24.ForeColor = System.Drawing.Color.Red
        Me.TbResult24.Location = New System.Drawing.Point(142, 636)
        Me.TbResult24.MaxLength = 2
        Me.TbResult24.Multiline = True
        Me.TbResult24.Name = "TbResult24"
        Me.TbResult24.ReadOnly = True
        Me.TbResult24.ShortcutsEnabled = False
        Me.TbResult24.Size = New System.Drawing.Size(60, 60)
        Me.TbResult24.TabIndex = 45
        Me.TbResult24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult19
        '
        Me.TbResult19.BackColor = System.Drawing.Color.White
        Me.TbResult19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult19.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult19.ForeColor = System.Drawing.Color.Blue
        Me.TbResult19.Location = New System.Drawing.Point(9, 549)
        Me.TbResult19.MaxLength = 2
        Me.TbResult19.Multiline = True
        Me.TbResult19.Name = "TbResult19"
        Me.TbResult19.ReadOnly = True
        Me.TbResult19.ShortcutsEnabled = False
        Me.TbResult19.Size = New System.Drawing.Size(60, 60)
        Me.TbResult19.TabIndex = 43
        Me.TbResult19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult14
        '
        Me.TbResult14.BackColor = System.Drawing.Color.White
        Me.TbResult14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult14.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult14.ForeColor = System.Drawing.Color.Red
        Me.TbResult14.Location = New System.Drawing.Point(76, 373)
        Me.TbResult14.MaxLength = 2
        Me.TbResult14.Multiline = True
        Me.TbResult14.Name = "TbResult14"
        Me.TbResult14.ReadOnly = True
        Me.TbResult14.ShortcutsEnabled = False
        Me.TbResult14.Size = New System.Drawing.Size(60, 60)
        Me.TbResult14.TabIndex = 41
        Me.TbResult14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult9
        '
        Me.TbResult9.BackColor = System.Drawing.Color.White
        Me.TbResult9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult9.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult9.ForeColor = System.Drawing.Color.Blue
        Me.TbResult9.Location = New System.Drawing.Point(142, 196)
        Me.TbResult9.MaxLength = 2
        Me.TbResult9.Multiline = True
        Me.TbResult9.Name = "TbResult9"
        Me.TbResult9.ReadOnly = True
        Me.TbResult9.ShortcutsEnabled = False
        Me.TbResult9.Size = New System.Drawing.Size(60, 60)
        Me.TbResult9.TabIndex = 39
        Me.TbResult9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult4
        '
        Me.TbResult4.BackColor = System.Drawing.Color.White
        Me.TbResult4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult4.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult4.ForeColor = System.Drawing.Color.Red
        Me.TbResult4.Location = New System.Drawing.Point(9, 109)
        Me.TbResult4.MaxLength = 2
        Me.TbResult4.Multiline = True
        Me.TbResult4.Name = "TbResult4"
        Me.TbResult4.ReadOnly = True
        Me.TbResult4.ShortcutsEnabled = False
        Me.TbResult4.Size = New System.Drawing.Size(60, 60)
        Me.TbResult4.TabIndex = 37
        Me.TbResult4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult28
        '
        Me.TbResult28.BackColor = System.Drawing.Color.White
        Me.TbResult28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult28.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult28.ForeColor = System.Drawing.Color.Red
        Me.TbResult28.Location = New System.Drawing.Point(9, 814)
        Me.TbResult28.MaxLength = 2
        Me.TbResult28.Multiline = True
        Me.TbResult28.Name = "TbResult28"
        Me.TbResult28.ReadOnly = True
        Me.TbResult28.ShortcutsEnabled = False
        Me.TbResult28.Size = New System.Drawing.Size(60, 60)
        Me.TbResult28.TabIndex = 35
        Me.TbResult28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult23
        '
        Me.TbResult23.BackColor = System.Drawing.Color.White
        Me.TbResult23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult23.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult23.ForeColor = System.Drawing.Color.Blue
        Me.TbResult23.Location = New System.Drawing.Point(76, 636)
        Me.TbResult23.MaxLength = 2
        Me.TbResult23.Multiline = True
        Me.TbResult23.Name = "TbResult23"
        Me.TbResult23.ReadOnly = True
        Me.TbResult23.ShortcutsEnabled = False
        Me.TbResult23.Size = New System.Drawing.Size(60, 60)
        Me.TbResult23.TabIndex = 33
        Me.TbResult23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult18
        '
        Me.TbResult18.BackColor = System.Drawing.Color.White
        Me.TbResult18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult18.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult18.ForeColor = System.Drawing.Color.Red
        Me.TbResult18.Location = New System.Drawing.Point(142, 461)
        Me.TbResult18.MaxLength = 2
        Me.TbResult18.Multiline = True
        Me.TbResult18.Name = "TbResult18"
        Me.TbResult18.ReadOnly = True
        Me.TbResult18.ShortcutsEnabled = False
        Me.TbResult18.Size = New System.Drawing.Size(60, 60)
        Me.TbResult18.TabIndex = 31
        Me.TbResult18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult13
        '
        Me.TbResult13.BackColor = System.Drawing.Color.White
        Me.TbResult13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult13.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult13.ForeColor = System.Drawing.Color.Blue
        Me.TbResult13.Location = New System.Drawing.Point(9, 373)
        Me.TbResult13.MaxLength = 2
        Me.TbResult13.Multiline = True
        Me.TbResult13.Name = "TbResult13"
        Me.TbResult13.ReadOnly = True
        Me.TbResult13.ShortcutsEnabled = False
        Me.TbResult13.Size = New System.Drawing.Size(60, 60)
        Me.TbResult13.TabIndex = 29
        Me.TbResult13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult8
        '
        Me.TbResult8.BackColor = System.Drawing.Color.White
        Me.TbResult8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult8.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult8.ForeColor = System.Drawing.Color.Red
        Me.TbResult8.Location = New System.Drawing.Point(76, 196)
        Me.TbResult8.MaxLength = 2
        Me.TbResult8.Multiline = True
        Me.TbResult8.Name = "TbResult8"
        Me.TbResult8.ReadOnly = True
        Me.TbResult8.ShortcutsEnabled = False
        Me.TbResult8.Size = New System.Drawing.Size(60, 60)
        Me.TbResult8.TabIndex = 27
        Me.TbResult8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult3
        '
        Me.TbResult3.BackColor = System.Drawing.Color.White
        Me.TbResult3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult3.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult3.ForeColor = System.Drawing.Color.Blue
        Me.TbResult3.Location = New System.Drawing.Point(142, 21)
        Me.TbResult3.MaxLength = 2
        Me.TbResult3.Multiline = True
        Me.TbResult3.Name = "TbResult3"
        Me.TbResult3.ReadOnly = True
        Me.TbResult3.ShortcutsEnabled = False
        Me.TbResult3.Size = New System.Drawing.Size(60, 60)
        Me.TbResult3.TabIndex = 25
        Me.TbResult3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult27
        '
        Me.TbResult27.BackColor = System.Drawing.Color.White
        Me.TbResult27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult27.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult27.ForeColor = System.Drawing.Color.Blue
        Me.TbResult27.Location = New System.Drawing.Point(142, 725)
        Me.TbResult27.MaxLength = 2
        Me.TbResult27.Multiline = True
        Me.TbResult27.Name = "TbResult27"
        Me.TbResult27.ReadOnly = True
        Me.TbResult27.ShortcutsEnabled = False
        Me.TbResult27.Size = New System.Drawing.Size(60, 60)
        Me.TbResult27.TabIndex = 23
        Me.TbResult27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult22
        '
        Me.TbResult22.BackColor = System.Drawing.Color.White
        Me.TbResult22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult22.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult22.ForeColor = System.Drawing.Color.Red
        Me.TbResult22.Location = New System.Drawing.Point(9, 636)
        Me.TbResult22.MaxLength = 2
        Me.TbResult22.Multiline = True
        Me.TbResult22.Name = "TbResult22"
        Me.TbResult22.ReadOnly = True
        Me.TbResult22.ShortcutsEnabled = False
        Me.TbResult22.Size = New System.Drawing.Size(60, 60)
        Me.TbResult22.TabIndex = 21
        Me.TbResult22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult17
        '
        Me.TbResult17.BackColor = System.Drawing.Color.White
        Me.TbResult17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult17.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult17.ForeColor = System.Drawing.Color.Blue
        Me.TbResult17.Location = New System.Drawing.Point(76, 461)
        Me.TbResult17.MaxLength = 2
        Me.TbResult17.Multiline = True
        Me.TbResult17.Name = "TbResult17"
        Me.TbResult17.ReadOnly = True
        Me.TbResult17.ShortcutsEnabled = False
        Me.TbResult17.Size = New System.Drawing.Size(60, 60)
        Me.TbResult17.TabIndex = 19
        Me.TbResult17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult12
        '
        Me.TbResult12.BackColor = System.Drawing.Color.White
        Me.TbResult12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult12.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult12.ForeColor = System.Drawing.Color.Red
        Me.TbResult12.Location = New System.Drawing.Point(142, 285)
        Me.TbResult12.MaxLength = 2
        Me.TbResult12.Multiline = True
        Me.TbResult12.Name = "TbResult12"
        Me.TbResult12.ReadOnly = True
        Me.TbResult12.ShortcutsEnabled = False
        Me.TbResult12.Size = New System.Drawing.Size(60, 60)
        Me.TbResult12.TabIndex = 17
        Me.TbResult12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult7
        '
        Me.TbResult7.BackColor = System.Drawing.Color.White
        Me.TbResult7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult7.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult7.ForeColor = System.Drawing.Color.Blue
        Me.TbResult7.Location = New System.Drawing.Point(9, 196)
        Me.TbResult7.MaxLength = 2
        Me.TbResult7.Multiline = True
        Me.TbResult7.Name = "TbResult7"
        Me.TbResult7.ReadOnly = True
        Me.TbResult7.ShortcutsEnabled = False
        Me.TbResult7.Size = New System.Drawing.Size(60, 60)
        Me.TbResult7.TabIndex = 15
        Me.TbResult7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult2
        '
        Me.TbResult2.BackColor = System.Drawing.Color.White
        Me.TbResult2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult2.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult2.ForeColor = System.Drawing.Color.Red
        Me.TbResult2.Location = New System.Drawing.Point(76, 21)
        Me.TbResult2.MaxLength = 2
        Me.TbResult2.Multiline = True
        Me.TbResult2.Name = "TbResult2"
        Me.TbResult2.ReadOnly = True
        Me.TbResult2.ShortcutsEnabled = False
        Me.TbResult2.Size = New System.Drawing.Size(60, 60)
        Me.TbResult2.TabIndex = 13
        Me.TbResult2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult26
        '
        Me.TbResult26.BackColor = System.Drawing.Color.White
        Me.TbResult26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult26.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult26.ForeColor = System.Drawing.Color.Red
        Me.TbResult26.Location = New System.Drawing.Point(76, 725)
        Me.TbResult26.MaxLength = 2
        Me.TbResult26.Multiline = True
        Me.TbResult26.Name = "TbResult26"
        Me.TbResult26.ReadOnly = True
        Me.TbResult26.ShortcutsEnabled = False
        Me.TbResult26.Size = New System.Drawing.Size(60, 60)
        Me.TbResult26.TabIndex = 11
        Me.TbResult26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult21
        '
        Me.TbResult21.BackColor = System.Drawing.Color.White
        Me.TbResult21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult21.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult21.ForeColor = System.Drawing.Color.Blue
        Me.TbResult21.Location = New System.Drawing.Point(142, 549)
        Me.TbResult21.MaxLength = 2
        Me.TbResult21.Multiline = True
        Me.TbResult21.Name = "TbResult21"
        Me.TbResult21.ReadOnly = True
        Me.TbResult21.ShortcutsEnabled = False
        Me.TbResult21.Size = New System.Drawing.Size(60, 60)
        Me.TbResult21.TabIndex = 9
        Me.TbResult21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult16
        '
        Me.TbResult16.BackColor = System.Drawing.Color.White
        Me.TbResult16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult16.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult16.ForeColor = System.Drawing.Color.Red
        Me.TbResult16.Location = New System.Drawing.Point(9, 461)
        Me.TbResult16.MaxLength = 2
        Me.TbResult16.Multiline = True
        Me.TbResult16.Name = "TbResult16"
        Me.TbResult16.ReadOnly = True
        Me.TbResult16.ShortcutsEnabled = False
        Me.TbResult16.Size = New System.Drawing.Size(60, 60)
        Me.TbResult16.TabIndex = 7
        Me.TbResult16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult11
        '
        Me.TbResult11.BackColor = System.Drawing.Color.White
        Me.TbResult11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult11.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult11.ForeColor = System.Drawing.Color.Blue
        Me.TbResult11.Location = New System.Drawing.Point(76, 285)
        Me.TbResult11.MaxLength = 2
        Me.TbResult11.Multiline = True
        Me.TbResult11.Name = "TbResult11"
        Me.TbResult11.ReadOnly = True
        Me.TbResult11.ShortcutsEnabled = False
        Me.TbResult11.Size = New System.Drawing.Size(60, 60)
        Me.TbResult11.TabIndex = 5
        Me.TbResult11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult6
        '
        Me.TbResult6.BackColor = System.Drawing.Color.White
        Me.TbResult6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult6.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult6.ForeColor = System.Drawing.Color.Red
        Me.TbResult6.Location = New System.Drawing.Point(142, 109)
        Me.TbResult6.MaxLength = 2
        Me.TbResult6.Multiline = True
        Me.TbResult6.Name = "TbResult6"
        Me.TbResult6.ReadOnly = True
        Me.TbResult6.ShortcutsEnabled = False
        Me.TbResult6.Size = New System.Drawing.Size(60, 60)
        Me.TbResult6.TabIndex = 3
        Me.TbResult6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult1
        '
        Me.TbResult1.BackColor = System.Drawing.Color.White
        Me.TbResult1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult1.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult1.ForeColor = System.Drawing.Color.Blue
        Me.TbResult1.Location = New System.Drawing.Point(9, 21)
        Me.TbResult1.MaxLength = 2
        Me.TbResult1.Multiline = True
        Me.TbResult1.Name = "TbResult1"
        Me.TbResult1.ReadOnly = True
        Me.TbResult1.ShortcutsEnabled = False
        Me.TbResult1.Size = New System.Drawing.Size(60, 60)
        Me.TbResult1.TabIndex = 1
        Me.TbResult1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbResultTime176
        '
        Me.LbResultTime176.BackColor = System.Drawing.Color.FromArgb(16, 168, 240)
        Me.LbResultTime176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime176.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime176.ForeColor = System.Drawing.Color.FromArgb(248, 228, 8)
        Me.LbResultTime176.Location = New System.Drawing.Point(76, 5262)
        Me.LbResultTime176.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime176.Name = "LbResultTime176"
        Me.LbResultTime176.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime176.TabIndex = 524
        Me.LbResultTime176.Text = "0:00"
        Me.LbResultTime176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime151
        '
        Me.LbResultTime151.BackColor = System.Drawing.Color.FromArgb(214, 22, 1)
        Me.LbResultTime151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime151.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime151.ForeColor = System.Drawing.Color.FromArgb(255, 211, 26)
        Me.LbResultTime151.Location = New System.Drawing.Point(9, 4543)
        Me.LbResultTime151.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime151.Name = "LbResultTime151"
        Me.LbResultTime151.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime151.TabIndex = 451
        Me.LbResultTime151.Text = "0:00"
        Me.LbResultTime151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime155
        '
        Me.LbResultTime155.BackColor = System.Drawing.Color.FromArgb(214, 22, 1)
        Me.LbResultTime155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime155.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime155.ForeColor = System.Drawing.Color.FromArgb(255, 211, 26)
        Me.LbResultTime155.Location = New System.Drawing.Point(76, 4632)
        Me.LbResultTime155.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime155.Name = "LbResultTime155"
        Me.LbResultTime155.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime155.TabIndex = 457
        Me.LbResultTime155.Text = "0:00"
        Me.LbResultTime155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime179
        '
        Me.LbResultTime179.BackColor = System.Drawing.Color.FromArgb(214, 22, 1)
        Me.LbResultTime179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime179.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime179.ForeColor = System.Drawing.Color.FromArgb(255, 211, 26)
        Me.LbResultTime179.Location = New System.Drawing.Point(76, 5353)
        Me.LbResultTime179.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime179.Name = "LbResultTime179"
        Me.LbResultTime179.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime179.TabIndex = 530
        Me.LbResultTime179.Text = "0:00"
        Me.LbResultTime179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime154
        '
        Me.LbResultTime154.BackColor = System.Drawing.Color.FromArgb(16, 168, 240)
        Me.LbResultTime154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime154.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime154.ForeColor = System.Drawing.Color.FromArgb(248, 228, 8)
        Me.LbResultTime154.Location = New System.Drawing.Point(9, 4632)
        Me.LbResultTime154.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime154.Name = "LbResultTime154"
        Me.LbResultTime154.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime154.TabIndex = 455
        Me.LbResultTime154.Text = "0:00"
        Me.LbResultTime154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime178
        '
        Me.LbResultTime178.BackColor = System.Drawing.Color.FromArgb(16, 168, 240)
        Me.LbResultTime178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime178.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime178.ForeColor = System.Drawing.Color.FromArgb(248, 228, 8)
        Me.LbResultTime178.Location = New System.Drawing.Point(9, 5353)
        Me.LbResultTime178.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime178.Name = "LbResultTime178"
        Me.LbResultTime178.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime178.TabIndex = 528
        Me.LbResultTime178.Text = "0:00"
        Me.LbResultTime178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime153
        '
        Me.LbResultTime153.BackColor = System.Drawing.Color.FromArgb(214, 22, 1)
        Me.LbResultTime153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime153.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime153.ForeColor = System.Drawing.Color.FromArgb(255, 211, 26)
        Me.LbResultTime153.Location = New System.Drawing.Point(142, 4544)
        Me.LbResultTime153.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime153.Name = "LbResultTime153"
        Me.LbResultTime153.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime153.TabIndex = 453
        Me.LbResultTime153.Text = "0:00"
        Me.LbResultTime153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime177
        '
        Me.LbResultTime177.BackColor = System.Drawing.Color.FromArgb(214, 22, 1)
        Me.LbResultTime177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime177.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime177.ForeColor = System.Drawing.Color.FromArgb(255, 211, 26)
        Me.LbResultTime177.Location = New System.Drawing.Point(142, 5262)
        Me.LbResultTime177.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime177.Name = "LbResultTime177"
        Me.LbResultTime177.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime177.TabIndex = 523
        Me.LbResultTime177.Text = "0:00"
        Me.LbResultTime177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime152
        '
        Me.LbResultTime152.BackColor = System.Drawing.Color.FromArgb(16, 168, 240)
        Me.LbResultTime152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime152.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime152.ForeColor = System.Drawing.Color.FromArgb(248, 228, 8)
        Me.LbResultTime152.Location = New System.Drawing.Point(76, 4544)
        Me.LbResultTime152.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime152.Name = "LbResultTime152"
        Me.LbResultTime152.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime152.TabIndex = 451
        Me.LbResultTime152.Text = "0:00"
        Me.LbResultTime152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime175
        '
        Me.LbResultTime175.BackColor = System.Drawing.Color.FromArgb(214, 22, 1)
        Me.LbResultTime175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime175.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime175.ForeColor = System.Drawing.Color.FromArgb(255, 211, 26)
        Me.LbResultTime175.Location = New System.Drawing.Point(9, 5262)
        Me.LbResultTime175.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime175.Name = "LbResultTime175"
        Me.LbResultTime175.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime175.TabIndex = 501
        Me.LbResultTime175.Text = "0:00"
        Me.LbResultTime175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime170
        '
        Me.LbResultTime170.BackColor = System.Drawing.Color.FromArgb(16, 168, 240)
        Me.LbResultTime170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime170.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime170.ForeColor = System.Drawing.Color.FromArgb(248, 228, 8)
        Me.LbResultTime170.Location = New System.Drawing.Point(76, 5083)
        Me.LbResultTime170.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime170.Name = "LbResultTime170"
        Me.LbResultTime170.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime170.TabIndex = 499
        Me.LbResultTime170.Text = "0:00"
        Me.LbResultTime170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime165
        '
        Me.LbResultTime165.BackColor = System.Drawing.Color.FromArgb(214, 22, 1)
        Me.LbResultTime165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime165.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime165.ForeColor = System.Drawing.Color.FromArgb(255, 211, 26)
        Me.LbResultTime165.Location = New System.Drawing.Point(142, 4903)
        Me.LbResultTime165.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime165.Name = "LbResultTime165"
        Me.LbResultTime165.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime165.TabIndex = 497
        Me.LbResultTime165.Text = "0:00"
        Me.LbResultTime165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime160
        '
        Me.LbResultTime160.BackColor = System.Drawing.Color.FromArgb(16, 168, 240)
        Me.LbResultTime160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime160.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime160.ForeColor = System.Drawing.Color.FromArgb(248, 228, 8)
        Me.LbResultTime160.Location = New System.Drawing.Point(9, 4812)
        Me.LbResultTime160.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime160.Name = "LbResultTime160"
        Me.LbResultTime160.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime160.TabIndex = 495
        Me.LbResultTime160.Text = "0:00"
        Me.LbResultTime160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime174
        '
        Me.LbResultTime174.BackColor = System.Drawing.Color.FromArgb(16, 168, 240)
        Me.LbResultTime174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime174.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime174.ForeColor = System.Drawing.Color.FromArgb(248, 228, 8)
        Me.LbResultTime174.Location = New System.Drawing.Point(142, 5172)
        Me.LbResultTime174.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime174.Name = "LbResultTime174"
        Me.LbResultTime174.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime174.TabIndex = 493
        Me.LbResultTime174.Text = "0:00"
        Me.LbResultTime174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime169
        '
        Me.LbResultTime169.BackColor = System.Drawing.Color.FromArgb(214, 22, 1)
        Me.LbResultTime169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime169.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime169.ForeColor = System.Drawing.Color.FromArgb(255, 211, 26)
        Me.LbResultTime169.Location = New System.Drawing.Point(9, 5083)
        Me.LbResultTime169.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime169.Name = "LbResultTime169"
        Me.LbResultTime169.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime169.TabIndex = 491
        Me.LbResultTime169.Text = "0:00"
        Me.LbResultTime169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime150
        '
        Me.LbResultTime150.BackColor = System.Drawing.Color.FromArgb(16, 168, 240)
        Me.LbResultTime150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime150.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime150.ForeColor = System.Drawing.Color.FromArgb(248, 228, 8)
        Me.LbResultTime150.Location = New System.Drawing.Point(142, 4454)
        Me.LbResultTime150.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime150.Name = "LbResultTime150"
        Me.LbResultTime150.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime150.TabIndex = 419
        Me.LbResultTime150.Text = "0:00"
        Me.LbResultTime150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime164
        '
        Me.LbResultTime164.BackColor = System.Drawing.Color.FromArgb(16, 168, 240)
        Me.LbResultTime164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime164.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime164.ForeColor = System.Drawing.Color.FromArgb(248, 228, 8)
        Me.LbResultTime164.Location = New System.Drawing.Point(76, 4903)
        Me.LbResultTime164.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime164.Name = "LbResultTime164"
        Me.LbResultTime164.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime164.TabIndex = 489
        Me.LbResultTime164.Text = "0:00"
        Me.LbResultTime164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime145
        '
        Me.LbResultTime145.BackColor = System.Drawing.Color.FromArgb(214, 22, 1)
        Me.LbResultTime145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime145.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime145.ForeColor = System.Drawing.Color.FromArgb(255, 211, 26)
        Me.LbResultTime145.Location = New System.Drawing.Point(9, 4365)
        Me.LbResultTime145.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime145.Name = "LbResultTime145"
        Me.LbResultTime145.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime145.TabIndex = 417
        Me.LbResultTime145.Text = "0:00"
        Me.LbResultTime145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime159
        '
        Me.LbResultTime159.BackColor = System.Drawing.Color.FromArgb(214, 22, 1)
        Me.LbResultTime159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime159.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime159.ForeColor = System.Drawing.Color.FromArgb(255, 211, 26)
        Me.LbResultTime159.Location = New System.Drawing.Point(142, 4722)
        Me.LbResultTime159.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime159.Name = "LbResultTime159"
        Me.LbResultTime159.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime159.TabIndex = 487
        Me.LbResultTime159.Text = "0:00"
        Me.LbResultTime159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime140
        '
        Me.LbResultTime140.BackColor = System.Drawing.Color.FromArgb(16, 168, 240)
        Me.LbResultTime140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime140.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime140.ForeColor = System.Drawing.Color.FromArgb(248, 228, 8)
        Me.LbResultTime140.Location = New System.Drawing.Point(76, 4189)
        Me.LbResultTime140.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime140.Name = "LbResultTime140"
        Me.LbResultTime140.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime140.TabIndex = 415
        Me.LbResultTime140.Text = "0:00"
        Me.LbResultTime140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime173
        '
        Me.LbResultTime173.BackColor = System.Drawing.Color.FromArgb(214, 22, 1)
        Me.LbResultTime173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime173.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime173.ForeColor = System.Drawing.Color.FromArgb(255, 211, 26)
        Me.LbResultTime173.Location = New System.Drawing.Point(76, 5172)
        Me.LbResultTime173.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime173.Name = "LbResultTime173"
        Me.LbResultTime173.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime173.TabIndex = 485
        Me.LbResultTime173.Text = "0:00"
        Me.LbResultTime173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime135
        '
        Me.LbResultTime135.BackColor = System.Drawing.Color.FromArgb(214, 22, 1)
        Me.LbResultTime135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime135.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime135.ForeColor = System.Drawing.Color.FromArgb(255, 211, 26)
        Me.LbResultTime135.Location = New System.Drawing.Point(142, 4009)
        Me.LbResultTime135.Margin = New System.Windows.Forms.Padding(0)
    End Sub

End Class
