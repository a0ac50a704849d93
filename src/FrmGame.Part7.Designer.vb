Partial Class FrmGame
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame))
        '
        'LbBonus65
        '
        Me.LbBonus65.Visible = False
        '
        'LbBonus64
        '
        Me.LbBonus64.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus64.Image = CType(resources.GetObject("LbBonus64.Image"), System.Drawing.Image)
        Me.LbBonus64.Location = New System.Drawing.Point(47, 1921)
        Me.LbBonus64.Name = "LbBonus64"
        Me.LbBonus64.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus64.TabIndex = 244
        Me.LbBonus64.Text = "0"
        Me.LbBonus64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus64.Visible = False
        '
        'LbBonus63
        '
        Me.LbBonus63.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus63.Image = CType(resources.GetObject("LbBonus63.Image"), System.Drawing.Image)
        Me.LbBonus63.Location = New System.Drawing.Point(180, 1832)
        Me.LbBonus63.Name = "LbBonus63"
        Me.LbBonus63.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus63.TabIndex = 243
        Me.LbBonus63.Text = "0"
        Me.LbBonus63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus63.Visible = False
        '
        'LbBonus62
        '
        Me.LbBonus62.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus62.Image = CType(resources.GetObject("LbBonus62.Image"), System.Drawing.Image)
        Me.LbBonus62.Location = New System.Drawing.Point(114, 1833)
        Me.LbBonus62.Name = "LbBonus62"
        Me.LbBonus62.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus62.TabIndex = 242
        Me.LbBonus62.Text = "0"
        Me.LbBonus62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus62.Visible = False
        '
        'LbBonus61
        '
        Me.LbBonus61.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus61.Image = CType(resources.GetObject("LbBonus61.Image"), System.Drawing.Image)
        Me.LbBonus61.Location = New System.Drawing.Point(47, 1833)
        Me.LbBonus61.Name = "LbBonus61"
        Me.LbBonus61.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus61.TabIndex = 241
        Me.LbBonus61.Text = "0"
        Me.LbBonus61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus61.Visible = False
        '
        'TbResult90
        '
        Me.TbResult90.BackColor = System.Drawing.Color.White
        Me.TbResult90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult90.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult90.ForeColor = System.Drawing.Color.Blue
        Me.TbResult90.Location = New System.Drawing.Point(142, 2600)
        Me.TbResult90.MaxLength = 2
        Me.TbResult90.Multiline = True
        Me.TbResult90.Name = "TbResult90"
        Me.TbResult90.ReadOnly = True
        Me.TbResult90.ShortcutsEnabled = False
        Me.TbResult90.Size = New System.Drawing.Size(60, 60)
        Me.TbResult90.TabIndex = 240
        Me.TbResult90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult85
        '
        Me.TbResult85.BackColor = System.Drawing.Color.White
        Me.TbResult85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult85.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult85.ForeColor = System.Drawing.Color.Blue
        Me.TbResult85.Location = New System.Drawing.Point(9, 2510)
        Me.TbResult85.MaxLength = 2
        Me.TbResult85.Multiline = True
        Me.TbResult85.Name = "TbResult85"
        Me.TbResult85.ReadOnly = True
        Me.TbResult85.ShortcutsEnabled = False
        Me.TbResult85.Size = New System.Drawing.Size(60, 60)
        Me.TbResult85.TabIndex = 238
        Me.TbResult85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult80
        '
        Me.TbResult80.BackColor = System.Drawing.Color.White
        Me.TbResult80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult80.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult80.ForeColor = System.Drawing.Color.Red
        Me.TbResult80.Location = New System.Drawing.Point(76, 2328)
        Me.TbResult80.MaxLength = 2
        Me.TbResult80.Multiline = True
        Me.TbResult80.Name = "TbResult80"
        Me.TbResult80.ReadOnly = True
        Me.TbResult80.ShortcutsEnabled = False
        Me.TbResult80.Size = New System.Drawing.Size(60, 60)
        Me.TbResult80.TabIndex = 236
        Me.TbResult80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult70
        '
        Me.TbResult70.BackColor = System.Drawing.Color.White
        Me.TbResult70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult70.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult70.ForeColor = System.Drawing.Color.Red
        Me.TbResult70.Location = New System.Drawing.Point(9, 2061)
        Me.TbResult70.MaxLength = 2
        Me.TbResult70.Multiline = True
        Me.TbResult70.Name = "TbResult70"
        Me.TbResult70.ReadOnly = True
        Me.TbResult70.ShortcutsEnabled = False
        Me.TbResult70.Size = New System.Drawing.Size(60, 60)
        Me.TbResult70.TabIndex = 232
        Me.TbResult70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult65
        '
        Me.TbResult65.BackColor = System.Drawing.Color.White
        Me.TbResult65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult65.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult65.ForeColor = System.Drawing.Color.Blue
        Me.TbResult65.Location = New System.Drawing.Point(76, 1883)
        Me.TbResult65.MaxLength = 2
        Me.TbResult65.Multiline = True
        Me.TbResult65.Name = "TbResult65"
        Me.TbResult65.ReadOnly = True
        Me.TbResult65.ShortcutsEnabled = False
        Me.TbResult65.Size = New System.Drawing.Size(60, 60)
        Me.TbResult65.TabIndex = 230
        Me.TbResult65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult89
        '
        Me.TbResult89.BackColor = System.Drawing.Color.White
        Me.TbResult89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult89.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult89.ForeColor = System.Drawing.Color.Blue
        Me.TbResult89.Location = New System.Drawing.Point(76, 2600)
        Me.TbResult89.MaxLength = 2
        Me.TbResult89.Multiline = True
        Me.TbResult89.Name = "TbResult89"
        Me.TbResult89.ReadOnly = True
        Me.TbResult89.ShortcutsEnabled = False
        Me.TbResult89.Size = New System.Drawing.Size(60, 60)
        Me.TbResult89.TabIndex = 228
        Me.TbResult89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult84
        '
        Me.TbResult84.BackColor = System.Drawing.Color.White
        Me.TbResult84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult84.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult84.ForeColor = System.Drawing.Color.Red
        Me.TbResult84.Location = New System.Drawing.Point(142, 2418)
        Me.TbResult84.MaxLength = 2
        Me.TbResult84.Multiline = True
        Me.TbResult84.Name = "TbResult84"
        Me.TbResult84.ReadOnly = True
        Me.TbResult84.ShortcutsEnabled = False
        Me.TbResult84.Size = New System.Drawing.Size(60, 60)
        Me.TbResult84.TabIndex = 226
        Me.TbResult84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult79
        '
        Me.TbResult79.BackColor = System.Drawing.Color.White
        Me.TbResult79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult79.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult79.ForeColor = System.Drawing.Color.Blue
        Me.TbResult79.Location = New System.Drawing.Point(9, 2328)
        Me.TbResult79.MaxLength = 2
        Me.TbResult79.Multiline = True
        Me.TbResult79.Name = "TbResult79"
        Me.TbResult79.ReadOnly = True
        Me.TbResult79.ShortcutsEnabled = False
        Me.TbResult79.Size = New System.Drawing.Size(60, 60)
        Me.TbResult79.TabIndex = 224
        Me.TbResult79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult74
        '
        Me.TbResult74.BackColor = System.Drawing.Color.White
        Me.TbResult74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult74.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult74.ForeColor = System.Drawing.Color.Red
        Me.TbResult74.Location = New System.Drawing.Point(76, 2149)
        Me.TbResult74.MaxLength = 2
        Me.TbResult74.Multiline = True
        Me.TbResult74.Name = "TbResult74"
        Me.TbResult74.ReadOnly = True
        Me.TbResult74.ShortcutsEnabled = False
        Me.TbResult74.Size = New System.Drawing.Size(60, 60)
        Me.TbResult74.TabIndex = 222
        Me.TbResult74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult69
        '
        Me.TbResult69.BackColor = System.Drawing.Color.White
        Me.TbResult69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult69.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult69.ForeColor = System.Drawing.Color.Blue
        Me.TbResult69.Location = New System.Drawing.Point(142, 1972)
        Me.TbResult69.MaxLength = 2
        Me.TbResult69.Multiline = True
        Me.TbResult69.Name = "TbResult69"
        Me.TbResult69.ReadOnly = True
        Me.TbResult69.ShortcutsEnabled = False
        Me.TbResult69.Size = New System.Drawing.Size(60, 60)
        Me.TbResult69.TabIndex = 220
        Me.TbResult69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult64
        '
        Me.TbResult64.BackColor = System.Drawing.Color.White
        Me.TbResult64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult64.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult64.ForeColor = System.Drawing.Color.Red
        Me.TbResult64.Location = New System.Drawing.Point(9, 1883)
        Me.TbResult64.MaxLength = 2
        Me.TbResult64.Multiline = True
        Me.TbResult64.Name = "TbResult64"
        Me.TbResult64.ReadOnly = True
        Me.TbResult64.ShortcutsEnabled = False
        Me.TbResult64.Size = New System.Drawing.Size(60, 60)
        Me.TbResult64.TabIndex = 218
        Me.TbResult64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult88
        '
        Me.TbResult88.BackColor = System.Drawing.Color.White
        Me.TbResult88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult88.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult88.ForeColor = System.Drawing.Color.Red
        Me.TbResult88.Location = New System.Drawing.Point(9, 2600)
        Me.TbResult88.MaxLength = 2
        Me.TbResult88.Multiline = True
        Me.TbResult88.Name = "TbResult88"
        Me.TbResult88.ReadOnly = True
        Me.TbResult88.ShortcutsEnabled = False
        Me.TbResult88.Size = New System.Drawing.Size(60, 60)
        Me.TbResult88.TabIndex = 216
        Me.TbResult88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult83
        '
        Me.TbResult83.BackColor = System.Drawing.Color.White
        Me.TbResult83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult83.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult83.ForeColor = System.Drawing.Color.Blue
        Me.TbResult83.Location = New System.Drawing.Point(76, 2418)
        Me.TbResult83.MaxLength = 2
        Me.TbResult83.Multiline = True
        Me.TbResult83.Name = "TbResult83"
        Me.TbResult83.ReadOnly = True
        Me.TbResult83.ShortcutsEnabled = False
        Me.TbResult83.Size = New System.Drawing.Size(60, 60)
        Me.TbResult83.TabIndex = 214
        Me.TbResult83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult78
        '
        Me.TbResult78.BackColor = System.Drawing.Color.White
        Me.TbResult78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult78.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult78.ForeColor = System.Drawing.Color.Red
        Me.TbResult78.Location = New System.Drawing.Point(142, 2239)
        Me.TbResult78.MaxLength = 2
        Me.TbResult78.Multiline = True
        Me.TbResult78.Name = "TbResult78"
        Me.TbResult78.ReadOnly = True
        Me.TbResult78.ShortcutsEnabled = False
        Me.TbResult78.Size = New System.Drawing.Size(60, 60)
        Me.TbResult78.TabIndex = 212
        Me.TbResult78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult73
        '
        Me.TbResult73.BackColor = System.Drawing.Color.White
        Me.TbResult73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult73.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult73.ForeColor = System.Drawing.Color.Blue
        Me.TbResult73.Location = New System.Drawing.Point(9, 2149)
        Me.TbResult73.MaxLength = 2
        Me.TbResult73.Multiline = True
        Me.TbResult73.Name = "TbResult73"
        Me.TbResult73.ReadOnly = True
        Me.TbResult73.ShortcutsEnabled = False
        Me.TbResult73.Size = New System.Drawing.Size(60, 60)
        Me.TbResult73.TabIndex = 210
        Me.TbResult73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult68
        '
        Me.TbResult68.BackColor = System.Drawing.Color.White
        Me.TbResult68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult68.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult68.ForeColor = System.Drawing.Color.Red
        Me.TbResult68.Location = New System.Drawing.Point(76, 1972)
        Me.TbResult68.MaxLength = 2
        Me.TbResult68.Multiline = True
        Me.TbResult68.Name = "TbResult68"
        Me.TbResult68.ReadOnly = True
        Me.TbResult68.ShortcutsEnabled = False
        Me.TbResult68.Size = New System.Drawing.Size(60, 60)
        Me.TbResult68.TabIndex = 208
        Me.TbResult68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult63
        '
        Me.TbResult63.BackColor = System.Drawing.Color.White
        Me.TbResult63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult63.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult63.ForeColor = System.Drawing.Color.Blue
        Me.TbResult63.Location = New System.Drawing.Point(142, 1795)
        Me.TbResult63.MaxLength = 2
        Me.TbResult63.Multiline = True
        Me.TbResult63.Name = "TbResult63"
        Me.TbResult63.ReadOnly = True
        Me.TbResult63.ShortcutsEnabled = False
        Me.TbResult63.Size = New System.Drawing.Size(60, 60)
        Me.TbResult63.TabIndex = 206
        Me.TbResult63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult87
        '
        Me.TbResult87.BackColor = System.Drawing.Color.White
        Me.TbResult87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult87.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult87.ForeColor = System.Drawing.Color.Blue
        Me.TbResult87.Location = New System.Drawing.Point(142, 2510)
        Me.TbResult87.MaxLength = 2
        Me.TbResult87.Multiline = True
        Me.TbResult87.Name = "TbResult87"
        Me.TbResult87.ReadOnly = True
        Me.TbResult87.ShortcutsEnabled = False
        Me.TbResult87.Size = New System.Drawing.Size(60, 60)
        Me.TbResult87.TabIndex = 204
        Me.TbResult87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult82
        '
        Me.TbResult82.BackColor = System.Drawing.Color.White
        Me.TbResult82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult82.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult82.ForeColor = System.Drawing.Color.Red
        Me.TbResult82.Location = New System.Drawing.Point(9, 2418)
        Me.TbResult82.MaxLength = 2
        Me.TbResult82.Multiline = True
        Me.TbResult82.Name = "TbResult82"
        Me.TbResult82.ReadOnly = True
        Me.TbResult82.ShortcutsEnabled = False
        Me.TbResult82.Size = New System.Drawing.Size(60, 60)
        Me.TbResult82.TabIndex = 202
        Me.TbResult82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult77
        '
        Me.TbResult77.BackColor = System.Drawing.Color.White
        Me.TbResult77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult77.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult77.ForeColor = System.Drawing.Color.Blue
        Me.TbResult77.Location = New System.Drawing.Point(76, 2239)
        Me.TbResult77.MaxLength = 2
        Me.TbResult77.Multiline = True
        Me.TbResult77.Name = "TbResult77"
        Me.TbResult77.ReadOnly = True
        Me.TbResult77.ShortcutsEnabled = False
        Me.TbResult77.Size = New System.Drawing.Size(60, 60)
        Me.TbResult77.TabIndex = 200
        Me.TbResult77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult72
        '
        Me.TbResult72.BackColor = System.Drawing.Color.White
        Me.TbResult72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult72.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult72.ForeColor = System.Drawing.Color.Red
        Me.TbResult72.Location = New System.Drawing.Point(142, 2061)
        Me.TbResult72.MaxLength = 2
        Me.TbResult72.Multiline = True
        Me.TbResult72.Name = "TbResult72"
        Me.TbResult72.ReadOnly = True
        Me.TbResult72.ShortcutsEnabled = False
        Me.TbResult72.Size = New System.Drawing.Size(60, 60)
        Me.TbResult72.TabIndex = 198
        Me.TbResult72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult67
        '
        Me.TbResult67.BackColor = System.Drawing.Color.White
        Me.TbResult67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult67.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult67.ForeColor = System.Drawing.Color.Blue
        Me.TbResult67.Location = New System.Drawing.Point(9, 1972)
        Me.TbResult67.MaxLength = 2
        Me.TbResult67.Multiline = True
        Me.TbResult67.Name = "TbResult67"
        Me.TbResult67.ReadOnly = True
        Me.TbResult67.ShortcutsEnabled = False
        Me.TbResult67.Size = New System.Drawing.Size(60, 60)
        Me.TbResult67.TabIndex = 196
        Me.TbResult67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult62
        '
        Me.TbResult62.BackColor = System.Drawing.Color.White
        Me.TbResult62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult62.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult62.ForeColor = System.Drawing.Color.Red
        Me.TbResult62.Location = New System.Drawing.Point(76, 1795)
        Me.TbResult62.MaxLength = 2
        Me.TbResult62.Multiline = True
        Me.TbResult62.Name = "TbResult62"
        Me.TbResult62.ReadOnly = True
        Me.TbResult62.ShortcutsEnabled = False
        Me.TbResult62.Size = New System.Drawing.Size(60, 60)
        Me.TbResult62.TabIndex = 194
        Me.TbResult62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult86
        '
        Me.TbResult86.BackColor = System.Drawing.Color.White
        Me.TbResult86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult86.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult86.ForeColor = System.Drawing.Color.Red
        Me.TbResult86.Location = New System.Drawing.Point(76, 2510)
        Me.TbResult86.MaxLength = 2
        Me.TbResult86.Multiline = True
        Me.TbResult86.Name = "TbResult86"
        Me.TbResult86.ReadOnly = True
        Me.TbResult86.ShortcutsEnabled = False
        Me.TbResult86.Size = New System.Drawing.Size(60, 60)
        Me.TbResult86.TabIndex = 192
        Me.TbResult86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult81
        '
        Me.TbResult81.BackColor = System.Drawing.Color.White
        Me.TbResult81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult81.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult81.ForeColor = System.Drawing.Color.Blue
        Me.TbResult81.Location = New System.Drawing.Point(142, 2327)
        Me.TbResult81.MaxLength = 2
        Me.TbResult81.Multiline = True
        Me.TbResult81.Name = "TbResult81"
        Me.TbResult81.ReadOnly = True
        Me.TbResult81.ShortcutsEnabled = False
        Me.TbResult81.Size = New System.Drawing.Size(60, 60)
        Me.TbResult81.TabIndex = 190
        Me.TbResult81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult76
        '
        Me.TbResult76.BackColor = System.Drawing.Color.White
        Me.TbResult76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult76.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult76.ForeColor = System.Drawing.Color.Red
        Me.TbResult76.Location = New System.Drawing.Point(9, 2239)
        Me.TbResult76.MaxLength = 2
        Me.TbResult76.Multiline = True
        Me.TbResult76.Name = "TbResult76"
        Me.TbResult76.ReadOnly = True
        Me.TbResult76.ShortcutsEnabled = False
        Me.TbResult76.Size = New System.Drawing.Size(60, 60)
        Me.TbResult76.TabIndex = 188
        Me.TbResult76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult71
        '
        Me.TbResult71.BackColor = System.Drawing.Color.White
        Me.TbResult71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult71.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult71.ForeColor = System.Drawing.Color.Blue
        Me.TbResult71.Location = New System.Drawing.Point(76, 2061)
        Me.TbResult71.MaxLength = 2
        Me.TbResult71.Multiline = True
        Me.TbResult71.Name = "TbResult71"
        Me.TbResult71.ReadOnly = True
        Me.TbResult71.ShortcutsEnabled = False
        Me.TbResult71.Size = New System.Drawing.Size(60, 60)
        Me.TbResult71.TabIndex = 186
        Me.TbResult71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult66
        '
        Me.TbResult66.BackColor = System.Drawing.Color.White
        Me.TbResult66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult66.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult66.ForeColor = System.Drawing.Color.Red
        Me.TbResult66.Location = New System.Drawing.Point(142, 1883)
        Me.TbResult66.MaxLength = 2
        Me.TbResult66.Multiline = True
        Me.TbResult66.Name = "TbResult66"
        Me.TbResult66.ReadOnly = True
        Me.TbResult66.ShortcutsEnabled = False
        Me.TbResult66.Size = New System.Drawing.Size(60, 60)
        Me.TbResult66.TabIndex = 184
        Me.TbResult66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult61
        '
        Me.TbResult61.BackColor = System.Drawing.Color.White
        Me.TbResult61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult61.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult61.ForeColor = System.Drawing.Color.Blue
        Me.TbResult61.Location = New System.Drawing.Point(9, 1795)
        Me.TbResult61.MaxLength = 2
        Me.TbResult61.Multiline = True
        Me.TbResult61.Name = "TbResult61"
        Me.TbResult61.ReadOnly = True
        Me.TbResult61.ShortcutsEnabled = False
        Me.TbResult61.Size = New System.Drawing.Size(60, 60)
        Me.TbResult61.TabIndex = 182
        Me.TbResult61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbBonus60
        '
        Me.LbBonus60.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus60.Image = CType(resources.GetObject("LbBonus60.Image"), System.Drawing.Image)
        Me.LbBonus60.Location = New System.Drawing.Point(181, 1747)
        Me.LbBonus60.Name = "LbBonus60"
        Me.LbBonus60.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus60.TabIndex = 180
        Me.LbBonus60.Text = "0"
        Me.LbBonus60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus60.Visible = False
        '
        'LbBonus59
        '
        Me.LbBonus59.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus59.Image = CType(resources.GetObject("LbBonus59.Image"), System.Drawing.Image)
        Me.LbBonus59.Location = New System.Drawing.Point(115, 1746)
        Me.LbBonus59.Name = "LbBonus59"
        Me.LbBonus59.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus59.TabIndex = 179
        Me.LbBonus59.Text = "0"
        Me.LbBonus59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus59.Visible = False
        '
        'LbBonus58
        '
        Me.LbBonus58.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus58.Image = CType(resources.GetObject("LbBonus58.Image"), System.Drawing.Image)
        Me.LbBonus58.Location = New System.Drawing.Point(48, 1746)
        Me.LbBonus58.Name = "LbBonus58"
        Me.LbBonus58.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus58.TabIndex = 178
        Me.LbBonus58.Text = "0"
        Me.LbBonus58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus58.Visible = False
        '
        'LbBonus57
        '
        Me.LbBonus57.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus57.Image = CType(resources.GetObject("LbBonus57.Image"), System.Drawing.Image)
        Me.LbBonus57.Location = New System.Drawing.Point(180, 1658)
        Me.LbBonus57.Name = "LbBonus57"
        Me.LbBonus57.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus57.TabIndex = 177
        Me.LbBonus57.Text = "0"
        Me.LbBonus57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus57.Visible = False
        '
        'LbBonus56
        '
        Me.LbBonus56.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus56.Image = CType(resources.GetObject("LbBonus56.Image"), System.Drawing.Image)
        Me.LbBonus56.Location = New System.Drawing.Point(115, 1656)
        Me.LbBonus56.Name = "LbBonus56"
        Me.LbBonus56.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus56.TabIndex = 176
        Me.LbBonus56.Text = "0"
        Me.LbBonus56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus56.Visible = False
        '
        'LbBonus55
        '
        Me.LbBonus55.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus55.Image = CType(resources.GetObject("LbBonus55.Image"), System.Drawing.Image)
        Me.LbBonus55.Location = New System.Drawing.Point(48, 1656)
        Me.LbBonus55.Name = "LbBonus55"
        Me.LbBonus55.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus55.TabIndex = 175
        Me.LbBonus55.Text = "0"
        Me.LbBonus55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus55.Visible = False
        '
        'LbBonus54
        '
        Me.LbBonus54.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus54.Image = CType(resources.GetObject("LbBonus54.Image"), System.Drawing.Image)
        Me.LbBonus54.Location = New System.Drawing.Point(181, 1565)
        Me.LbBonus54.Name = "LbBonus54"
        Me.LbBonus54.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus54.TabIndex = 174
        Me.LbBonus54.Text = "0"
        Me.LbBonus54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus54.Visible = False
        '
        'LbBonus53
        '
        Me.LbBonus53.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus53.Image = CType(resources.GetObject("LbBonus53.Image"), System.Drawing.Image)
        Me.LbBonus53.Location = New System.Drawing.Point(115, 1565)
        Me.LbBonus53.Name = "LbBonus53"
        Me.LbBonus53.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus53.TabIndex = 173
        Me.LbBonus53.Text = "0"
        Me.LbBonus53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus53.Visible = False
        '
        'LbBonus52
        '
        Me.LbBonus52.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus52.Image = CType(resources.GetObject("LbBonus52.Image"), System.Drawing.Image)
        Me.LbBonus52.Location = New System.Drawing.Point(48, 1565)
        Me.LbBonus52.Name = "LbBonus52"
        Me.LbBonus52.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus52.TabIndex = 172
        Me.LbBonus52.Text = "0"
        Me.LbBonus52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus52.Visible = False
        '
        'LbBonus51
        '
        Me.LbBonus51.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus51.Image = CType(resources.GetObject("LbBonus51.Image"), System.Drawing.Image)
        Me.LbBonus51.Location = New System.Drawing.Point(181, 1474)
        Me.LbBonus51.Name = "LbBonus51"
        Me.LbBonus51.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus51.TabIndex = 171
        Me.LbBonus51.Text = "0"
        Me.LbBonus51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus51.Visible = False
        '
        'LbBonus50
        '
        Me.LbBonus50.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus50.Image = CType(resources.GetObject("LbBonus50.Image"), System.Drawing.Image)
        Me.LbBonus50.Location = New System.Drawing.Point(114, 1474)
        Me.LbBonus50.Name = "LbBonus50"
        Me.LbBonus50.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus50.TabIndex = 170
        Me.LbBonus50.Text = "0"
        Me.LbBonus50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus50.Visible = False
        '
        'LbBonus49
        '
        Me.LbBonus49.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus49.Image = CType(resources.GetObject("LbBonus49.Image"), System.Drawing.Image)
        Me.LbBonus49.Location = New System.Drawing.Point(47, 1474)
        Me.LbBonus49.Name = "LbBonus49"
        Me.LbBonus49.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus49.TabIndex = 169
        Me.LbBonus49.Text = "0"
        Me.LbBonus49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus49.Visible = False
        '
        'LbBonus48
        '
        Me.LbBonus48.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus48.Image = CType(resources.GetObject("LbBonus48.Image"), System.Drawing.Image)
        Me.LbBonus48.Location = New System.Drawing.Point(180, 1385)
        Me.LbBonus48.Name = "LbBonus48"
        Me.LbBonus48.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus48.TabIndex = 168
        Me.LbBonus48.Text = "0"
        Me.LbBonus48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus48.Visible = False
        '
        'LbBonus47
        '
        Me.LbBonus47.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus47.Image = CType(resources.GetObject("LbBonus47.Image"), System.Drawing.Image)
        Me.LbBonus47.Location = New System.Drawing.Point(114, 1385)
        Me.LbBonus47.Name = "LbBonus47"
        Me.LbBonus47.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus47.TabIndex = 167
        Me.LbBonus47.Text = "0"
        Me.LbBonus47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus47.Visible = False
        '
        'LbBonus46
        '
        Me.LbBonus46.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus46.Image = CType(resources.GetObject("LbBonus46.Image"), System.Drawing.Image)
        Me.LbBonus46.Location = New System.Drawing.Point(47, 1385)
        Me.LbBonus46.Name = "LbBonus46"
        Me.LbBonus46.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus46.TabIndex = 166
        Me.LbBonus46.Text = "0"
        Me.LbBonus46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus46.Visible = False
        '
        'LbBonus45
        '
        Me.LbBonus45.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus45.Image = CType(resources.GetObject("LbBonus45.Image"), System.Drawing.Image)
        Me.LbBonus45.Location = New System.Drawing.Point(181, 1297)
        Me.LbBonus45.Name = "LbBonus45"
        Me.LbBonus45.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus45.TabIndex = 165
        Me.LbBonus45.Text = "0"
        Me.LbBonus45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus45.Visible = False
        '
        'LbBonus44
        '
        Me.LbBonus44.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus44.Image = CType(resources.GetObject("LbBonus44.Image"), System.Drawing.Image)
        Me.LbBonus44.Location = New System.Drawing.Point(115, 1297)
        Me.LbBonus44.Name = "LbBonus44"
        Me.LbBonus44.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus44.TabIndex = 164
        Me.LbBonus44.Text = "0"
        Me.LbBonus44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus44.Visible = False
        '
        'LbBonus43
        '
        Me.LbBonus43.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus43.Image = CType(resources.GetObject("LbBonus43.Image"), System.Drawing.Image)
        Me.LbBonus43.Location = New System.Drawing.Point(48, 1297)
        Me.LbBonus43.Name = "LbBonus43"
        Me.LbBonus43.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus43.TabIndex = 163
        Me.LbBonus43.Text = "0"
        Me.LbBonus43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus43.Visible = False
        '
        'LbBonus42
        '
        Me.LbBonus42.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus42.Image = CType(resources.GetObject("LbBonus42.Image"), System.Drawing.Image)
        Me.LbBonus42.Location = New System.Drawing.Point(181, 1207)
        Me.LbBonus42.Name = "LbBonus42"
        Me.LbBonus42.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus42.TabIndex = 162
        Me.LbBonus42.Text = "0"
        Me.LbBonus42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus42.Visible = False
        '
        'LbBonus41
        '
        Me.LbBonus41.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus41.Image = CType(resources.GetObject("LbBonus41.Image"), System.Drawing.Image)
        Me.LbBonus41.Location = New System.Drawing.Point(115, 1207)
        Me.LbBonus41.Name = "LbBonus41"
        Me.LbBonus41.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus41.TabIndex = 161
        Me.LbBonus41.Text = "0"
        Me.LbBonus41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus41.Visible = False
        '
        'LbBonus40
        '
        Me.LbBonus40.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus40.Image = CType(resources.GetObject("LbBonus40.Image"), System.Drawing.Image)
        Me.LbBonus40.Location = New System.Drawing.Point(47, 1207)
        Me.LbBonus40.Name = "LbBonus40"
        Me.LbBonus40.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus40.TabIndex = 160
        Me.LbBonus40.Text = "0"
        Me.LbBonus40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus40.Visible = False
        '
        'LbBonus39
        '
        Me.LbBonus39.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus39.Image = CType(resources.GetObject("LbBonus39.Image"), System.Drawing.Image)
        Me.LbBonus39.Location = New System.Drawing.Point(180, 1119)
        Me.LbBonus39.Name = "LbBonus39"
        Me.LbBonus39.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus39.TabIndex = 159
        Me.LbBonus39.Text = "0"
        Me.LbBonus39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus39.Visible = False
        '
        'LbBonus38
        '
        Me.LbBonus38.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus38.Image = CType(resources.GetObject("LbBonus38.Image"), System.Drawing.Image)
        Me.LbBonus38.Location = New System.Drawing.Point(114, 1119)
        Me.LbBonus38.Name = "LbBonus38"
        Me.LbBonus38.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus38.TabIndex = 158
        Me.LbBonus38.Text = "0"
        Me.LbBonus38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus38.Visible = False
        '
        'LbBonus37
        '
        Me.LbBonus37.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus37.Image = CType(resources.GetObject("LbBonus37.Image"), System.Drawing.Image)
        Me.LbBonus37.Location = New System.Drawing.Point(47, 1119)
        Me.LbBonus37.Name = "LbBonus37"
        Me.LbBonus37.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus37.TabIndex = 157
        Me.LbBonus37.Text = "0"
        Me.LbBonus37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus37.Visible = False
        '
        'LbBonus36
        '
        Me.LbBonus36.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus36.Image = CType(resources.GetObject("LbBonus36.Image"), System.Drawing.Image)
        Me.LbBonus36.Location = New System.Drawing.Point(180, 1031)
        Me.LbBonus36.Name = "LbBonus36"
        Me.LbBonus36.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus36.TabIndex = 156
        Me.LbBonus36.Text = "0"
        Me.LbBonus36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus36.Visible = False
        '
        'LbBonus35
        '
        Me.LbBonus35.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus35.Image = CType(resources.GetObject("LbBonus35.Image"), System.Drawing.Image)
        Me.LbBonus35.Location = New System.Drawing.Point(114, 1031)
        Me.LbBonus35.Name = "LbBonus35"
        Me.LbBonus35.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus35.TabIndex = 155
        Me.LbBonus35.Text = "0"
        Me.LbBonus35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus35.Visible = False
        '
        'LbBonus34
        '
        Me.LbBonus34.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus34.Image = CType(resources.GetObject("LbBonus34.Image"), System.Drawing.Image)
        Me.LbBonus34.Location = New System.Drawing.Point(47, 1031)
        Me.LbBonus34.Name = "LbBonus34"
        Me.LbBonus34.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus34.TabIndex = 154
        Me.LbBonus34.Text = "0"
        Me.LbBonus34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus34.Visible = False
        '
        'LbBonus33
        '
        Me.LbBonus33.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus33.Image = CType(resources.GetObject("LbBonus33.Image"), System.Drawing.Image)
        Me.LbBonus33.Location = New System.Drawing.Point(180, 940)
        Me.LbBonus33.Name = "LbBonus33"
        Me.LbBonus33.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus33.TabIndex = 153
        Me.LbBonus33.Text = "0"
        Me.LbBonus33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus33.Visible = False
        '
        'LbBonus32
        '
        Me.LbBonus32.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus32.Image = CType(resources.GetObject("LbBonus32.Image"), System.Drawing.Image)
        Me.LbBonus32.Location = New System.Drawing.Point(114, 940)
        Me.LbBonus32.Name = "LbBonus32"
        Me.LbBonus32.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus32.TabIndex = 152
        Me.LbBonus32.Text = "0"
        Me.LbBonus32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus32.Visible = False
        '
        'LbBonus31
        '
        Me.LbBonus31.BackColor = System.Drawing.Color.Transparent
        Me.LbBonus31.Image = CType(resources.GetObject("LbBonus31.Image"), System.Drawing.Image)
        Me.LbBonus31.Location = New System.Drawing.Point(47, 940)
        Me.LbBonus31.Name = "LbBonus31"
        Me.LbBonus31.Size = New System.Drawing.Size(20, 20)
        Me.LbBonus31.TabIndex = 151
        Me.LbBonus31.Text = "0"
        Me.LbBonus31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbBonus31.Visible = False
        '
        'TbResult60
        '
        Me.TbResult60.BackColor = System.Drawing.Color.White
        Me.TbResult60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult60.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult60.ForeColor = System.Drawing.Color.Blue
        Me.TbResult60.Location = New System.Drawing.Point(142, 1707)
        Me.TbResult60.MaxLength = 2
        Me.TbResult60.Multiline = True
        Me.TbResult60.Name = "TbResult60"
        Me.TbResult60.ReadOnly = True
        Me.TbResult60.ShortcutsEnabled = False
        Me.TbResult60.Size = New System.Drawing.Size(60, 60)
        Me.TbResult60.TabIndex = 150
        Me.TbResult60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult55
        '
        Me.TbResult55.BackColor = System.Drawing.Color.White
        Me.TbResult55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult55.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult55.ForeColor = System.Drawing.Color.Blue
        Me.TbResult55.Location = New System.Drawing.Point(9, 1617)
        Me.TbResult55.MaxLength = 2
        Me.TbResult55.Multiline = True
        Me.TbResult55.Name = "TbResult55"
        Me.TbResult55.ReadOnly = True
        Me.TbResult55.ShortcutsEnabled = False
        Me.TbResult55.Size = New System.Drawing.Size(60, 60)
        Me.TbResult55.TabIndex = 148
        Me.TbResult55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult50
        '
        Me.TbResult50.BackColor = System.Drawing.Color.White
        Me.TbResult50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult50.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult50.ForeColor = System.Drawing.Color.Red
        Me.TbResult50.Location = New System.Drawing.Point(76, 1435)
        Me.TbResult50.MaxLength = 2
        Me.TbResult50.Multiline = True
        Me.TbResult50.Name = "TbResult50"
        Me.TbResult50.ReadOnly = True
        Me.TbResult50.ShortcutsEnabled = False
        Me.TbResult50.Size = New System.Drawing.Size(60, 60)
        Me.TbResult50.TabIndex = 146
        Me.TbResult50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult45
        '
        Me.TbResult45.BackColor = System.Drawing.Color.White
        Me.TbResult45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult45.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult45.ForeColor = System.Drawing.Color.Blue
        Me.TbResult45.Location = New System.Drawing.Point(142, 1258)
        Me.TbResult45.MaxLength = 2
        Me.TbResult45.Multiline = True
        Me.TbResult45.Name = "TbResult45"
        Me.TbResult45.ReadOnly = True
        Me.TbResult45.ShortcutsEnabled = False
        Me.TbResult45.Size = New System.Drawing.Size(60, 60)
        Me.TbResult45.TabIndex = 144
        Me.TbResult45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult40
        '
        Me.TbResult40.BackColor = System.Drawing.Color.White
        Me.TbResult40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult40.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult40.ForeColor = System.Drawing.Color.Red
        Me.TbResult40.Location = New System.Drawing.Point(9, 1168)
        Me.TbResult40.MaxLength = 2
        Me.TbResult40.Multiline = True
        Me.TbResult40.Name = "TbResult40"
        Me.TbResult40.ReadOnly = True
        Me.TbResult40.ShortcutsEnabled = False
        Me.TbResult40.Size = New System.Drawing.Size(60, 60)
        Me.TbResult40.TabIndex = 142
        Me.TbResult40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult35
        '
        Me.TbResult35.BackColor = System.Drawing.Color.White
        Me.TbResult35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult35.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult35.ForeColor = System.Drawing.Color.Blue
        Me.TbResult35.Location = New System.Drawing.Point(76, 993)
        Me.TbResult35.MaxLength = 2
        Me.TbResult35.Multiline = True
        Me.TbResult35.Name = "TbResult35"
        Me.TbResult35.ReadOnly = True
        Me.TbResult35.ShortcutsEnabled = False
        Me.TbResult35.Size = New System.Drawing.Size(60, 60)
        Me.TbResult35.TabIndex = 140
        Me.TbResult35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult59
        '
        Me.TbResult59.BackColor = System.Drawing.Color.White
        Me.TbResult59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult59.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult59.ForeColor = System.Drawing.Color.Blue
        Me.TbResult59.Location = New System.Drawing.Point(76, 1707)
        Me.TbResult59.MaxLength = 2
        Me.TbResult59.Multiline = True
        Me.TbResult59.Name = "TbResult59"
        Me.TbResult59.ReadOnly = True
        Me.TbResult59.ShortcutsEnabled = False
        Me.TbResult59.Size = New System.Drawing.Size(60, 60)
        Me.TbResult59.TabIndex = 138
        Me.TbResult59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult54
        '
        Me.TbResult54.BackColor = System.Drawing.Color.White
        Me.TbResult54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult54.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult54.ForeColor = System.Drawing.Color.Red
        Me.TbResult54.Location = New System.Drawing.Point(142, 1526)
        Me.TbResult54.MaxLength = 2
        Me.TbResult54.Multiline = True
        Me.TbResult54.Name = "TbResult54"
        Me.TbResult54.ReadOnly = True
        Me.TbResult54.ShortcutsEnabled = False
        Me.TbResult54.Size = New System.Drawing.Size(60, 60)
        Me.TbResult54.TabIndex = 136
        Me.TbResult54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult49
        '
        Me.TbResult49.BackColor = System.Drawing.Color.White
        Me.TbResult49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult49.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult49.ForeColor = System.Drawing.Color.Blue
        Me.TbResult49.Location = New System.Drawing.Point(9, 1435)
        Me.TbResult49.MaxLength = 2
        Me.TbResult49.Multiline = True
        Me.TbResult49.Name = "TbResult49"
        Me.TbResult49.ReadOnly = True
        Me.TbResult49.ShortcutsEnabled = False
        Me.TbResult49.Size = New System.Drawing.Size(60, 60)
        Me.TbResult49.TabIndex = 134
        Me.TbResult49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult44
        '
        Me.TbResult44.BackColor = System.Drawing.Color.White
        Me.TbResult44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult44.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult44.ForeColor = System.Drawing.Color.Red
        Me.TbResult44.Location = New System.Drawing.Point(76, 1258)
        Me.TbResult44.MaxLength = 2
        Me.TbResult44.Multiline = True
        Me.TbResult44.Name = "TbResult44"
        Me.TbResult44.ReadOnly = True
        Me.TbResult44.ShortcutsEnabled = False
        Me.TbResult44.Size = New System.Drawing.Size(60, 60)
        Me.TbResult44.TabIndex = 132
        Me.TbResult44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult39
        '
        Me.TbResult39.BackColor = System.Drawing.Color.White
        Me.TbResult39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult39.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult39.ForeColor = System.Drawing.Color.Blue
        Me.TbResult39.Location = New System.Drawing.Point(142, 1080)
        Me.TbResult39.MaxLength = 2
        Me.TbResult39.Multiline = True
        Me.TbResult39.Name = "TbResult39"
        Me.TbResult39.ReadOnly = True
        Me.TbResult39.ShortcutsEnabled = False
        Me.TbResult39.Size = New System.Drawing.Size(60, 60)
        Me.TbResult39.TabIndex = 130
        Me.TbResult39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult34
        '
        Me.TbResult34.BackColor = System.Drawing.Color.White
        Me.TbResult34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult34.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult34.ForeColor = System.Drawing.Color.Red
        Me.TbResult34.Location = New System.Drawing.Point(9, 993)
        Me.TbResult34.MaxLength = 2
        Me.TbResult34.Multiline = True
        Me.TbResult34.Name = "TbResult34"
        Me.TbResult34.ReadOnly = True
        Me.TbResult34.ShortcutsEnabled = False
        Me.TbResult34.Size = New System.Drawing.Size(60, 60)
        Me.TbResult34.TabIndex = 128
        Me.TbResult34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult58
        '
        Me.TbResult58.BackColor = System.Drawing.Color.White
        Me.TbResult58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult58.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult58.ForeColor = System.Drawing.Color.Red
        Me.TbResult58.Location = New System.Drawing.Point(9, 1707)
        Me.TbResult58.MaxLength = 2
        Me.TbResult58.Multiline = True
        Me.TbResult58.Name = "TbResult58"
        Me.TbResult58.ReadOnly = True
        Me.TbResult58.ShortcutsEnabled = False
        Me.TbResult58.Size = New System.Drawing.Size(60, 60)
        Me.TbResult58.TabIndex = 126
        Me.TbResult58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult53
        '
        Me.TbResult53.BackColor = System.Drawing.Color.White
        Me.TbResult53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult53.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult53.ForeColor = System.Drawing.Color.Blue
        Me.TbResult53.Location = New System.Drawing.Point(76, 1526)
        Me.TbResult53.MaxLength = 2
        Me.TbResult53.Multiline = True
        Me.TbResult53.Name = "TbResult53"
        Me.TbResult53.ReadOnly = True
        Me.TbResult53.ShortcutsEnabled = False
        Me.TbResult53.Size = New System.Drawing.Size(60, 60)
        Me.TbResult53.TabIndex = 124
        Me.TbResult53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult48
        '
        Me.TbResult48.BackColor = System.Drawing.Color.White
        Me.TbResult48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult48.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult48.ForeColor = System.Drawing.Color.Red
        Me.TbResult48.Location = New System.Drawing.Point(142, 1346)
        Me.TbResult48.MaxLength = 2
        Me.TbResult48.Multiline = True
        Me.TbResult48.Name = "TbResult48"
        Me.TbResult48.ReadOnly = True
        Me.TbResult48.ShortcutsEnabled = False
        Me.TbResult48.Size = New System.Drawing.Size(60, 60)
        Me.TbResult48.TabIndex = 122
        Me.TbResult48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult43
        '
        Me.TbResult43.BackColor = System.Drawing.Color.White
        Me.TbResult43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult43.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult43.ForeColor = System.Drawing.Color.Blue
        Me.TbResult43.Location = New System.Drawing.Point(9, 1258)
        Me.TbResult43.MaxLength = 2
        Me.TbResult43.Multiline = True
        Me.TbResult43.Name = "TbResult43"
        Me.TbResult43.ReadOnly = True
        Me.TbResult43.ShortcutsEnabled = False
        Me.TbResult43.Size = New System.Drawing.Size(60, 60)
        Me.TbResult43.TabIndex = 120
        Me.TbResult43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult38
        '
        Me.TbResult38.BackColor = System.Drawing.Color.White
        Me.TbResult38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult38.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult38.ForeColor = System.Drawing.Color.Red
        Me.TbResult38.Location = New System.Drawing.Point(76, 1080)
        Me.TbResult38.MaxLength = 2
        Me.TbResult38.Multiline = True
        Me.TbResult38.Name = "TbResult38"
        Me.TbResult38.ReadOnly = True
        Me.TbResult38.ShortcutsEnabled = False
        Me.TbResult38.Size = New System.Drawing.Size(60, 60)
        Me.TbResult38.TabIndex = 118
        Me.TbResult38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult33
        '
        Me.TbResult33.BackColor = System.Drawing.Color.White
        Me.TbResult33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult33.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult33.ForeColor = System.Drawing.Color.Blue
        Me.TbResult33.Location = New System.Drawing.Point(142, 902)
        Me.TbResult33.MaxLength = 2
        Me.TbResult33.Multiline = True
        Me.TbResult33.Name = "TbResult33"
        Me.TbResult33.ReadOnly = True
        Me.TbResult33.ShortcutsEnabled = False
        Me.TbResult33.Size = New System.Drawing.Size(60, 60)
        Me.TbResult33.TabIndex = 116
        Me.TbResult33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult57
        '
        Me.TbResult57.BackColor = System.Drawing.Color.White
        Me.TbResult57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult57.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult57.ForeColor = System.Drawing.Color.Blue
        Me.TbResult57.Location = New System.Drawing.Point(142, 1617)
        Me.TbResult57.MaxLength = 2
        Me.TbResult57.Multiline = True
        Me.TbResult57.Name = "TbResult57"
        Me.TbResult57.ReadOnly = True
        Me.TbResult57.ShortcutsEnabled = False
        Me.TbResult57.Size = New System.Drawing.Size(60, 60)
        Me.TbResult57.TabIndex = 114
        Me.TbResult57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult52
        '
        Me.TbResult52.BackColor = System.Drawing.Color.White
        Me.TbResult52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult52.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult52.ForeColor = System.Drawing.Color.Red
        Me.TbResult52.Location = New System.Drawing.Point(9, 1526)
        Me.TbResult52.MaxLength = 2
        Me.TbResult52.Multiline = True
        Me.TbResult52.Name = "TbResult52"
        Me.TbResult52.ReadOnly = True
        Me.TbResult52.ShortcutsEnabled = False
        Me.TbResult52.Size = New System.Drawing.Size(60, 60)
        Me.TbResult52.TabIndex = 112
        Me.TbResult52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult47
        '
        Me.TbResult47.BackColor = System.Drawing.Color.White
        Me.TbResult47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult47.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult47.ForeColor = System.Drawing.Color.Blue
        Me.TbResult47.Location = New System.Drawing.Point(76, 1346)
        Me.TbResult47.MaxLength = 2
        Me.TbResult47.Multiline = True
        Me.TbResult47.Name = "TbResult47"
        Me.TbResult47.ReadOnly = True
        Me.TbResult47.ShortcutsEnabled = False
        Me.TbResult47.Size = New System.Drawing.Size(60, 60)
        Me.TbResult47.TabIndex = 110
        Me.TbResult47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult42
        '
        Me.TbResult42.BackColor = System.Drawing.Color.White
        Me.TbResult42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult42.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult42.ForeColor = System.Drawing.Color.Red
        Me.TbResult42.Location = New System.Drawing.Point(142, 1168)
        Me.TbResult42.MaxLength = 2
        Me.TbResult42.Multiline = True
        Me.TbResult42.Name = "TbResult42"
        Me.TbResult42.ReadOnly = True
        Me.TbResult42.ShortcutsEnabled = False
        Me.TbResult42.Size = New System.Drawing.Size(60, 60)
        Me.TbResult42.TabIndex = 108
        Me.TbResult42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult37
        '
        Me.TbResult37.BackColor = System.Drawing.Color.White
        Me.TbResult37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult37.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult37.ForeColor = System.Drawing.Color.Blue
        Me.TbResult37.Location = New System.Drawing.Point(9, 1080)
        Me.TbResult37.MaxLength = 2
        Me.TbResult37.Multiline = True
        Me.TbResult37.Name = "TbResult37"
        Me.TbResult37.ReadOnly = True
        Me.TbResult37.ShortcutsEnabled = False
        Me.TbResult37.Size = New System.Drawing.Size(60, 60)
        Me.TbResult37.TabIndex = 106
        Me.TbResult37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult32
        '
        Me.TbResult32.BackColor = System.Drawing.Color.White
        Me.TbResult32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult32.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult32.ForeColor = System.Drawing.Color.Red
        Me.TbResult32.Location = New System.Drawing.Point(76, 902)
        Me.TbResult32.MaxLength = 2
        Me.TbResult32.Multiline = True
        Me.TbResult32.Name = "TbResult32"
        Me.TbResult32.ReadOnly = True
        Me.TbResult32.ShortcutsEnabled = False
        Me.TbResult32.Size = New System.Drawing.Size(60, 60)
        Me.TbResult32.TabIndex = 104
        Me.TbResult32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult56
        '
        Me.TbResult56.BackColor = System.Drawing.Color.White
        Me.TbResult56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult56.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult56.ForeColor = System.Drawing.Color.Red
        Me.TbResult56.Location = New System.Drawing.Point(76, 1617)
        Me.TbResult56.MaxLength = 2
        Me.TbResult56.Multiline = True
        Me.TbResult56.Name = "TbResult56"
        Me.TbResult56.ReadOnly = True
        Me.TbResult56.ShortcutsEnabled = False
        Me.TbResult56.Size = New System.Drawing.Size(60, 60)
        Me.TbResult56.TabIndex = 102
        Me.TbResult56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbResult51
        '
        Me.TbResult51.BackColor = System.Drawing.Color.White
        Me.TbResult51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult51.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult51.ForeColor = System.Drawing.Color.Blue
    End Sub

End Class
