Partial Class FrmGame
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame))
        Me.LbResultTime27.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime27.Name = "LbResultTime27"
        Me.LbResultTime27.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime27.TabIndex = 22
        Me.LbResultTime27.Text = "0:00"
        Me.LbResultTime27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime22
        '
        Me.LbResultTime22.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime22.Location = New System.Drawing.Point(9, 699)
        Me.LbResultTime22.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime22.Name = "LbResultTime22"
        Me.LbResultTime22.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime22.TabIndex = 20
        Me.LbResultTime22.Text = "0:00"
        Me.LbResultTime22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime17
        '
        Me.LbResultTime17.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime17.Location = New System.Drawing.Point(76, 524)
        Me.LbResultTime17.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime17.Name = "LbResultTime17"
        Me.LbResultTime17.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime17.TabIndex = 18
        Me.LbResultTime17.Text = "0:00"
        Me.LbResultTime17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime12
        '
        Me.LbResultTime12.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime12.Location = New System.Drawing.Point(142, 348)
        Me.LbResultTime12.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime12.Name = "LbResultTime12"
        Me.LbResultTime12.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime12.TabIndex = 16
        Me.LbResultTime12.Text = "0:00"
        Me.LbResultTime12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime7
        '
        Me.LbResultTime7.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime7.Location = New System.Drawing.Point(9, 259)
        Me.LbResultTime7.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime7.Name = "LbResultTime7"
        Me.LbResultTime7.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime7.TabIndex = 14
        Me.LbResultTime7.Text = "0:00"
        Me.LbResultTime7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime2
        '
        Me.LbResultTime2.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime2.Location = New System.Drawing.Point(76, 84)
        Me.LbResultTime2.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime2.Name = "LbResultTime2"
        Me.LbResultTime2.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime2.TabIndex = 12
        Me.LbResultTime2.Text = "0:00"
        Me.LbResultTime2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime26
        '
        Me.LbResultTime26.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime26.Location = New System.Drawing.Point(76, 788)
        Me.LbResultTime26.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime26.Name = "LbResultTime26"
        Me.LbResultTime26.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime26.TabIndex = 10
        Me.LbResultTime26.Text = "0:00"
        Me.LbResultTime26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime21
        '
        Me.LbResultTime21.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime21.Location = New System.Drawing.Point(142, 612)
        Me.LbResultTime21.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime21.Name = "LbResultTime21"
        Me.LbResultTime21.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime21.TabIndex = 8
        Me.LbResultTime21.Text = "0:00"
        Me.LbResultTime21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime16
        '
        Me.LbResultTime16.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime16.Location = New System.Drawing.Point(9, 524)
        Me.LbResultTime16.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime16.Name = "LbResultTime16"
        Me.LbResultTime16.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime16.TabIndex = 6
        Me.LbResultTime16.Text = "0:00"
        Me.LbResultTime16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime11
        '
        Me.LbResultTime11.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime11.Location = New System.Drawing.Point(76, 348)
        Me.LbResultTime11.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime11.Name = "LbResultTime11"
        Me.LbResultTime11.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime11.TabIndex = 4
        Me.LbResultTime11.Text = "0:00"
        Me.LbResultTime11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime6
        '
        Me.LbResultTime6.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LbResultTime6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.LbResultTime6.Location = New System.Drawing.Point(142, 172)
        Me.LbResultTime6.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime6.Name = "LbResultTime6"
        Me.LbResultTime6.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime6.TabIndex = 2
        Me.LbResultTime6.Text = "0:00"
        Me.LbResultTime6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbResultTime1
        '
        Me.LbResultTime1.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.LbResultTime1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbResultTime1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.LbResultTime1.Location = New System.Drawing.Point(9, 84)
        Me.LbResultTime1.Margin = New System.Windows.Forms.Padding(0)
        Me.LbResultTime1.Name = "LbResultTime1"
        Me.LbResultTime1.Size = New System.Drawing.Size(60, 20)
        Me.LbResultTime1.TabIndex = 0
        Me.LbResultTime1.Text = "0:00"
        Me.LbResultTime1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbResult75
        '
        Me.TbResult75.BackColor = System.Drawing.Color.White
        Me.TbResult75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbResult75.Font = New System.Drawing.Font("Arial", 32.78571!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult75.ForeColor = System.Drawing.Color.Blue
        Me.TbResult75.Location = New System.Drawing.Point(142, 2149)
        Me.TbResult75.MaxLength = 2
        Me.TbResult75.Multiline = True
        Me.TbResult75.Name = "TbResult75"
        Me.TbResult75.ReadOnly = True
        Me.TbResult75.ShortcutsEnabled = False
        Me.TbResult75.Size = New System.Drawing.Size(60, 60)
        Me.TbResult75.TabIndex = 234
        Me.TbResult75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.Color.Transparent
        Me.BtnExit.FlatAppearance.BorderSize = 0
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExit.Image = CType(resources.GetObject("BtnExit.Image"), System.Drawing.Image)
        Me.BtnExit.Location = New System.Drawing.Point(976, 9)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(38, 39)
        Me.BtnExit.TabIndex = 286
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'BtnAnyDesk
        '
        Me.BtnAnyDesk.BackColor = System.Drawing.Color.Transparent
        Me.BtnAnyDesk.FlatAppearance.BorderSize = 0
        Me.BtnAnyDesk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAnyDesk.Image = CType(resources.GetObject("BtnAnyDesk.Image"), System.Drawing.Image)
        Me.BtnAnyDesk.Location = New System.Drawing.Point(930, 9)
        Me.BtnAnyDesk.Name = "BtnAnyDesk"
        Me.BtnAnyDesk.Size = New System.Drawing.Size(39, 40)
        Me.BtnAnyDesk.TabIndex = 285
        Me.BtnAnyDesk.UseVisualStyleBackColor = False
        '
        'BtnReport
        '
        Me.BtnReport.BackColor = System.Drawing.Color.Transparent
        Me.BtnReport.FlatAppearance.BorderSize = 0
        Me.BtnReport.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnReport.Image = CType(resources.GetObject("BtnReport.Image"), System.Drawing.Image)
        Me.BtnReport.Location = New System.Drawing.Point(482, 0)
        Me.BtnReport.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnReport.Name = "BtnReport"
        Me.BtnReport.Size = New System.Drawing.Size(89, 32)
        Me.BtnReport.TabIndex = 283
        Me.BtnReport.UseVisualStyleBackColor = False
        '
        'BtnPrint
        '
        Me.BtnPrint.BackColor = System.Drawing.Color.Transparent
        Me.BtnPrint.FlatAppearance.BorderSize = 0
        Me.BtnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnPrint.Image = CType(resources.GetObject("BtnPrint.Image"), System.Drawing.Image)
        Me.BtnPrint.Location = New System.Drawing.Point(660, 0)
        Me.BtnPrint.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(89, 32)
        Me.BtnPrint.TabIndex = 281
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'BtnClear
        '
        Me.BtnClear.BackColor = System.Drawing.Color.Transparent
        Me.BtnClear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnClear.FlatAppearance.BorderSize = 0
        Me.BtnClear.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnClear.Image = CType(resources.GetObject("BtnClear.Image"), System.Drawing.Image)
        Me.BtnClear.Location = New System.Drawing.Point(178, 0)
        Me.BtnClear.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(89, 32)
        Me.BtnClear.TabIndex = 280
        Me.BtnClear.UseVisualStyleBackColor = False
        '
        'BtnBetDetails
        '
        Me.BtnBetDetails.BackColor = System.Drawing.Color.Transparent
        Me.BtnBetDetails.FlatAppearance.BorderSize = 0
        Me.BtnBetDetails.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnBetDetails.Image = CType(resources.GetObject("BtnBetDetails.Image"), System.Drawing.Image)
        Me.BtnBetDetails.Location = New System.Drawing.Point(571, 0)
        Me.BtnBetDetails.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnBetDetails.Name = "BtnBetDetails"
        Me.BtnBetDetails.Size = New System.Drawing.Size(89, 32)
        Me.BtnBetDetails.TabIndex = 279
        Me.BtnBetDetails.UseVisualStyleBackColor = False
        '
        'BtnClaim
        '
        Me.BtnClaim.BackColor = System.Drawing.Color.Transparent
        Me.BtnClaim.FlatAppearance.BorderSize = 0
        Me.BtnClaim.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnClaim.Image = CType(resources.GetObject("BtnClaim.Image"), System.Drawing.Image)
        Me.BtnClaim.Location = New System.Drawing.Point(448, 0)
        Me.BtnClaim.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnClaim.Name = "BtnClaim"
        Me.BtnClaim.Size = New System.Drawing.Size(34, 32)
        Me.BtnClaim.TabIndex = 287
        Me.BtnClaim.UseVisualStyleBackColor = False
        '
        'LbTSNLabel
        '
        Me.LbTSNLabel.AutoSize = True
        Me.LbTSNLabel.BackColor = System.Drawing.Color.Transparent
        Me.LbTSNLabel.Location = New System.Drawing.Point(3, 14)
        Me.LbTSNLabel.Name = "LbTSNLabel"
        Me.LbTSNLabel.Size = New System.Drawing.Size(29, 13)
        Me.LbTSNLabel.TabIndex = 2
        Me.LbTSNLabel.Text = "TSN"
        '
        'Lb200
        '
        Me.Lb200.AutoSize = True
        Me.Lb200.BackColor = System.Drawing.Color.Transparent
        Me.Lb200.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb200.Location = New System.Drawing.Point(192, 9)
        Me.Lb200.Name = "Lb200"
        Me.Lb200.Size = New System.Drawing.Size(49, 24)
        Me.Lb200.TabIndex = 3
        Me.Lb200.Text = "2.00"
        '
        'LbX
        '
        Me.LbX.AutoSize = True
        Me.LbX.BackColor = System.Drawing.Color.Transparent
        Me.LbX.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbX.Location = New System.Drawing.Point(240, 9)
        Me.LbX.Name = "LbX"
        Me.LbX.Size = New System.Drawing.Size(24, 24)
        Me.LbX.TabIndex = 4
        Me.LbX.Text = "X"
        '
        'LbEqual
        '
        Me.LbEqual.AutoSize = True
        Me.LbEqual.BackColor = System.Drawing.Color.Transparent
        Me.LbEqual.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbEqual.Location = New System.Drawing.Point(339, 10)
        Me.LbEqual.Name = "LbEqual"
        Me.LbEqual.Size = New System.Drawing.Size(21, 24)
        Me.LbEqual.TabIndex = 6
        Me.LbEqual.Text = "="
        '
        'PnlTSN
        '
        Me.PnlTSN.BackgroundImage = CType(resources.GetObject("PnlTSN.BackgroundImage"), System.Drawing.Image)
        Me.PnlTSN.Controls.Add(Me.LbEqual)
        Me.PnlTSN.Controls.Add(Me.LbX)
        Me.PnlTSN.Controls.Add(Me.Lb200)
        Me.PnlTSN.Controls.Add(Me.LbTSNLabel)
        Me.PnlTSN.Location = New System.Drawing.Point(127, 604)
        Me.PnlTSN.Name = "PnlTSN"
        Me.PnlTSN.Size = New System.Drawing.Size(491, 40)
        Me.PnlTSN.TabIndex = 20
        Me.PnlTSN.Visible = False
        '
        'Lbresulttm
        '
        Me.Lbresulttm.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Lbresulttm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbresulttm.ForeColor = System.Drawing.SystemColors.Window
        Me.Lbresulttm.Location = New System.Drawing.Point(54, 737)
        Me.Lbresulttm.Name = "Lbresulttm"
        Me.Lbresulttm.Size = New System.Drawing.Size(491, 19)
        Me.Lbresulttm.TabIndex = 277
        Me.Lbresulttm.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Lbresulttm.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 500
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(461, 35)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(58, 31)
        Me.AxWindowsMediaPlayer1.TabIndex = 290
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 12
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 181.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 82.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 10, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnUpdateResult, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnResult, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TbTsnResult, 11, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnClear, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LbTicket, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TbTSN, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnClaim, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnReport, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnBetDetails, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnPrint, 7, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(38, 731)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(980, 32)
        Me.TableLayoutPanel1.TabIndex = 291
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(865, 0)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(34, 32)
        Me.Button2.TabIndex = 291
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(749, 0)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(34, 32)
        Me.Button1.TabIndex = 290
        Me.Button1.UseVisualStyleBackColor = False
        '
        'BtnUpdateResult
        '
        Me.BtnUpdateResult.BackColor = System.Drawing.Color.Transparent
        Me.BtnUpdateResult.FlatAppearance.BorderSize = 0
        Me.BtnUpdateResult.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnUpdateResult.Image = CType(resources.GetObject("BtnUpdateResult.Image"), System.Drawing.Image)
        Me.BtnUpdateResult.Location = New System.Drawing.Point(0, 0)
        Me.BtnUpdateResult.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnUpdateResult.Name = "BtnUpdateResult"
        Me.BtnUpdateResult.Size = New System.Drawing.Size(89, 32)
        Me.BtnUpdateResult.TabIndex = 285
        Me.BtnUpdateResult.UseVisualStyleBackColor = False
        '
        'BtnResult
        '
        Me.BtnResult.BackColor = System.Drawing.Color.Transparent
        Me.BtnResult.FlatAppearance.BorderSize = 0
        Me.BtnResult.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnResult.Image = CType(resources.GetObject("BtnResult.Image"), System.Drawing.Image)
        Me.BtnResult.Location = New System.Drawing.Point(89, 0)
        Me.BtnResult.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnResult.Name = "BtnResult"
        Me.BtnResult.Size = New System.Drawing.Size(89, 32)
        Me.BtnResult.TabIndex = 286
        Me.BtnResult.UseVisualStyleBackColor = False
        '
        'FrmGame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnAnyDesk)
        Me.Controls.Add(Me.BtnDebug)
        Me.Controls.Add(Me.Lbresulttm)
        Me.Controls.Add(Me.TbLP)
        Me.Controls.Add(Me.Lb9)
        Me.Controls.Add(Me.PnlResultPanelContainer)
        Me.Controls.Add(Me.Lb9099)
        Me.Controls.Add(Me.LbE9)
        Me.Controls.Add(Me.Lb99)
        Me.Controls.Add(Me.Lb98)
        Me.Controls.Add(Me.Lb97)
        Me.Controls.Add(Me.Lb96)
        Me.Controls.Add(Me.Lb95)
        Me.Controls.Add(Me.Lb94)
        Me.Controls.Add(Me.Lb93)
        Me.Controls.Add(Me.Lb92)
        Me.Controls.Add(Me.Lb91)
        Me.Controls.Add(Me.Lb90)
        Me.Controls.Add(Me.Tb9099)
        Me.Controls.Add(Me.TbE9)
        Me.Controls.Add(Me.Tb99)
        Me.Controls.Add(Me.Tb98)
        Me.Controls.Add(Me.Tb97)
        Me.Controls.Add(Me.Tb96)
        Me.Controls.Add(Me.Tb95)
        Me.Controls.Add(Me.Tb94)
        Me.Controls.Add(Me.Tb93)
        Me.Controls.Add(Me.Tb92)
        Me.Controls.Add(Me.Tb91)
        Me.Controls.Add(Me.Tb90)
        Me.Controls.Add(Me.Lb8)
        Me.Controls.Add(Me.Lb8089)
        Me.Controls.Add(Me.LbE8)
        Me.Controls.Add(Me.Lb89)
        Me.Controls.Add(Me.Lb88)
        Me.Controls.Add(Me.Lb87)
        Me.Controls.Add(Me.Lb86)
        Me.Controls.Add(Me.Lb85)
        Me.Controls.Add(Me.Lb84)
        Me.Controls.Add(Me.Lb83)
        Me.Controls.Add(Me.Lb82)
        Me.Controls.Add(Me.Lb81)
        Me.Controls.Add(Me.Lb80)
        Me.Controls.Add(Me.Tb8089)
        Me.Controls.Add(Me.TbE8)
        Me.Controls.Add(Me.Tb89)
        Me.Controls.Add(Me.Tb88)
        Me.Controls.Add(Me.Tb87)
        Me.Controls.Add(Me.Tb86)
        Me.Controls.Add(Me.Tb85)
        Me.Controls.Add(Me.Tb84)
        Me.Controls.Add(Me.Tb83)
        Me.Controls.Add(Me.Tb82)
        Me.Controls.Add(Me.Tb81)
        Me.Controls.Add(Me.Tb80)
        Me.Controls.Add(Me.Lb7)
        Me.Controls.Add(Me.Lb7079)
        Me.Controls.Add(Me.LbE7)
        Me.Controls.Add(Me.Lb79)
        Me.Controls.Add(Me.Lb78)
        Me.Controls.Add(Me.Lb77)
        Me.Controls.Add(Me.Lb76)
        Me.Controls.Add(Me.Lb75)
        Me.Controls.Add(Me.Lb74)
        Me.Controls.Add(Me.Lb73)
        Me.Controls.Add(Me.Lb72)
        Me.Controls.Add(Me.Lb71)
        Me.Controls.Add(Me.Lb70)
        Me.Controls.Add(Me.Tb7079)
        Me.Controls.Add(Me.TbE7)
        Me.Controls.Add(Me.Tb79)
        Me.Controls.Add(Me.Tb78)
        Me.Controls.Add(Me.Tb77)
        Me.Controls.Add(Me.Tb76)
        Me.Controls.Add(Me.Tb75)
        Me.Controls.Add(Me.Tb74)
        Me.Controls.Add(Me.Tb73)
        Me.Controls.Add(Me.Tb72)
        Me.Controls.Add(Me.Tb71)
        Me.Controls.Add(Me.Tb70)
        Me.Controls.Add(Me.Lb6)
        Me.Controls.Add(Me.Lb6069)
        Me.Controls.Add(Me.LbE6)
        Me.Controls.Add(Me.Lb69)
        Me.Controls.Add(Me.Lb68)
        Me.Controls.Add(Me.Lb67)
        Me.Controls.Add(Me.Lb66)
        Me.Controls.Add(Me.Lb65)
        Me.Controls.Add(Me.Lb64)
        Me.Controls.Add(Me.Lb63)
        Me.Controls.Add(Me.Lb62)
        Me.Controls.Add(Me.Lb61)
        Me.Controls.Add(Me.Lb60)
        Me.Controls.Add(Me.Tb6069)
        Me.Controls.Add(Me.TbE6)
        Me.Controls.Add(Me.Tb69)
        Me.Controls.Add(Me.Tb68)
        Me.Controls.Add(Me.Tb67)
        Me.Controls.Add(Me.Tb66)
        Me.Controls.Add(Me.Tb65)
        Me.Controls.Add(Me.Tb64)
        Me.Controls.Add(Me.Tb63)
        Me.Controls.Add(Me.Tb62)
        Me.Controls.Add(Me.Tb61)
        Me.Controls.Add(Me.Tb60)
        Me.Controls.Add(Me.Lb5)
        Me.Controls.Add(Me.Lb5059)
        Me.Controls.Add(Me.LbE5)
        Me.Controls.Add(Me.Lb59)
        Me.Controls.Add(Me.Lb58)
        Me.Controls.Add(Me.Lb57)
        Me.Controls.Add(Me.Lb56)
        Me.Controls.Add(Me.Lb55)
        Me.Controls.Add(Me.Lb54)
        Me.Controls.Add(Me.Lb53)
        Me.Controls.Add(Me.Lb52)
        Me.Controls.Add(Me.Lb51)
        Me.Controls.Add(Me.Lb50)
        Me.Controls.Add(Me.Tb5059)
        Me.Controls.Add(Me.TbE5)
        Me.Controls.Add(Me.Tb59)
        Me.Controls.Add(Me.Tb58)
        Me.Controls.Add(Me.Tb57)
        Me.Controls.Add(Me.Tb56)
        Me.Controls.Add(Me.Tb55)
        Me.Controls.Add(Me.Tb54)
        Me.Controls.Add(Me.Tb53)
        Me.Controls.Add(Me.Tb52)
        Me.Controls.Add(Me.Tb51)
        Me.Controls.Add(Me.Tb50)
        Me.Controls.Add(Me.Lb4)
        Me.Controls.Add(Me.Lb4049)
        Me.Controls.Add(Me.LbE4)
        Me.Controls.Add(Me.Lb49)
        Me.Controls.Add(Me.Lb48)
        Me.Controls.Add(Me.Lb47)
        Me.Controls.Add(Me.Lb46)
        Me.Controls.Add(Me.Lb45)
        Me.Controls.Add(Me.Lb44)
        Me.Controls.Add(Me.Lb43)
        Me.Controls.Add(Me.Lb42)
        Me.Controls.Add(Me.Lb41)
        Me.Controls.Add(Me.Lb40)
        Me.Controls.Add(Me.Tb4049)
        Me.Controls.Add(Me.TbE4)
        Me.Controls.Add(Me.Tb49)
        Me.Controls.Add(Me.Tb48)
        Me.Controls.Add(Me.Tb47)
        Me.Controls.Add(Me.Tb46)
        Me.Controls.Add(Me.Tb45)
        Me.Controls.Add(Me.Tb44)
        Me.Controls.Add(Me.Tb43)
        Me.Controls.Add(Me.Tb42)
        Me.Controls.Add(Me.Tb41)
        Me.Controls.Add(Me.Tb40)
        Me.Controls.Add(Me.Lb3)
        Me.Controls.Add(Me.Lb3039)
        Me.Controls.Add(Me.LbE3)
        Me.Controls.Add(Me.Lb39)
        Me.Controls.Add(Me.Lb38)
        Me.Controls.Add(Me.Lb37)
        Me.Controls.Add(Me.Lb36)
        Me.Controls.Add(Me.Lb35)
        Me.Controls.Add(Me.Lb34)
        Me.Controls.Add(Me.Lb33)
        Me.Controls.Add(Me.Lb32)
        Me.Controls.Add(Me.Lb31)
        Me.Controls.Add(Me.Lb30)
        Me.Controls.Add(Me.Tb3039)
        Me.Controls.Add(Me.TbE3)
        Me.Controls.Add(Me.Tb39)
        Me.Controls.Add(Me.Tb38)
        Me.Controls.Add(Me.Tb37)
        Me.Controls.Add(Me.Tb36)
        Me.Controls.Add(Me.Tb35)
        Me.Controls.Add(Me.Tb34)
        Me.Controls.Add(Me.Tb33)
        Me.Controls.Add(Me.Tb32)
        Me.Controls.Add(Me.Tb31)
        Me.Controls.Add(Me.Tb30)
        Me.Controls.Add(Me.Lb2)
        Me.Controls.Add(Me.Lb2029)
        Me.Controls.Add(Me.LbE2)
        Me.Controls.Add(Me.Lb29)
        Me.Controls.Add(Me.Lb28)
        Me.Controls.Add(Me.Lb27)
        Me.Controls.Add(Me.Lb26)
        Me.Controls.Add(Me.Lb25)
        Me.Controls.Add(Me.Lb24)
        Me.Controls.Add(Me.Lb23)
        Me.Controls.Add(Me.Lb22)
        Me.Controls.Add(Me.Lb21)
        Me.Controls.Add(Me.Lb20)
        Me.Controls.Add(Me.Tb2029)
        Me.Controls.Add(Me.TbE2)
        Me.Controls.Add(Me.Tb29)
        Me.Controls.Add(Me.Tb28)
        Me.Controls.Add(Me.Tb27)
        Me.Controls.Add(Me.Tb26)
        Me.Controls.Add(Me.Tb25)
        Me.Controls.Add(Me.Tb24)
        Me.Controls.Add(Me.Tb23)
        Me.Controls.Add(Me.Tb22)
        Me.Controls.Add(Me.Tb21)
        Me.Controls.Add(Me.Tb20)
        Me.Controls.Add(Me.Lb1)
        Me.Controls.Add(Me.Lb1019)
        Me.Controls.Add(Me.LbE1)
        Me.Controls.Add(Me.Lb19)
        Me.Controls.Add(Me.Lb18)
        Me.Controls.Add(Me.Lb17)
        Me.Controls.Add(Me.Lb16)
        Me.Controls.Add(Me.Lb15)
        Me.Controls.Add(Me.Lb14)
        Me.Controls.Add(Me.Lb13)
        Me.Controls.Add(Me.Lb12)
        Me.Controls.Add(Me.Lb11)
        Me.Controls.Add(Me.Lb10)
        Me.Controls.Add(Me.Tb1019)
        Me.Controls.Add(Me.TbE1)
        Me.Controls.Add(Me.Tb19)
        Me.Controls.Add(Me.Tb18)
        Me.Controls.Add(Me.Tb17)
        Me.Controls.Add(Me.Tb16)
        Me.Controls.Add(Me.Tb15)
        Me.Controls.Add(Me.Tb14)
        Me.Controls.Add(Me.Tb13)
        Me.Controls.Add(Me.Tb12)
        Me.Controls.Add(Me.Tb11)
        Me.Controls.Add(Me.Tb10)
        Me.Controls.Add(Me.Lb0)
        Me.Controls.Add(Me.Lb0009)
        Me.Controls.Add(Me.LbE0)
        Me.Controls.Add(Me.Lb09)
        Me.Controls.Add(Me.Lb08)
        Me.Controls.Add(Me.Lb07)
        Me.Controls.Add(Me.Lb06)
        Me.Controls.Add(Me.Lb05)
        Me.Controls.Add(Me.Lb04)
        Me.Controls.Add(Me.Lb03)
        Me.Controls.Add(Me.Lb02)
        Me.Controls.Add(Me.Lb01)
        Me.Controls.Add(Me.Lb00)
        Me.Controls.Add(Me.Tb0009)
        Me.Controls.Add(Me.TbE0)
        Me.Controls.Add(Me.Tb09)
        Me.Controls.Add(Me.Tb08)
        Me.Controls.Add(Me.Tb07)
        Me.Controls.Add(Me.Tb06)
        Me.Controls.Add(Me.Tb05)
        Me.Controls.Add(Me.Tb04)
        Me.Controls.Add(Me.Tb03)
        Me.Controls.Add(Me.Tb02)
        Me.Controls.Add(Me.Tb01)
        Me.Controls.Add(Me.Tb00)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BtnStart)
        Me.Controls.Add(Me.PnlTSN)
        Me.Controls.Add(Me.CbDrawTime)
        Me.Controls.Add(Me.LbAgentName)
        Me.Controls.Add(Me.LbAgentId)
        Me.Controls.Add(Me.LbAgentIdLabel)
        Me.Controls.Add(Me.LbDrawTimeLabel)
        Me.Controls.Add(Me.LbTime)
        Me.Controls.Add(Me.LbTimeLeft)
        Me.Controls.Add(Me.LbTimeLeftLabel)
        Me.Controls.Add(Me.LbPhone)
        Me.Controls.Add(Me.CkbNoAnimation)
        Me.Controls.Add(Me.lbNoAnimation)
        Me.Controls.Add(Me.PbLogo)
        Me.Controls.Add(Me.BtnLP)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "FrmGame"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmGame"
        CType(Me.PbLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PnlResultPanelContainer.ResumeLayout(False)
        Me.PnlResultPanel.ResumeLayout(False)
        Me.PnlResultPanel.PerformLayout()
        Me.PnlTSN.ResumeLayout(False)
        Me.PnlTSN.PerformLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
