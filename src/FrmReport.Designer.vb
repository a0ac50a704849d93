<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReport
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
        Me.LbFromDate = New System.Windows.Forms.Label()
        Me.BtnOK = New System.Windows.Forms.Button()
        Me.CbFromDate = New System.Windows.Forms.ComboBox()
        Me.LbToDate = New System.Windows.Forms.Label()
        Me.CbToDate = New System.Windows.Forms.ComboBox()
        Me.TbReport = New System.Windows.Forms.TextBox()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.DtpToDate = New System.Windows.Forms.DateTimePicker()
        Me.DtpFromDate = New System.Windows.Forms.DateTimePicker()
        Me.SuspendLayout()
        '
        'LbFromDate
        '
        Me.LbFromDate.AutoSize = True
        Me.LbFromDate.BackColor = System.Drawing.Color.Transparent
        Me.LbFromDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbFromDate.ForeColor = System.Drawing.SystemColors.Window
        Me.LbFromDate.Location = New System.Drawing.Point(8, 9)
        Me.LbFromDate.Name = "LbFromDate"
        Me.LbFromDate.Size = New System.Drawing.Size(71, 16)
        Me.LbFromDate.TabIndex = 13
        Me.LbFromDate.Text = "From Date"
        '
        'BtnOK
        '
        Me.BtnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.BtnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOK.ForeColor = System.Drawing.SystemColors.Window
        Me.BtnOK.Location = New System.Drawing.Point(374, 6)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(55, 25)
        Me.BtnOK.TabIndex = 12
        Me.BtnOK.Text = "OK"
        Me.BtnOK.UseVisualStyleBackColor = False
        '
        'CbFromDate
        '
        Me.CbFromDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbFromDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbFromDate.FormattingEnabled = True
        Me.CbFromDate.Location = New System.Drawing.Point(85, 6)
        Me.CbFromDate.Name = "CbFromDate"
        Me.CbFromDate.Size = New System.Drawing.Size(100, 23)
        Me.CbFromDate.TabIndex = 11
        Me.CbFromDate.Visible = False
        '
        'LbToDate
        '
        Me.LbToDate.AutoSize = True
        Me.LbToDate.BackColor = System.Drawing.Color.Transparent
        Me.LbToDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbToDate.ForeColor = System.Drawing.SystemColors.Window
        Me.LbToDate.Location = New System.Drawing.Point(191, 9)
        Me.LbToDate.Name = "LbToDate"
        Me.LbToDate.Size = New System.Drawing.Size(57, 16)
        Me.LbToDate.TabIndex = 15
        Me.LbToDate.Text = "To Date"
        '
        'CbToDate
        '
        Me.CbToDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbToDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbToDate.FormattingEnabled = True
        Me.CbToDate.Location = New System.Drawing.Point(254, 6)
        Me.CbToDate.Name = "CbToDate"
        Me.CbToDate.Size = New System.Drawing.Size(100, 23)
        Me.CbToDate.TabIndex = 14
        Me.CbToDate.Visible = False
        '
        'TbReport
        '
        Me.TbReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.TbReport.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbReport.ForeColor = System.Drawing.Color.White
        Me.TbReport.Location = New System.Drawing.Point(13, 70)
        Me.TbReport.Multiline = True
        Me.TbReport.Name = "TbReport"
        Me.TbReport.ReadOnly = True
        Me.TbReport.Size = New System.Drawing.Size(419, 484)
        Me.TbReport.TabIndex = 16
        Me.TbReport.Text = "Report"
        '
        'BtnPrint
        '
        Me.BtnPrint.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.BtnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.ForeColor = System.Drawing.SystemColors.Window
        Me.BtnPrint.Location = New System.Drawing.Point(86, 35)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(100, 25)
        Me.BtnPrint.TabIndex = 17
        Me.BtnPrint.Text = "Print"
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'BtnClose
        '
        Me.BtnClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(2, Byte), Integer))
        Me.BtnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClose.ForeColor = System.Drawing.SystemColors.Window
        Me.BtnClose.Location = New System.Drawing.Point(230, 35)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(100, 25)
        Me.BtnClose.TabIndex = 18
        Me.BtnClose.Text = "Close"
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'DtpToDate
        '
        Me.DtpToDate.CustomFormat = "dd-MM-yyyy"
        Me.DtpToDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpToDate.Location = New System.Drawing.Point(253, 6)
        Me.DtpToDate.Name = "DtpToDate"
        Me.DtpToDate.Size = New System.Drawing.Size(101, 23)
        Me.DtpToDate.TabIndex = 21
        '
        'DtpFromDate
        '
        Me.DtpFromDate.CustomFormat = "dd-MM-yyyy"
        Me.DtpFromDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpFromDate.Location = New System.Drawing.Point(85, 6)
        Me.DtpFromDate.Name = "DtpFromDate"
        Me.DtpFromDate.Size = New System.Drawing.Size(101, 23)
        Me.DtpFromDate.TabIndex = 22
        '
        'FrmReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(447, 566)
        Me.Controls.Add(Me.DtpFromDate)
        Me.Controls.Add(Me.DtpToDate)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.TbReport)
        Me.Controls.Add(Me.LbToDate)
        Me.Controls.Add(Me.CbToDate)
        Me.Controls.Add(Me.LbFromDate)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.CbFromDate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FrmReport"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LbFromDate As System.Windows.Forms.Label
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents CbFromDate As System.Windows.Forms.ComboBox
    Friend WithEvents LbToDate As System.Windows.Forms.Label
    Friend WithEvents CbToDate As System.Windows.Forms.ComboBox
    Friend WithEvents TbReport As System.Windows.Forms.TextBox
    Friend WithEvents BtnPrint As System.Windows.Forms.Button
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents DtpToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents DtpFromDate As System.Windows.Forms.DateTimePicker
End Class
