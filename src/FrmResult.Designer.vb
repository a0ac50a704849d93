<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmResult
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmResult))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LbGoResponse = New System.Windows.Forms.Label()
        Me.BtnGo = New System.Windows.Forms.Button()
        Me.CbGameName = New System.Windows.Forms.ComboBox()
        Me.Cb2 = New System.Windows.Forms.ComboBox()
        Me.LbGameName = New System.Windows.Forms.Label()
        Me.CbDate = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.DgvResult = New System.Windows.Forms.DataGridView()
        Me.DateTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Result = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bonus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DtpDate = New System.Windows.Forms.DateTimePicker()
        CType(Me.DgvResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LbGoResponse
        '
        Me.LbGoResponse.AutoSize = True
        Me.LbGoResponse.BackColor = System.Drawing.Color.Transparent
        Me.LbGoResponse.Font = New System.Drawing.Font("Times New Roman", 14.14286!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbGoResponse.ForeColor = System.Drawing.Color.White
        Me.LbGoResponse.Location = New System.Drawing.Point(13, 569)
        Me.LbGoResponse.Name = "LbGoResponse"
        Me.LbGoResponse.Size = New System.Drawing.Size(129, 25)
        Me.LbGoResponse.TabIndex = 6
        Me.LbGoResponse.Text = "Go Response"
        '
        'BtnGo
        '
        Me.BtnGo.BackColor = System.Drawing.Color.Yellow
        Me.BtnGo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.BtnGo.ForeColor = System.Drawing.Color.Black
        Me.BtnGo.Location = New System.Drawing.Point(206, 6)
        Me.BtnGo.Name = "BtnGo"
        Me.BtnGo.Size = New System.Drawing.Size(75, 29)
        Me.BtnGo.TabIndex = 5
        Me.BtnGo.Text = "Show"
        Me.BtnGo.UseVisualStyleBackColor = False
        '
        'CbGameName
        '
        Me.CbGameName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbGameName.FormattingEnabled = True
        Me.CbGameName.Location = New System.Drawing.Point(621, 560)
        Me.CbGameName.Name = "CbGameName"
        Me.CbGameName.Size = New System.Drawing.Size(134, 32)
        Me.CbGameName.TabIndex = 4
        Me.CbGameName.Visible = False
        '
        'Cb2
        '
        Me.Cb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cb2.FormattingEnabled = True
        Me.Cb2.Location = New System.Drawing.Point(410, 3)
        Me.Cb2.Name = "Cb2"
        Me.Cb2.Size = New System.Drawing.Size(58, 32)
        Me.Cb2.TabIndex = 7
        Me.Cb2.Text = "2"
        Me.Cb2.Visible = False
        '
        'LbGameName
        '
        Me.LbGameName.AutoSize = True
        Me.LbGameName.BackColor = System.Drawing.Color.Transparent
        Me.LbGameName.Font = New System.Drawing.Font("Times New Roman", 14.14286!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbGameName.ForeColor = System.Drawing.Color.White
        Me.LbGameName.Location = New System.Drawing.Point(491, 566)
        Me.LbGameName.Name = "LbGameName"
        Me.LbGameName.Size = New System.Drawing.Size(122, 25)
        Me.LbGameName.TabIndex = 8
        Me.LbGameName.Text = "Game Name"
        Me.LbGameName.Visible = False
        '
        'CbDate
        '
        Me.CbDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbDate.FormattingEnabled = True
        Me.CbDate.Location = New System.Drawing.Point(66, 6)
        Me.CbDate.Name = "CbDate"
        Me.CbDate.Size = New System.Drawing.Size(134, 32)
        Me.CbDate.TabIndex = 9
        Me.CbDate.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 12.21429!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(16, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 22)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Date"
        '
        'BtnClose
        '
        Me.BtnClose.BackColor = System.Drawing.Color.RosyBrown
        Me.BtnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.92857!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClose.ForeColor = System.Drawing.Color.White
        Me.BtnClose.Image = CType(resources.GetObject("BtnClose.Image"), System.Drawing.Image)
        Me.BtnClose.Location = New System.Drawing.Point(770, 559)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(75, 34)
        Me.BtnClose.TabIndex = 11
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'DgvResult
        '
        Me.DgvResult.AllowUserToAddRows = False
        Me.DgvResult.AllowUserToDeleteRows = False
        Me.DgvResult.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.DgvResult.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(134, Byte), Integer))
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Times New Roman", 12.21429!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvResult.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DgvResult.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvResult.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DateTime, Me.Result, Me.Bonus})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(134, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Times New Roman", 12.21429!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgvResult.DefaultCellStyle = DataGridViewCellStyle8
        Me.DgvResult.EnableHeadersVisualStyles = False
        Me.DgvResult.Location = New System.Drawing.Point(16, 44)
        Me.DgvResult.Name = "DgvResult"
        Me.DgvResult.ReadOnly = True
        Me.DgvResult.RowHeadersVisible = False
        Me.DgvResult.Size = New System.Drawing.Size(829, 508)
        Me.DgvResult.TabIndex = 12
        '
        'DateTime
        '
        Me.DateTime.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DateTime.HeaderText = "Time"
        Me.DateTime.Name = "DateTime"
        Me.DateTime.ReadOnly = True
        '
        'Result
        '
        Me.Result.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Result.HeaderText = "Result"
        Me.Result.Name = "Result"
        Me.Result.ReadOnly = True
        '
        'Bonus
        '
        Me.Bonus.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Bonus.HeaderText = "Bonus"
        Me.Bonus.Name = "Bonus"
        Me.Bonus.ReadOnly = True
        '
        'DtpDate
        '
        Me.DtpDate.CustomFormat = "yyyy-MM-dd"
        Me.DtpDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpDate.Location = New System.Drawing.Point(66, 6)
        Me.DtpDate.Name = "DtpDate"
        Me.DtpDate.Size = New System.Drawing.Size(134, 29)
        Me.DtpDate.TabIndex = 23
        '
        'FrmResult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(860, 598)
        Me.Controls.Add(Me.DtpDate)
        Me.Controls.Add(Me.DgvResult)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CbDate)
        Me.Controls.Add(Me.LbGameName)
        Me.Controls.Add(Me.Cb2)
        Me.Controls.Add(Me.LbGoResponse)
        Me.Controls.Add(Me.BtnGo)
        Me.Controls.Add(Me.CbGameName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmResult"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FrmResult"
        CType(Me.DgvResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LbGoResponse As System.Windows.Forms.Label
    Friend WithEvents BtnGo As System.Windows.Forms.Button
    Friend WithEvents CbGameName As System.Windows.Forms.ComboBox
    Friend WithEvents Cb2 As System.Windows.Forms.ComboBox
    Friend WithEvents LbGameName As System.Windows.Forms.Label
    Friend WithEvents CbDate As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents DgvResult As System.Windows.Forms.DataGridView
    Friend WithEvents DateTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Result As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bonus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DtpDate As System.Windows.Forms.DateTimePicker
End Class
