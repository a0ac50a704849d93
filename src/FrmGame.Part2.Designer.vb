Partial Class FrmGame
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.LbStardigitLabel.TabIndex = 11
        Me.LbStardigitLabel.Text = "STARDIGIT"
        'Tb00
        Me.Tb00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb00.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb00.Location = New System.Drawing.Point(45, 120)
        Me.Tb00.MaxLength = 2
        Me.Tb00.Name = "Tb00"
        Me.Tb00.Size = New System.Drawing.Size(52, 34)
        Me.Tb00.TabIndex = 0
        Me.Tb00.Tag = "0"
        Me.Tb00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb01
        Me.Tb01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb01.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb01.Location = New System.Drawing.Point(114, 120)
        Me.Tb01.MaxLength = 2
        Me.Tb01.Name = "Tb01"
        Me.Tb01.Size = New System.Drawing.Size(52, 34)
        Me.Tb01.TabIndex = 1
        Me.Tb01.Tag = "1"
        Me.Tb01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb02
        Me.Tb02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb02.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb02.Location = New System.Drawing.Point(183, 120)
        Me.Tb02.MaxLength = 2
        Me.Tb02.Name = "Tb02"
        Me.Tb02.Size = New System.Drawing.Size(52, 34)
        Me.Tb02.TabIndex = 2
        Me.Tb02.Tag = "2"
        Me.Tb02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb03
        Me.Tb03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb03.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb03.Location = New System.Drawing.Point(252, 120)
        Me.Tb03.MaxLength = 2
        Me.Tb03.Name = "Tb03"
        Me.Tb03.Size = New System.Drawing.Size(52, 34)
        Me.Tb03.TabIndex = 3
        Me.Tb03.Tag = "3"
        Me.Tb03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb04
        Me.Tb04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb04.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb04.Location = New System.Drawing.Point(321, 120)
        Me.Tb04.MaxLength = 2
        Me.Tb04.Name = "Tb04"
        Me.Tb04.Size = New System.Drawing.Size(52, 34)
        Me.Tb04.TabIndex = 4
        Me.Tb04.Tag = "4"
        Me.Tb04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb05
        Me.Tb05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb05.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb05.Location = New System.Drawing.Point(390, 120)
        Me.Tb05.MaxLength = 2
        Me.Tb05.Name = "Tb05"
        Me.Tb05.Size = New System.Drawing.Size(52, 34)
        Me.Tb05.TabIndex = 5
        Me.Tb05.Tag = "5"
        Me.Tb05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb06
        Me.Tb06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb06.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb06.Location = New System.Drawing.Point(459, 120)
        Me.Tb06.MaxLength = 2
        Me.Tb06.Name = "Tb06"
        Me.Tb06.Size = New System.Drawing.Size(52, 34)
        Me.Tb06.TabIndex = 6
        Me.Tb06.Tag = "6"
        Me.Tb06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb07
        Me.Tb07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb07.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb07.Location = New System.Drawing.Point(528, 120)
        Me.Tb07.MaxLength = 2
        Me.Tb07.Name = "Tb07"
        Me.Tb07.Size = New System.Drawing.Size(52, 34)
        Me.Tb07.TabIndex = 7
        Me.Tb07.Tag = "7"
        Me.Tb07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb08
        Me.Tb08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb08.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb08.Location = New System.Drawing.Point(597, 120)
        Me.Tb08.MaxLength = 2
        Me.Tb08.Name = "Tb08"
        Me.Tb08.Size = New System.Drawing.Size(52, 34)
        Me.Tb08.TabIndex = 8
        Me.Tb08.Tag = "8"
        Me.Tb08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb09
        Me.Tb09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb09.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb09.Location = New System.Drawing.Point(666, 120)
        Me.Tb09.MaxLength = 2
        Me.Tb09.Name = "Tb09"
        Me.Tb09.Size = New System.Drawing.Size(52, 34)
        Me.Tb09.TabIndex = 9
        Me.Tb09.Tag = "9"
        Me.Tb09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TbE0
        Me.TbE0.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.TbE0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbE0.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbE0.Location = New System.Drawing.Point(45, 690)
        Me.TbE0.MaxLength = 2
        Me.TbE0.Name = "TbE0"
        Me.TbE0.Size = New System.Drawing.Size(52, 34)
        Me.TbE0.TabIndex = 10
        Me.TbE0.Tag = "0"
        Me.TbE0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb0009
        Me.Tb0009.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Tb0009.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb0009.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb0009.Location = New System.Drawing.Point(736, 120)
        Me.Tb0009.MaxLength = 2
        Me.Tb0009.Name = "Tb0009"
        Me.Tb0009.Size = New System.Drawing.Size(44, 34)
        Me.Tb0009.TabIndex = 11
        Me.Tb0009.Tag = "9"
        Me.Tb0009.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Lb00
        Me.Lb00.AutoSize = True
        Me.Lb00.BackColor = System.Drawing.Color.Transparent
        Me.Lb00.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb00.ForeColor = System.Drawing.Color.White
        Me.Lb00.Location = New System.Drawing.Point(55, 93)
        Me.Lb00.Name = "Lb00"
        Me.Lb00.Size = New System.Drawing.Size(34, 26)
        Me.Lb00.TabIndex = 36
        Me.Lb00.Text = "00"
        'Lb01
        Me.Lb01.AutoSize = True
        Me.Lb01.BackColor = System.Drawing.Color.Transparent
        Me.Lb01.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb01.ForeColor = System.Drawing.Color.White
        Me.Lb01.Location = New System.Drawing.Point(125, 93)
        Me.Lb01.Name = "Lb01"
        Me.Lb01.Size = New System.Drawing.Size(34, 26)
        Me.Lb01.TabIndex = 37
        Me.Lb01.Text = "01"
        'Lb02
        Me.Lb02.AutoSize = True
        Me.Lb02.BackColor = System.Drawing.Color.Transparent
        Me.Lb02.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb02.ForeColor = System.Drawing.Color.White
        Me.Lb02.Location = New System.Drawing.Point(190, 93)
        Me.Lb02.Name = "Lb02"
        Me.Lb02.Size = New System.Drawing.Size(34, 26)
        Me.Lb02.TabIndex = 38
        Me.Lb02.Text = "02"
        'Lb03
        Me.Lb03.AutoSize = True
        Me.Lb03.BackColor = System.Drawing.Color.Transparent
        Me.Lb03.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb03.ForeColor = System.Drawing.Color.White
        Me.Lb03.Location = New System.Drawing.Point(263, 93)
        Me.Lb03.Name = "Lb03"
        Me.Lb03.Size = New System.Drawing.Size(34, 26)
        Me.Lb03.TabIndex = 39
        Me.Lb03.Text = "03"
        'Lb04
        Me.Lb04.AutoSize = True
        Me.Lb04.BackColor = System.Drawing.Color.Transparent
        Me.Lb04.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb04.ForeColor = System.Drawing.Color.White
        Me.Lb04.Location = New System.Drawing.Point(333, 93)
        Me.Lb04.Name = "Lb04"
        Me.Lb04.Size = New System.Drawing.Size(34, 26)
        Me.Lb04.TabIndex = 40
        Me.Lb04.Text = "04"
        'Lb05
        Me.Lb05.AutoSize = True
        Me.Lb05.BackColor = System.Drawing.Color.Transparent
        Me.Lb05.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb05.ForeColor = System.Drawing.Color.White
        Me.Lb05.Location = New System.Drawing.Point(403, 93)
        Me.Lb05.Name = "Lb05"
        Me.Lb05.Size = New System.Drawing.Size(34, 26)
        Me.Lb05.TabIndex = 41
        Me.Lb05.Text = "05"
        'Lb06
        Me.Lb06.AutoSize = True
        Me.Lb06.BackColor = System.Drawing.Color.Transparent
        Me.Lb06.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb06.ForeColor = System.Drawing.Color.White
        Me.Lb06.Location = New System.Drawing.Point(472, 93)
        Me.Lb06.Name = "Lb06"
        Me.Lb06.Size = New System.Drawing.Size(34, 26)
        Me.Lb06.TabIndex = 42
        Me.Lb06.Text = "06"
        'Lb07
        Me.Lb07.AutoSize = True
        Me.Lb07.BackColor = System.Drawing.Color.Transparent
        Me.Lb07.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb07.ForeColor = System.Drawing.Color.White
        Me.Lb07.Location = New System.Drawing.Point(539, 93)
        Me.Lb07.Name = "Lb07"
        Me.Lb07.Size = New System.Drawing.Size(34, 26)
        Me.Lb07.TabIndex = 43
        Me.Lb07.Text = "07"
        'Lb08
        Me.Lb08.AutoSize = True
        Me.Lb08.BackColor = System.Drawing.Color.Transparent
        Me.Lb08.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb08.ForeColor = System.Drawing.Color.White
        Me.Lb08.Location = New System.Drawing.Point(610, 93)
        Me.Lb08.Name = "Lb08"
        Me.Lb08.Size = New System.Drawing.Size(34, 26)
        Me.Lb08.TabIndex = 44
        Me.Lb08.Text = "08"
        'Lb09
        Me.Lb09.AutoSize = True
        Me.Lb09.BackColor = System.Drawing.Color.Transparent
        Me.Lb09.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb09.ForeColor = System.Drawing.Color.White
        Me.Lb09.Location = New System.Drawing.Point(678, 93)
        Me.Lb09.Name = "Lb09"
        Me.Lb09.Size = New System.Drawing.Size(34, 26)
        Me.Lb09.TabIndex = 45
        Me.Lb09.Text = "09"
        'LbE0
        Me.LbE0.AutoSize = True
        Me.LbE0.BackColor = System.Drawing.Color.Transparent
        Me.LbE0.Font = New System.Drawing.Font("Times New Roman", 14.14286!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbE0.ForeColor = System.Drawing.Color.White
        Me.LbE0.Location = New System.Drawing.Point(41, 667)
        Me.LbE0.Name = "LbE0"
        Me.LbE0.Size = New System.Drawing.Size(65, 26)
        Me.LbE0.TabIndex = 46
        Me.LbE0.Text = "ALL0"
        'Lb0009
        Me.Lb0009.AutoSize = True
        Me.Lb0009.BackColor = System.Drawing.Color.Transparent
        Me.Lb0009.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb0009.ForeColor = System.Drawing.Color.White
        Me.Lb0009.Location = New System.Drawing.Point(729, 93)
        Me.Lb0009.Name = "Lb0009"
        Me.Lb0009.Size = New System.Drawing.Size(64, 26)
        Me.Lb0009.TabIndex = 47
        Me.Lb0009.Text = "00-09"
        'Lb0
        Me.Lb0.AutoSize = True
        Me.Lb0.BackColor = System.Drawing.Color.Transparent
        Me.Lb0.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb0.ForeColor = System.Drawing.Color.White
        Me.Lb0.Location = New System.Drawing.Point(8, 126)
        Me.Lb0.Name = "Lb0"
        Me.Lb0.Size = New System.Drawing.Size(23, 26)
        Me.Lb0.TabIndex = 48
        Me.Lb0.Text = "0"
        'Lb1
        Me.Lb1.AutoSize = True
        Me.Lb1.BackColor = System.Drawing.Color.Transparent
        Me.Lb1.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb1.ForeColor = System.Drawing.Color.White
        Me.Lb1.Location = New System.Drawing.Point(8, 184)
        Me.Lb1.Name = "Lb1"
        Me.Lb1.Size = New System.Drawing.Size(23, 26)
        Me.Lb1.TabIndex = 73
        Me.Lb1.Text = "1"
        'Lb1019
        Me.Lb1019.AutoSize = True
        Me.Lb1019.BackColor = System.Drawing.Color.Transparent
        Me.Lb1019.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb1019.ForeColor = System.Drawing.Color.White
        Me.Lb1019.Location = New System.Drawing.Point(729, 154)
        Me.Lb1019.Name = "Lb1019"
        Me.Lb1019.Size = New System.Drawing.Size(64, 26)
        Me.Lb1019.TabIndex = 72
        Me.Lb1019.Text = "10-19"
        'LbE1
        Me.LbE1.AutoSize = True
        Me.LbE1.BackColor = System.Drawing.Color.Transparent
        Me.LbE1.Font = New System.Drawing.Font("Times New Roman", 14.14286!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbE1.ForeColor = System.Drawing.Color.White
        Me.LbE1.Location = New System.Drawing.Point(110, 667)
        Me.LbE1.Name = "LbE1"
        Me.LbE1.Size = New System.Drawing.Size(65, 26)
        Me.LbE1.TabIndex = 71
        Me.LbE1.Text = "ALL1"
        'Lb19
        Me.Lb19.AutoSize = True
        Me.Lb19.BackColor = System.Drawing.Color.Transparent
        Me.Lb19.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb19.ForeColor = System.Drawing.Color.White
        Me.Lb19.Location = New System.Drawing.Point(678, 154)
        Me.Lb19.Name = "Lb19"
        Me.Lb19.Size = New System.Drawing.Size(34, 26)
        Me.Lb19.TabIndex = 70
        Me.Lb19.Text = "19"
        'Lb18
        Me.Lb18.AutoSize = True
        Me.Lb18.BackColor = System.Drawing.Color.Transparent
        Me.Lb18.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb18.ForeColor = System.Drawing.Color.White
        Me.Lb18.Location = New System.Drawing.Point(610, 154)
        Me.Lb18.Name = "Lb18"
        Me.Lb18.Size = New System.Drawing.Size(34, 26)
        Me.Lb18.TabIndex = 69
        Me.Lb18.Text = "18"
        'Lb17
        Me.Lb17.AutoSize = True
        Me.Lb17.BackColor = System.Drawing.Color.Transparent
        Me.Lb17.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb17.ForeColor = System.Drawing.Color.White
        Me.Lb17.Location = New System.Drawing.Point(539, 154)
        Me.Lb17.Name = "Lb17"
        Me.Lb17.Size = New System.Drawing.Size(34, 26)
        Me.Lb17.TabIndex = 68
        Me.Lb17.Text = "17"
        'Lb16
        Me.Lb16.AutoSize = True
        Me.Lb16.BackColor = System.Drawing.Color.Transparent
        Me.Lb16.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb16.ForeColor = System.Drawing.Color.White
        Me.Lb16.Location = New System.Drawing.Point(472, 154)
        Me.Lb16.Name = "Lb16"
        Me.Lb16.Size = New System.Drawing.Size(34, 26)
        Me.Lb16.TabIndex = 67
        Me.Lb16.Text = "16"
        'Lb15
        Me.Lb15.AutoSize = True
        Me.Lb15.BackColor = System.Drawing.Color.Transparent
        Me.Lb15.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb15.ForeColor = System.Drawing.Color.White
        Me.Lb15.Location = New System.Drawing.Point(403, 154)
        Me.Lb15.Name = "Lb15"
        Me.Lb15.Size = New System.Drawing.Size(34, 26)
        Me.Lb15.TabIndex = 66
        Me.Lb15.Text = "15"
        'Lb14
        Me.Lb14.AutoSize = True
        Me.Lb14.BackColor = System.Drawing.Color.Transparent
        Me.Lb14.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb14.ForeColor = System.Drawing.Color.White
        Me.Lb14.Location = New System.Drawing.Point(333, 154)
        Me.Lb14.Name = "Lb14"
        Me.Lb14.Size = New System.Drawing.Size(34, 26)
        Me.Lb14.TabIndex = 65
        Me.Lb14.Text = "14"
        'Lb13
        Me.Lb13.AutoSize = True
        Me.Lb13.BackColor = System.Drawing.Color.Transparent
        Me.Lb13.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb13.ForeColor = System.Drawing.Color.White
        Me.Lb13.Location = New System.Drawing.Point(263, 154)
        Me.Lb13.Name = "Lb13"
        Me.Lb13.Size = New System.Drawing.Size(34, 26)
        Me.Lb13.TabIndex = 64
        Me.Lb13.Text = "13"
        'Lb12
        Me.Lb12.AutoSize = True
        Me.Lb12.BackColor = System.Drawing.Color.Transparent
        Me.Lb12.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb12.ForeColor = System.Drawing.Color.White
        Me.Lb12.Location = New System.Drawing.Point(190, 154)
        Me.Lb12.Name = "Lb12"
        Me.Lb12.Size = New System.Drawing.Size(34, 26)
        Me.Lb12.TabIndex = 63
        Me.Lb12.Text = "12"
        'Lb11
        Me.Lb11.AutoSize = True
        Me.Lb11.BackColor = System.Drawing.Color.Transparent
        Me.Lb11.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb11.ForeColor = System.Drawing.Color.White
        Me.Lb11.Location = New System.Drawing.Point(124, 154)
        Me.Lb11.Name = "Lb11"
        Me.Lb11.Size = New System.Drawing.Size(33, 26)
        Me.Lb11.TabIndex = 62
        Me.Lb11.Text = "11"
        'Lb10
        Me.Lb10.AutoSize = True
        Me.Lb10.BackColor = System.Drawing.Color.Transparent
        Me.Lb10.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb10.ForeColor = System.Drawing.Color.White
        Me.Lb10.Location = New System.Drawing.Point(55, 154)
        Me.Lb10.Name = "Lb10"
        Me.Lb10.Size = New System.Drawing.Size(34, 26)
        Me.Lb10.TabIndex = 61
        Me.Lb10.Text = "10"
        'Tb1019
        Me.Tb1019.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Tb1019.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb1019.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb1019.Location = New System.Drawing.Point(736, 179)
        Me.Tb1019.MaxLength = 2
        Me.Tb1019.Name = "Tb1019"
        Me.Tb1019.Size = New System.Drawing.Size(44, 34)
        Me.Tb1019.TabIndex = 23
        Me.Tb1019.Tag = "1019"
        Me.Tb1019.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TbE1
        Me.TbE1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.TbE1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbE1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbE1.Location = New System.Drawing.Point(114, 690)
        Me.TbE1.MaxLength = 2
        Me.TbE1.Name = "TbE1"
        Me.TbE1.Size = New System.Drawing.Size(52, 34)
        Me.TbE1.TabIndex = 22
        Me.TbE1.Tag = "1"
        Me.TbE1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb19
        Me.Tb19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb19.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb19.Location = New System.Drawing.Point(666, 179)
        Me.Tb19.MaxLength = 2
        Me.Tb19.Name = "Tb19"
        Me.Tb19.Size = New System.Drawing.Size(52, 34)
        Me.Tb19.TabIndex = 21
        Me.Tb19.Tag = "19"
        Me.Tb19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb18
        Me.Tb18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb18.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb18.Location = New System.Drawing.Point(597, 179)
        Me.Tb18.MaxLength = 2
        Me.Tb18.Name = "Tb18"
        Me.Tb18.Size = New System.Drawing.Size(52, 34)
        Me.Tb18.TabIndex = 20
        Me.Tb18.Tag = "18"
        Me.Tb18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb17
        Me.Tb17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb17.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb17.Location = New System.Drawing.Point(528, 179)
        Me.Tb17.MaxLength = 2
        Me.Tb17.Name = "Tb17"
        Me.Tb17.Size = New System.Drawing.Size(52, 34)
        Me.Tb17.TabIndex = 19
        Me.Tb17.Tag = "17"
        Me.Tb17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb16
        Me.Tb16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb16.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb16.Location = New System.Drawing.Point(459, 179)
        Me.Tb16.MaxLength = 2
        Me.Tb16.Name = "Tb16"
        Me.Tb16.Size = New System.Drawing.Size(52, 34)
        Me.Tb16.TabIndex = 18
        Me.Tb16.Tag = "16"
        Me.Tb16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb15
        Me.Tb15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb15.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb15.Location = New System.Drawing.Point(390, 179)
        Me.Tb15.MaxLength = 2
        Me.Tb15.Name = "Tb15"
        Me.Tb15.Size = New System.Drawing.Size(52, 34)
        Me.Tb15.TabIndex = 17
        Me.Tb15.Tag = "15"
        Me.Tb15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb14
        Me.Tb14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb14.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb14.Location = New System.Drawing.Point(321, 179)
        Me.Tb14.MaxLength = 2
        Me.Tb14.Name = "Tb14"
        Me.Tb14.Size = New System.Drawing.Size(52, 34)
        Me.Tb14.TabIndex = 16
        Me.Tb14.Tag = "14"
        Me.Tb14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb13
        Me.Tb13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb13.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb13.Location = New System.Drawing.Point(252, 179)
        Me.Tb13.MaxLength = 2
        Me.Tb13.Name = "Tb13"
        Me.Tb13.Size = New System.Drawing.Size(52, 34)
        Me.Tb13.TabIndex = 15
        Me.Tb13.Tag = "13"
        Me.Tb13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb12
        Me.Tb12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb12.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb12.Location = New System.Drawing.Point(183, 179)
        Me.Tb12.MaxLength = 2
        Me.Tb12.Name = "Tb12"
        Me.Tb12.Size = New System.Drawing.Size(52, 34)
        Me.Tb12.TabIndex = 14
        Me.Tb12.Tag = "12"
        Me.Tb12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb11
        Me.Tb11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb11.Location = New System.Drawing.Point(114, 179)
        Me.Tb11.MaxLength = 2
        Me.Tb11.Name = "Tb11"
        Me.Tb11.Size = New System.Drawing.Size(52, 34)
        Me.Tb11.TabIndex = 13
        Me.Tb11.Tag = "11"
        Me.Tb11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb10
        Me.Tb10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb10.Location = New System.Drawing.Point(45, 179)
        Me.Tb10.MaxLength = 2
        Me.Tb10.Name = "Tb10"
        Me.Tb10.Size = New System.Drawing.Size(52, 34)
        Me.Tb10.TabIndex = 12
        Me.Tb10.Tag = "10"
        Me.Tb10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Lb2
        Me.Lb2.AutoSize = True
        Me.Lb2.BackColor = System.Drawing.Color.Transparent
        Me.Lb2.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb2.ForeColor = System.Drawing.Color.White
        Me.Lb2.Location = New System.Drawing.Point(8, 241)
        Me.Lb2.Name = "Lb2"
        Me.Lb2.Size = New System.Drawing.Size(23, 26)
        Me.Lb2.TabIndex = 98
        Me.Lb2.Text = "2"
        'Lb2029
        Me.Lb2029.AutoSize = True
        Me.Lb2029.BackColor = System.Drawing.Color.Transparent
        Me.Lb2029.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb2029.ForeColor = System.Drawing.Color.White
        Me.Lb2029.Location = New System.Drawing.Point(729, 213)
        Me.Lb2029.Name = "Lb2029"
        Me.Lb2029.Size = New System.Drawing.Size(64, 26)
        Me.Lb2029.TabIndex = 97
        Me.Lb2029.Text = "20-29"
        'LbE2
        Me.LbE2.AutoSize = True
        Me.LbE2.BackColor = System.Drawing.Color.Transparent
        Me.LbE2.Font = New System.Drawing.Font("Times New Roman", 14.14286!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbE2.ForeColor = System.Drawing.Color.White
        Me.LbE2.Location = New System.Drawing.Point(179, 667)
        Me.LbE2.Name = "LbE2"
        Me.LbE2.Size = New System.Drawing.Size(65, 26)
        Me.LbE2.TabIndex = 96
        Me.LbE2.Text = "ALL2"
        'Lb29
        Me.Lb29.AutoSize = True
        Me.Lb29.BackColor = System.Drawing.Color.Transparent
        Me.Lb29.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb29.ForeColor = System.Drawing.Color.White
        Me.Lb29.Location = New System.Drawing.Point(676, 212)
        Me.Lb29.Name = "Lb29"
        Me.Lb29.Size = New System.Drawing.Size(34, 26)
        Me.Lb29.TabIndex = 95
        Me.Lb29.Text = "29"
        'Lb28
        Me.Lb28.AutoSize = True
        Me.Lb28.BackColor = System.Drawing.Color.Transparent
        Me.Lb28.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb28.ForeColor = System.Drawing.Color.White
        Me.Lb28.Location = New System.Drawing.Point(607, 212)
        Me.Lb28.Name = "Lb28"
        Me.Lb28.Size = New System.Drawing.Size(34, 26)
        Me.Lb28.TabIndex = 94
        Me.Lb28.Text = "28"
        'Lb27
        Me.Lb27.AutoSize = True
        Me.Lb27.BackColor = System.Drawing.Color.Transparent
        Me.Lb27.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb27.ForeColor = System.Drawing.Color.White
        Me.Lb27.Location = New System.Drawing.Point(538, 212)
        Me.Lb27.Name = "Lb27"
        Me.Lb27.Size = New System.Drawing.Size(34, 26)
        Me.Lb27.TabIndex = 93
        Me.Lb27.Text = "27"
        'Lb26
        Me.Lb26.AutoSize = True
        Me.Lb26.BackColor = System.Drawing.Color.Transparent
        Me.Lb26.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb26.ForeColor = System.Drawing.Color.White
        Me.Lb26.Location = New System.Drawing.Point(469, 212)
        Me.Lb26.Name = "Lb26"
        Me.Lb26.Size = New System.Drawing.Size(34, 26)
        Me.Lb26.TabIndex = 92
        Me.Lb26.Text = "26"
        'Lb25
        Me.Lb25.AutoSize = True
        Me.Lb25.BackColor = System.Drawing.Color.Transparent
        Me.Lb25.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb25.ForeColor = System.Drawing.Color.White
        Me.Lb25.Location = New System.Drawing.Point(400, 212)
        Me.Lb25.Name = "Lb25"
        Me.Lb25.Size = New System.Drawing.Size(34, 26)
        Me.Lb25.TabIndex = 91
        Me.Lb25.Text = "25"
        'Lb24
        Me.Lb24.AutoSize = True
        Me.Lb24.BackColor = System.Drawing.Color.Transparent
        Me.Lb24.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb24.ForeColor = System.Drawing.Color.White
        Me.Lb24.Location = New System.Drawing.Point(331, 212)
        Me.Lb24.Name = "Lb24"
        Me.Lb24.Size = New System.Drawing.Size(34, 26)
        Me.Lb24.TabIndex = 90
        Me.Lb24.Text = "24"
        'Lb23
        Me.Lb23.AutoSize = True
        Me.Lb23.BackColor = System.Drawing.Color.Transparent
        Me.Lb23.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb23.ForeColor = System.Drawing.Color.White
        Me.Lb23.Location = New System.Drawing.Point(262, 212)
        Me.Lb23.Name = "Lb23"
        Me.Lb23.Size = New System.Drawing.Size(34, 26)
        Me.Lb23.TabIndex = 89
        Me.Lb23.Text = "23"
        'Lb22
        Me.Lb22.AutoSize = True
        Me.Lb22.BackColor = System.Drawing.Color.Transparent
        Me.Lb22.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb22.ForeColor = System.Drawing.Color.White
        Me.Lb22.Location = New System.Drawing.Point(193, 212)
        Me.Lb22.Name = "Lb22"
        Me.Lb22.Size = New System.Drawing.Size(34, 26)
        Me.Lb22.TabIndex = 88
        Me.Lb22.Text = "22"
        'Lb21
        Me.Lb21.AutoSize = True
        Me.Lb21.BackColor = System.Drawing.Color.Transparent
        Me.Lb21.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb21.ForeColor = System.Drawing.Color.White
        Me.Lb21.Location = New System.Drawing.Point(124, 212)
        Me.Lb21.Name = "Lb21"
        Me.Lb21.Size = New System.Drawing.Size(34, 26)
        Me.Lb21.TabIndex = 87
        Me.Lb21.Text = "21"
        'Lb20
        Me.Lb20.AutoSize = True
        Me.Lb20.BackColor = System.Drawing.Color.Transparent
        Me.Lb20.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb20.ForeColor = System.Drawing.Color.White
        Me.Lb20.Location = New System.Drawing.Point(55, 212)
        Me.Lb20.Name = "Lb20"
        Me.Lb20.Size = New System.Drawing.Size(34, 26)
        Me.Lb20.TabIndex = 86
        Me.Lb20.Text = "20"
        'Tb2029
        Me.Tb2029.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Tb2029.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb2029.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb2029.Location = New System.Drawing.Point(736, 236)
        Me.Tb2029.MaxLength = 2
        Me.Tb2029.Name = "Tb2029"
        Me.Tb2029.Size = New System.Drawing.Size(44, 34)
        Me.Tb2029.TabIndex = 35
        Me.Tb2029.Tag = "2029"
        Me.Tb2029.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TbE2
        Me.TbE2.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.TbE2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbE2.Location = New System.Drawing.Point(183, 690)
        Me.TbE2.MaxLength = 2
        Me.TbE2.Name = "TbE2"
        Me.TbE2.Size = New System.Drawing.Size(52, 34)
        Me.TbE2.TabIndex = 34
        Me.TbE2.Tag = "2"
        Me.TbE2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb29
        Me.Tb29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb29.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb29.Location = New System.Drawing.Point(666, 236)
        Me.Tb29.MaxLength = 2
        Me.Tb29.Name = "Tb29"
        Me.Tb29.Size = New System.Drawing.Size(52, 34)
        Me.Tb29.TabIndex = 33
        Me.Tb29.Tag = "29"
        Me.Tb29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb28
        Me.Tb28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb28.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb28.Location = New System.Drawing.Point(597, 236)
        Me.Tb28.MaxLength = 2
        Me.Tb28.Name = "Tb28"
        Me.Tb28.Size = New System.Drawing.Size(52, 34)
        Me.Tb28.TabIndex = 32
        Me.Tb28.Tag = "28"
        Me.Tb28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb27
        Me.Tb27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb27.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb27.Location = New System.Drawing.Point(528, 236)
        Me.Tb27.MaxLength = 2
        Me.Tb27.Name = "Tb27"
        Me.Tb27.Size = New System.Drawing.Size(52, 34)
        Me.Tb27.TabIndex = 31
        Me.Tb27.Tag = "27"
        Me.Tb27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb26
        Me.Tb26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb26.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb26.Location = New System.Drawing.Point(459, 236)
        Me.Tb26.MaxLength = 2
        Me.Tb26.Name = "Tb26"
        Me.Tb26.Size = New System.Drawing.Size(52, 34)
        Me.Tb26.TabIndex = 30
        Me.Tb26.Tag = "26"
        Me.Tb26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb25
        Me.Tb25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb25.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb25.Location = New System.Drawing.Point(390, 236)
        Me.Tb25.MaxLength = 2
        Me.Tb25.Name = "Tb25"
        Me.Tb25.Size = New System.Drawing.Size(52, 34)
        Me.Tb25.TabIndex = 29
        Me.Tb25.Tag = "25"
        Me.Tb25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb24
        Me.Tb24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb24.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb24.Location = New System.Drawing.Point(321, 236)
        Me.Tb24.MaxLength = 2
        Me.Tb24.Name = "Tb24"
        Me.Tb24.Size = New System.Drawing.Size(52, 34)
        Me.Tb24.TabIndex = 28
        Me.Tb24.Tag = "24"
        Me.Tb24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb23
        Me.Tb23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb23.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb23.Location = New System.Drawing.Point(252, 236)
        Me.Tb23.MaxLength = 2
        Me.Tb23.Name = "Tb23"
        Me.Tb23.Size = New System.Drawing.Size(52, 34)
        Me.Tb23.TabIndex = 27
        Me.Tb23.Tag = "23"
        Me.Tb23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb22
        Me.Tb22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb22.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb22.Location = New System.Drawing.Point(183, 236)
        Me.Tb22.MaxLength = 2
        Me.Tb22.Name = "Tb22"
        Me.Tb22.Size = New System.Drawing.Size(52, 34)
        Me.Tb22.TabIndex = 26
        Me.Tb22.Tag = "22"
        Me.Tb22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb21
        Me.Tb21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb21.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb21.Location = New System.Drawing.Point(114, 236)
        Me.Tb21.MaxLength = 2
        Me.Tb21.Name = "Tb21"
        Me.Tb21.Size = New System.Drawing.Size(52, 34)
        Me.Tb21.TabIndex = 25
        Me.Tb21.Tag = "21"
        Me.Tb21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb20
        Me.Tb20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb20.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb20.Location = New System.Drawing.Point(45, 236)
        Me.Tb20.MaxLength = 2
        Me.Tb20.Name = "Tb20"
        Me.Tb20.Size = New System.Drawing.Size(52, 34)
        Me.Tb20.TabIndex = 24
        Me.Tb20.Tag = "20"
        Me.Tb20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Lb3
        Me.Lb3.AutoSize = True
        Me.Lb3.BackColor = System.Drawing.Color.Transparent
        Me.Lb3.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb3.ForeColor = System.Drawing.Color.White
        Me.Lb3.Location = New System.Drawing.Point(8, 299)
        Me.Lb3.Name = "Lb3"
        Me.Lb3.Size = New System.Drawing.Size(23, 26)
        Me.Lb3.TabIndex = 123
        Me.Lb3.Text = "3"
        'Lb3039
        Me.Lb3039.AutoSize = True
        Me.Lb3039.BackColor = System.Drawing.Color.Transparent
        Me.Lb3039.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb3039.ForeColor = System.Drawing.Color.White
        Me.Lb3039.Location = New System.Drawing.Point(729, 270)
        Me.Lb3039.Name = "Lb3039"
        Me.Lb3039.Size = New System.Drawing.Size(64, 26)
        Me.Lb3039.TabIndex = 122
        Me.Lb3039.Text = "30-39"
        'LbE3
        Me.LbE3.AutoSize = True
        Me.LbE3.BackColor = System.Drawing.Color.Transparent
        Me.LbE3.Font = New System.Drawing.Font("Times New Roman", 14.14286!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbE3.ForeColor = System.Drawing.Color.White
        Me.LbE3.Location = New System.Drawing.Point(248, 667)
        Me.LbE3.Name = "LbE3"
        Me.LbE3.Size = New System.Drawing.Size(65, 26)
        Me.LbE3.TabIndex = 121
        Me.LbE3.Text = "ALL3"
        'Lb39
        Me.Lb39.AutoSize = True
        Me.Lb39.BackColor = System.Drawing.Color.Transparent
        Me.Lb39.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb39.ForeColor = System.Drawing.Color.White
        Me.Lb39.Location = New System.Drawing.Point(676, 269)
        Me.Lb39.Name = "Lb39"
        Me.Lb39.Size = New System.Drawing.Size(34, 26)
        Me.Lb39.TabIndex = 120
        Me.Lb39.Text = "39"
        'Lb38
        Me.Lb38.AutoSize = True
        Me.Lb38.BackColor = System.Drawing.Color.Transparent
        Me.Lb38.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb38.ForeColor = System.Drawing.Color.White
        Me.Lb38.Location = New System.Drawing.Point(607, 269)
        Me.Lb38.Name = "Lb38"
        Me.Lb38.Size = New System.Drawing.Size(34, 26)
        Me.Lb38.TabIndex = 119
        Me.Lb38.Text = "38"
        'Lb37
        Me.Lb37.AutoSize = True
        Me.Lb37.BackColor = System.Drawing.Color.Transparent
        Me.Lb37.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb37.ForeColor = System.Drawing.Color.White
        Me.Lb37.Location = New System.Drawing.Point(538, 269)
        Me.Lb37.Name = "Lb37"
        Me.Lb37.Size = New System.Drawing.Size(34, 26)
        Me.Lb37.TabIndex = 118
        Me.Lb37.Text = "37"
        'Lb36
        Me.Lb36.AutoSize = True
        Me.Lb36.BackColor = System.Drawing.Color.Transparent
        Me.Lb36.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb36.ForeColor = System.Drawing.Color.White
        Me.Lb36.Location = New System.Drawing.Point(469, 269)
        Me.Lb36.Name = "Lb36"
        Me.Lb36.Size = New System.Drawing.Size(34, 26)
        Me.Lb36.TabIndex = 117
        Me.Lb36.Text = "36"
        'Lb35
        Me.Lb35.AutoSize = True
        Me.Lb35.BackColor = System.Drawing.Color.Transparent
        Me.Lb35.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb35.ForeColor = System.Drawing.Color.White
        Me.Lb35.Location = New System.Drawing.Point(400, 269)
        Me.Lb35.Name = "Lb35"
        Me.Lb35.Size = New System.Drawing.Size(34, 26)
        Me.Lb35.TabIndex = 116
        Me.Lb35.Text = "35"
        'Lb34
        Me.Lb34.AutoSize = True
        Me.Lb34.BackColor = System.Drawing.Color.Transparent
        Me.Lb34.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb34.ForeColor = System.Drawing.Color.White
        Me.Lb34.Location = New System.Drawing.Point(331, 269)
        Me.Lb34.Name = "Lb34"
        Me.Lb34.Size = New System.Drawing.Size(34, 26)
        Me.Lb34.TabIndex = 115
        Me.Lb34.Text = "34"
        'Lb33
        Me.Lb33.AutoSize = True
        Me.Lb33.BackColor = System.Drawing.Color.Transparent
        Me.Lb33.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb33.ForeColor = System.Drawing.Color.White
        Me.Lb33.Location = New System.Drawing.Point(262, 269)
        Me.Lb33.Name = "Lb33"
        Me.Lb33.Size = New System.Drawing.Size(34, 26)
        Me.Lb33.TabIndex = 114
        Me.Lb33.Text = "33"
        'Lb32
        Me.Lb32.AutoSize = True
        Me.Lb32.BackColor = System.Drawing.Color.Transparent
        Me.Lb32.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb32.ForeColor = System.Drawing.Color.White
        Me.Lb32.Location = New System.Drawing.Point(193, 269)
        Me.Lb32.Name = "Lb32"
        Me.Lb32.Size = New System.Drawing.Size(34, 26)
        Me.Lb32.TabIndex = 113
        Me.Lb32.Text = "32"
        'Lb31
        Me.Lb31.AutoSize = True
        Me.Lb31.BackColor = System.Drawing.Color.Transparent
        Me.Lb31.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb31.ForeColor = System.Drawing.Color.White
        Me.Lb31.Location = New System.Drawing.Point(124, 269)
        Me.Lb31.Name = "Lb31"
        Me.Lb31.Size = New System.Drawing.Size(34, 26)
        Me.Lb31.TabIndex = 112
        Me.Lb31.Text = "31"
        'Lb30
        Me.Lb30.AutoSize = True
        Me.Lb30.BackColor = System.Drawing.Color.Transparent
        Me.Lb30.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb30.ForeColor = System.Drawing.Color.White
        Me.Lb30.Location = New System.Drawing.Point(55, 269)
        Me.Lb30.Name = "Lb30"
        Me.Lb30.Size = New System.Drawing.Size(34, 26)
        Me.Lb30.TabIndex = 111
        Me.Lb30.Text = "30"
        'Tb3039
        Me.Tb3039.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Tb3039.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb3039.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb3039.Location = New System.Drawing.Point(736, 293)
        Me.Tb3039.MaxLength = 2
        Me.Tb3039.Name = "Tb3039"
        Me.Tb3039.Size = New System.Drawing.Size(44, 34)
        Me.Tb3039.TabIndex = 50
        Me.Tb3039.Tag = "3039"
        Me.Tb3039.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TbE3
        Me.TbE3.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.TbE3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbE3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbE3.Location = New System.Drawing.Point(252, 690)
        Me.TbE3.MaxLength = 2
        Me.TbE3.Name = "TbE3"
        Me.TbE3.Size = New System.Drawing.Size(52, 34)
        Me.TbE3.TabIndex = 49
        Me.TbE3.Tag = "3"
        Me.TbE3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb39
        Me.Tb39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb39.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb39.Location = New System.Drawing.Point(666, 293)
        Me.Tb39.MaxLength = 2
        Me.Tb39.Name = "Tb39"
        Me.Tb39.Size = New System.Drawing.Size(52, 34)
        Me.Tb39.TabIndex = 48
        Me.Tb39.Tag = "39"
        Me.Tb39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb38
        Me.Tb38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb38.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb38.Location = New System.Drawing.Point(597, 293)
        Me.Tb38.MaxLength = 2
        Me.Tb38.Name = "Tb38"
        Me.Tb38.Size = New System.Drawing.Size(52, 34)
        Me.Tb38.TabIndex = 47
        Me.Tb38.Tag = "38"
        Me.Tb38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb37
        Me.Tb37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb37.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb37.Location = New System.Drawing.Point(528, 293)
        Me.Tb37.MaxLength = 2
        Me.Tb37.Name = "Tb37"
        Me.Tb37.Size = New System.Drawing.Size(52, 34)
        Me.Tb37.TabIndex = 46
        Me.Tb37.Tag = "37"
        Me.Tb37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb36
        Me.Tb36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb36.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb36.Location = New System.Drawing.Point(459, 293)
        Me.Tb36.MaxLength = 2
        Me.Tb36.Name = "Tb36"
        Me.Tb36.Size = New System.Drawing.Size(52, 34)
        Me.Tb36.TabIndex = 44
        Me.Tb36.Tag = "36"
        Me.Tb36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb35
        Me.Tb35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb35.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb35.Location = New System.Drawing.Point(390, 293)
        Me.Tb35.MaxLength = 2
        Me.Tb35.Name = "Tb35"
        Me.Tb35.Size = New System.Drawing.Size(52, 34)
        Me.Tb35.TabIndex = 41
        Me.Tb35.Tag = "35"
        Me.Tb35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb34
        Me.Tb34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb34.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb34.Location = New System.Drawing.Point(321, 293)
        Me.Tb34.MaxLength = 2
        Me.Tb34.Name = "Tb34"
        Me.Tb34.Size = New System.Drawing.Size(52, 34)
        Me.Tb34.TabIndex = 40
        Me.Tb34.Tag = "34"
        Me.Tb34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb33
        Me.Tb33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb33.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb33.Location = New System.Drawing.Point(252, 293)
        Me.Tb33.MaxLength = 2
        Me.Tb33.Name = "Tb33"
        Me.Tb33.Size = New System.Drawing.Size(52, 34)
        Me.Tb33.TabIndex = 39
        Me.Tb33.Tag = "33"
        Me.Tb33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb32
        Me.Tb32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb32.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb32.Location = New System.Drawing.Point(183, 293)
        Me.Tb32.MaxLength = 2
        Me.Tb32.Name = "Tb32"
        Me.Tb32.Size = New System.Drawing.Size(52, 34)
        Me.Tb32.TabIndex = 38
        Me.Tb32.Tag = "32"
        Me.Tb32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb31
        Me.Tb31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb31.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb31.Location = New System.Drawing.Point(114, 293)
        Me.Tb31.MaxLength = 2
        Me.Tb31.Name = "Tb31"
        Me.Tb31.Size = New System.Drawing.Size(52, 34)
        Me.Tb31.TabIndex = 37
        Me.Tb31.Tag = "31"
        Me.Tb31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb30
        Me.Tb30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb30.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb30.Location = New System.Drawing.Point(45, 293)
        Me.Tb30.MaxLength = 2
        Me.Tb30.Name = "Tb30"
        Me.Tb30.Size = New System.Drawing.Size(52, 34)
        Me.Tb30.TabIndex = 36
        Me.Tb30.Tag = "30"
        Me.Tb30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Lb4
        Me.Lb4.AutoSize = True
        Me.Lb4.BackColor = System.Drawing.Color.Transparent
        Me.Lb4.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb4.ForeColor = System.Drawing.Color.White
        Me.Lb4.Location = New System.Drawing.Point(8, 357)
        Me.Lb4.Name = "Lb4"
        Me.Lb4.Size = New System.Drawing.Size(23, 26)
        Me.Lb4.TabIndex = 148
        Me.Lb4.Text = "4"
        'Lb4049
        Me.Lb4049.AutoSize = True
        Me.Lb4049.BackColor = System.Drawing.Color.Transparent
        Me.Lb4049.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb4049.ForeColor = System.Drawing.Color.White
        Me.Lb4049.Location = New System.Drawing.Point(729, 326)
        Me.Lb4049.Name = "Lb4049"
        Me.Lb4049.Size = New System.Drawing.Size(64, 26)
        Me.Lb4049.TabIndex = 147
        Me.Lb4049.Text = "40-49"
        'LbE4
        Me.LbE4.AutoSize = True
        Me.LbE4.BackColor = System.Drawing.Color.Transparent
        Me.LbE4.Font = New System.Drawing.Font("Times New Roman", 14.14286!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbE4.ForeColor = System.Drawing.Color.White
        Me.LbE4.Location = New System.Drawing.Point(317, 667)
        Me.LbE4.Name = "LbE4"
        Me.LbE4.Size = New System.Drawing.Size(65, 26)
        Me.LbE4.TabIndex = 146
        Me.LbE4.Text = "ALL4"
        'Lb49
        Me.Lb49.AutoSize = True
        Me.Lb49.BackColor = System.Drawing.Color.Transparent
        Me.Lb49.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb49.ForeColor = System.Drawing.Color.White
        Me.Lb49.Location = New System.Drawing.Point(674, 325)
        Me.Lb49.Name = "Lb49"
        Me.Lb49.Size = New System.Drawing.Size(34, 26)
        Me.Lb49.TabIndex = 145
        Me.Lb49.Text = "49"
        'Lb48
        Me.Lb48.AutoSize = True
        Me.Lb48.BackColor = System.Drawing.Color.Transparent
        Me.Lb48.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb48.ForeColor = System.Drawing.Color.White
        Me.Lb48.Location = New System.Drawing.Point(605, 325)
        Me.Lb48.Name = "Lb48"
        Me.Lb48.Size = New System.Drawing.Size(34, 26)
        Me.Lb48.TabIndex = 144
        Me.Lb48.Text = "48"
        'Lb47
        Me.Lb47.AutoSize = True
        Me.Lb47.BackColor = System.Drawing.Color.Transparent
        Me.Lb47.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb47.ForeColor = System.Drawing.Color.White
        Me.Lb47.Location = New System.Drawing.Point(536, 325)
        Me.Lb47.Name = "Lb47"
        Me.Lb47.Size = New System.Drawing.Size(34, 26)
        Me.Lb47.TabIndex = 143
        Me.Lb47.Text = "47"
        'Lb46
        Me.Lb46.AutoSize = True
        Me.Lb46.BackColor = System.Drawing.Color.Transparent
        Me.Lb46.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb46.ForeColor = System.Drawing.Color.White
        Me.Lb46.Location = New System.Drawing.Point(467, 325)
        Me.Lb46.Name = "Lb46"
        Me.Lb46.Size = New System.Drawing.Size(34, 26)
        Me.Lb46.TabIndex = 142
        Me.Lb46.Text = "46"
        'Lb45
        Me.Lb45.AutoSize = True
        Me.Lb45.BackColor = System.Drawing.Color.Transparent
        Me.Lb45.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb45.ForeColor = System.Drawing.Color.White
        Me.Lb45.Location = New System.Drawing.Point(398, 325)
        Me.Lb45.Name = "Lb45"
        Me.Lb45.Size = New System.Drawing.Size(34, 26)
        Me.Lb45.TabIndex = 141
        Me.Lb45.Text = "45"
        'Lb44
        Me.Lb44.AutoSize = True
        Me.Lb44.BackColor = System.Drawing.Color.Transparent
        Me.Lb44.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb44.ForeColor = System.Drawing.Color.White
        Me.Lb44.Location = New System.Drawing.Point(329, 325)
        Me.Lb44.Name = "Lb44"
        Me.Lb44.Size = New System.Drawing.Size(34, 26)
        Me.Lb44.TabIndex = 140
        Me.Lb44.Text = "44"
        'Lb43
        Me.Lb43.AutoSize = True
        Me.Lb43.BackColor = System.Drawing.Color.Transparent
        Me.Lb43.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb43.ForeColor = System.Drawing.Color.White
        Me.Lb43.Location = New System.Drawing.Point(260, 325)
        Me.Lb43.Name = "Lb43"
        Me.Lb43.Size = New System.Drawing.Size(34, 26)
        Me.Lb43.TabIndex = 139
        Me.Lb43.Text = "43"
        'Lb42
        Me.Lb42.AutoSize = True
        Me.Lb42.BackColor = System.Drawing.Color.Transparent
        Me.Lb42.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb42.ForeColor = System.Drawing.Color.White
        Me.Lb42.Location = New System.Drawing.Point(191, 325)
        Me.Lb42.Name = "Lb42"
        Me.Lb42.Size = New System.Drawing.Size(34, 26)
        Me.Lb42.TabIndex = 138
        Me.Lb42.Text = "42"
        'Lb41
        Me.Lb41.AutoSize = True
        Me.Lb41.BackColor = System.Drawing.Color.Transparent
        Me.Lb41.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb41.ForeColor = System.Drawing.Color.White
        Me.Lb41.Location = New System.Drawing.Point(122, 325)
        Me.Lb41.Name = "Lb41"
        Me.Lb41.Size = New System.Drawing.Size(34, 26)
        Me.Lb41.TabIndex = 137
        Me.Lb41.Text = "41"
        'Lb40
        Me.Lb40.AutoSize = True
        Me.Lb40.BackColor = System.Drawing.Color.Transparent
        Me.Lb40.Font = New System.Drawing.Font("Times New Roman", 14.14286!)
        Me.Lb40.ForeColor = System.Drawing.Color.White
        Me.Lb40.Location = New System.Drawing.Point(53, 325)
        Me.Lb40.Name = "Lb40"
        Me.Lb40.Size = New System.Drawing.Size(34, 26)
        Me.Lb40.TabIndex = 136
        Me.Lb40.Text = "40"
        'Tb4049
        Me.Tb4049.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Tb4049.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb4049.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb4049.Location = New System.Drawing.Point(736, 349)
        Me.Tb4049.MaxLength = 2
        Me.Tb4049.Name = "Tb4049"
        Me.Tb4049.Size = New System.Drawing.Size(44, 34)
        Me.Tb4049.TabIndex = 62
        Me.Tb4049.Tag = "4049"
        Me.Tb4049.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TbE4
        Me.TbE4.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.TbE4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbE4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbE4.Location = New System.Drawing.Point(321, 690)
        Me.TbE4.MaxLength = 2
        Me.TbE4.Name = "TbE4"
        Me.TbE4.Size = New System.Drawing.Size(52, 34)
        Me.TbE4.TabIndex = 61
        Me.TbE4.Tag = "4"
        Me.TbE4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb49
        Me.Tb49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb49.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb49.Location = New System.Drawing.Point(666, 349)
        Me.Tb49.MaxLength = 2
        Me.Tb49.Name = "Tb49"
        Me.Tb49.Size = New System.Drawing.Size(52, 34)
        Me.Tb49.TabIndex = 60
        Me.Tb49.Tag = "49"
        Me.Tb49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb48
        Me.Tb48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb48.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb48.Location = New System.Drawing.Point(597, 349)
        Me.Tb48.MaxLength = 2
        Me.Tb48.Name = "Tb48"
        Me.Tb48.Size = New System.Drawing.Size(52, 34)
        Me.Tb48.TabIndex = 59
        Me.Tb48.Tag = "48"
        Me.Tb48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb47
        Me.Tb47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb47.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb47.Location = New System.Drawing.Point(528, 349)
        Me.Tb47.MaxLength = 2
        Me.Tb47.Name = "Tb47"
        Me.Tb47.Size = New System.Drawing.Size(52, 34)
        Me.Tb47.TabIndex = 58
        Me.Tb47.Tag = "47"
        Me.Tb47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb46
        Me.Tb46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb46.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb46.Location = New System.Drawing.Point(459, 349)
        Me.Tb46.MaxLength = 2
        Me.Tb46.Name = "Tb46"
        Me.Tb46.Size = New System.Drawing.Size(52, 34)
        Me.Tb46.TabIndex = 57
        Me.Tb46.Tag = "46"
        Me.Tb46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb45
        Me.Tb45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb45.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb45.Location = New System.Drawing.Point(390, 349)
        Me.Tb45.MaxLength = 2
        Me.Tb45.Name = "Tb45"
        Me.Tb45.Size = New System.Drawing.Size(52, 34)
        Me.Tb45.TabIndex = 56
        Me.Tb45.Tag = "45"
        Me.Tb45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb44
        Me.Tb44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb44.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb44.Location = New System.Drawing.Point(321, 349)
        Me.Tb44.MaxLength = 2
        Me.Tb44.Name = "Tb44"
        Me.Tb44.Size = New System.Drawing.Size(52, 34)
        Me.Tb44.TabIndex = 55
        Me.Tb44.Tag = "44"
        Me.Tb44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Tb43
        Me.Tb43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb43.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb43.Location = New System.Drawing.Point(252, 349)
        Me.Tb43.MaxLength = 2
        Me.Tb43.Name = "Tb43"

    End Sub


End Class
