<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBetDetail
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmBetDetail))
        Me.DgvBetDetail = New System.Windows.Forms.DataGridView()
        Me.Time = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Barcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Point = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Win = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IsClaimed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CbDate = New System.Windows.Forms.ComboBox()
        Me.BtnView = New System.Windows.Forms.Button()
        Me.LbMsg = New System.Windows.Forms.Label()
        Me.BtnRePrint = New System.Windows.Forms.Button()
        Me.BtnTktCancel = New System.Windows.Forms.Button()
        Me.BtnTktClaim = New System.Windows.Forms.Button()
        Me.BtnRefreshFromServer = New System.Windows.Forms.Button()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.CbBetTypes = New System.Windows.Forms.ComboBox()
        Me.DtpDate = New System.Windows.Forms.DateTimePicker()
        CType(Me.DgvBetDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DgvBetDetail
        '
        Me.DgvBetDetail.AllowUserToDeleteRows = False
        Me.DgvBetDetail.AllowUserToResizeColumns = False
        Me.DgvBetDetail.AllowUserToResizeRows = False
        Me.DgvBetDetail.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(134, Byte), Integer))
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(134, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Times New Roman", 10.92857!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvBetDetail.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DgvBetDetail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvBetDetail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Time, Me.Barcode, Me.Point, Me.Win, Me.IsClaimed})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(134, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgvBetDetail.DefaultCellStyle = DataGridViewCellStyle9
        Me.DgvBetDetail.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnF2
        Me.DgvBetDetail.EnableHeadersVisualStyles = False
        Me.DgvBetDetail.Location = New System.Drawing.Point(1, 42)
        Me.DgvBetDetail.Name = "DgvBetDetail"
        Me.DgvBetDetail.ReadOnly = True
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvBetDetail.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DgvBetDetail.RowHeadersVisible = False
        Me.DgvBetDetail.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgvBetDetail.Size = New System.Drawing.Size(863, 498)
        Me.DgvBetDetail.TabIndex = 0
        '
        'Time
        '
        Me.Time.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Time.DefaultCellStyle = DataGridViewCellStyle11
        Me.Time.HeaderText = "Time"
        Me.Time.Name = "Time"
        Me.Time.ReadOnly = True
        Me.Time.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Barcode
        '
        Me.Barcode.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barcode.DefaultCellStyle = DataGridViewCellStyle12
        Me.Barcode.HeaderText = "Barcode"
        Me.Barcode.Name = "Barcode"
        Me.Barcode.ReadOnly = True
        '
        'Point
        '
        Me.Point.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Point.DefaultCellStyle = DataGridViewCellStyle13
        Me.Point.HeaderText = "Point"
        Me.Point.Name = "Point"
        Me.Point.ReadOnly = True
        '
        'Win
        '
        Me.Win.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Win.DefaultCellStyle = DataGridViewCellStyle14
        Me.Win.HeaderText = "Win"
        Me.Win.Name = "Win"
        Me.Win.ReadOnly = True
        '
        'IsClaimed
        '
        Me.IsClaimed.HeaderText = "IsClaimed"
        Me.IsClaimed.Name = "IsClaimed"
        Me.IsClaimed.ReadOnly = True
        Me.IsClaimed.Visible = False
        '
        'CbDate
        '
        Me.CbDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbDate.FormattingEnabled = True
        Me.CbDate.Location = New System.Drawing.Point(48, 245)
        Me.CbDate.Name = "CbDate"
        Me.CbDate.Size = New System.Drawing.Size(134, 32)
        Me.CbDate.TabIndex = 1
        Me.CbDate.Text = "08-May-2022"
        Me.CbDate.Visible = False
        '
        'BtnView
        '
        Me.BtnView.BackColor = System.Drawing.Color.Transparent
        Me.BtnView.FlatAppearance.BorderColor = System.Drawing.Color.Gainsboro
        Me.BtnView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnView.Font = New System.Drawing.Font("Times New Roman", 14.14286!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.ForeColor = System.Drawing.Color.White
        Me.BtnView.Image = CType(resources.GetObject("BtnView.Image"), System.Drawing.Image)
        Me.BtnView.Location = New System.Drawing.Point(313, 5)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(81, 32)
        Me.BtnView.TabIndex = 2
        Me.BtnView.UseVisualStyleBackColor = False
        '
        'LbMsg
        '
        Me.LbMsg.AutoSize = True
        Me.LbMsg.BackColor = System.Drawing.Color.Transparent
        Me.LbMsg.Font = New System.Drawing.Font("Times New Roman", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbMsg.ForeColor = System.Drawing.Color.White
        Me.LbMsg.Location = New System.Drawing.Point(412, 13)
        Me.LbMsg.Name = "LbMsg"
        Me.LbMsg.Size = New System.Drawing.Size(63, 19)
        Me.LbMsg.TabIndex = 3
        Me.LbMsg.Text = "Message"
        '
        'BtnRePrint
        '
        Me.BtnRePrint.BackColor = System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.BtnRePrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnRePrint.FlatAppearance.BorderColor = System.Drawing.Color.Gainsboro
        Me.BtnRePrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRePrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRePrint.ForeColor = System.Drawing.Color.White
        Me.BtnRePrint.Location = New System.Drawing.Point(4, 546)
        Me.BtnRePrint.Name = "BtnRePrint"
        Me.BtnRePrint.Size = New System.Drawing.Size(89, 30)
        Me.BtnRePrint.TabIndex = 4
        Me.BtnRePrint.Text = "Reprint"
        Me.BtnRePrint.UseVisualStyleBackColor = False
        '
        'BtnTktCancel
        '
        Me.BtnTktCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.BtnTktCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnTktCancel.FlatAppearance.BorderColor = System.Drawing.Color.Gainsboro
        Me.BtnTktCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTktCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTktCancel.ForeColor = System.Drawing.Color.White
        Me.BtnTktCancel.Location = New System.Drawing.Point(98, 546)
        Me.BtnTktCancel.Name = "BtnTktCancel"
        Me.BtnTktCancel.Size = New System.Drawing.Size(89, 30)
        Me.BtnTktCancel.TabIndex = 5
        Me.BtnTktCancel.Text = "Cancel"
        Me.BtnTktCancel.UseVisualStyleBackColor = False
        '
        'BtnTktClaim
        '
        Me.BtnTktClaim.BackColor = System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.BtnTktClaim.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnTktClaim.FlatAppearance.BorderColor = System.Drawing.Color.Gainsboro
        Me.BtnTktClaim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTktClaim.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.21429!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTktClaim.ForeColor = System.Drawing.Color.White
        Me.BtnTktClaim.Location = New System.Drawing.Point(193, 546)
        Me.BtnTktClaim.Name = "BtnTktClaim"
        Me.BtnTktClaim.Size = New System.Drawing.Size(89, 30)
        Me.BtnTktClaim.TabIndex = 6
        Me.BtnTktClaim.Text = "Claim"
        Me.BtnTktClaim.UseVisualStyleBackColor = False
        '
        'BtnRefreshFromServer
        '
        Me.BtnRefreshFromServer.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(2, Byte), Integer))
        Me.BtnRefreshFromServer.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnRefreshFromServer.FlatAppearance.BorderSize = 0
        Me.BtnRefreshFromServer.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnRefreshFromServer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefreshFromServer.Location = New System.Drawing.Point(629, 467)
        Me.BtnRefreshFromServer.Name = "BtnRefreshFromServer"
        Me.BtnRefreshFromServer.Size = New System.Drawing.Size(169, 31)
        Me.BtnRefreshFromServer.TabIndex = 7
        Me.BtnRefreshFromServer.Text = "Refresh From Server"
        Me.BtnRefreshFromServer.UseVisualStyleBackColor = False
        Me.BtnRefreshFromServer.Visible = False
        '
        'BtnClose
        '
        Me.BtnClose.BackColor = System.Drawing.Color.Transparent
        Me.BtnClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnClose.FlatAppearance.BorderSize = 0
        Me.BtnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClose.Image = CType(resources.GetObject("BtnClose.Image"), System.Drawing.Image)
        Me.BtnClose.Location = New System.Drawing.Point(775, 5)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(81, 32)
        Me.BtnClose.TabIndex = 8
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'CbBetTypes
        '
        Me.CbBetTypes.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.CbBetTypes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbBetTypes.Font = New System.Drawing.Font("Times New Roman", 14.14286!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbBetTypes.ForeColor = System.Drawing.Color.White
        Me.CbBetTypes.FormattingEnabled = True
        Me.CbBetTypes.Location = New System.Drawing.Point(152, 5)
        Me.CbBetTypes.Name = "CbBetTypes"
        Me.CbBetTypes.Size = New System.Drawing.Size(155, 33)
        Me.CbBetTypes.TabIndex = 9
        '
        'DtpDate
        '
        Me.DtpDate.CustomFormat = "yyyy-MM-dd"
        Me.DtpDate.Font = New System.Drawing.Font("Times New Roman", 14.14286!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpDate.Location = New System.Drawing.Point(1, 5)
        Me.DtpDate.Name = "DtpDate"
        Me.DtpDate.Size = New System.Drawing.Size(147, 33)
        Me.DtpDate.TabIndex = 24
        '
        'FrmBetDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(867, 581)
        Me.Controls.Add(Me.DtpDate)
        Me.Controls.Add(Me.CbBetTypes)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.BtnRefreshFromServer)
        Me.Controls.Add(Me.BtnTktClaim)
        Me.Controls.Add(Me.BtnTktCancel)
        Me.Controls.Add(Me.BtnRePrint)
        Me.Controls.Add(Me.LbMsg)
        Me.Controls.Add(Me.BtnView)
        Me.Controls.Add(Me.CbDate)
        Me.Controls.Add(Me.DgvBetDetail)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmBetDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FrmBetDetail"
        CType(Me.DgvBetDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DgvBetDetail As System.Windows.Forms.DataGridView
    Friend WithEvents CbDate As System.Windows.Forms.ComboBox
    Friend WithEvents BtnView As System.Windows.Forms.Button
    Friend WithEvents LbMsg As System.Windows.Forms.Label
    Friend WithEvents BtnTktCancel As System.Windows.Forms.Button
    Friend WithEvents BtnTktClaim As System.Windows.Forms.Button
    Friend WithEvents BtnRefreshFromServer As System.Windows.Forms.Button
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents CbBetTypes As System.Windows.Forms.ComboBox
    Friend WithEvents BtnRePrint As System.Windows.Forms.Button
    Friend WithEvents Time As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Barcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Point As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Win As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IsClaimed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DtpDate As System.Windows.Forms.DateTimePicker
End Class
