''' <summary>
''' Builds a plain-text sales report for a date range taken from two date pickers, and can send it
''' to a printer form. Load clears TbReport. The OK button asks ClsAPI.Report for the period's
''' totals and writes them into TbReport as fixed-width lines. The net, balance and payable figures
''' are worked out from the returned totals. Print only works once OK has filled the box, because it
''' refuses to print an empty report.
''' </summary>
Public Class FrmReport

    Private Sub FrmReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Title
        ' The form stays above other windows except when DEBUG_MODE is set.
        If Not DEBUG_MODE Then Me.TopMost = True
        TbReport.Text = ""
    End Sub

#Region "button functions"
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub
#End Region

#Region "fill dates"
    Private Sub CollectDates()
        Dim D As Date = Now.AddDays(-365)
        For I As Integer = 0 To 365
            CbFromDate.Items.Add(Format(D, "yyyy-MM-dd"))
            CbToDate.Items.Add(Format(D, "yyyy-MM-dd"))
            D = D.AddDays(1)
        Next I
    End Sub
#End Region

#Region "BtnOk_Click"
    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Dim AgentApi As New ClsAPI
        Dim Reportrecord(0) As ClsAPI.StructReport
        Dim dv As String = "------------------------------"
        Dim col As Integer = 10
        Dim FromDate As Date
        Dim ToDate As Date
        Dim strFromDate As String
        Dim strToDate As String
        Dim tmpdate As Date

        TbReport.Text = ""
        If IsDate(DtpFromDate.Value) Then
            tmpdate = DtpFromDate.Value
            ' The time set here is dropped again on the next line, so both bounds are date-only
            ' and are sent as "yyyy-MM-dd" strings.
            tmpdate = CDate(tmpdate.ToShortDateString + " 12:00:00 AM")
            FromDate = CDate(tmpdate.ToShortDateString)
            strFromDate = Format(FromDate, "yyyy-MM-dd")
        Else
            MsgBox("Invalid From Date!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If IsDate(DtpToDate.Value) Then
            tmpdate = DtpToDate.Value
            tmpdate = CDate(tmpdate.ToShortDateString + " 11:59:59 PM")
            ToDate = CDate(tmpdate.ToShortDateString)
            strToDate = Format(ToDate, "yyyy-MM-dd")
        Else
            MsgBox("Invalid To Date!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The report is written only when Report returns True. Otherwise TbReport stays empty from
        ' the clearing above, and Print will refuse it.
        If AgentApi.Report(strFromDate, strToDate, Reportrecord) Then
            TbReport.Text = TicketBrandName & vbCrLf & vbCrLf
            TbReport.AppendText("Agent Id: " & UserName & vbCrLf)
            TbReport.AppendText("Date    : " & Format(Now, "yyyy-MM-dd") & " " & Format(Now, "hh:mm tt") & vbCrLf & vbCrLf)
            TbReport.AppendText("REPORT" & vbCrLf)
            TbReport.AppendText("From " & DtpFromDate.Value.ToShortDateString & " To " & DtpToDate.Value.ToShortDateString & vbCrLf)
            TbReport.AppendText(dv & vbCrLf)

            ' Amounts are right-aligned in 10 characters, so 1500 shows as "   1500.00"; PadLeft shows
            ' a longer amount whole.
            TbReport.AppendText("Gross Sales Amount: " & Format(Reportrecord(0).playpoints, "0.00").PadLeft(col) & vbCrLf)
            TbReport.AppendText("Cancelled Amount  : " & Format(Reportrecord(0).cancelpoints, "0.00").PadLeft(col) & vbCrLf)
            TbReport.AppendText(dv & vbCrLf)

            ' Gross minus cancelled: 1500 - 100 gives 1400.
            Dim NetSalesAmount As Double = Reportrecord(0).playpoints - Reportrecord(0).cancelpoints
            TbReport.AppendText("Net Sales Amount  : " & Format(NetSalesAmount, "0.00").PadLeft(col) & vbCrLf)
            TbReport.AppendText("Payout Amount     : " & Format(Reportrecord(0).claimpoints, "0.00").PadLeft(col) & vbCrLf)
            TbReport.AppendText(dv & vbCrLf)

            ' Net sales minus payout: 1400 - 400 gives 1000.
            Dim OperatorBalance As Double = NetSalesAmount - Reportrecord(0).claimpoints
            TbReport.AppendText("Operator Balance  : " & Format(OperatorBalance, "0.00").PadLeft(col) & vbCrLf)
            TbReport.AppendText(dv & vbCrLf)

            TbReport.AppendText("Retailer Discount : " & Format(Reportrecord(0).Commission, "0.00").PadLeft(col) & vbCrLf)
            ' RSet also pads to 10 characters, but it cuts longer text. The fixed "0.00" always
            ' fits.
            TbReport.AppendText("Sale Incentive    : " & RSet(Format(0, "0.00"), col) & vbCrLf)
            TbReport.AppendText("Payout Incentive  : " & RSet(Format(0, "0.00"), col) & vbCrLf)
            TbReport.AppendText(dv & vbCrLf)

            ' With both incentives fixed at zero, total profit is just the commission.
            TbReport.AppendText("Total Profit      : " & Format(Reportrecord(0).Commission, "0.00").PadLeft(col) & vbCrLf)
            TbReport.AppendText(dv & vbCrLf)

            ' Operator balance minus commission: 1000 - 50 gives 950.
            TbReport.AppendText("Net To Pay        : " & Format(OperatorBalance - Reportrecord(0).Commission, "0.00").PadLeft(col) & vbCrLf)
            TbReport.AppendText(dv & vbCrLf)
        End If
    End Sub
#End Region

#Region "Print"
    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click
        If TbReport.Text = "" Then
            MsgBox("No Report to Print", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Each report line becomes one array entry. The print form's button handler is then called
        ' directly, with no sender or event arguments.
        Dim mysplit() As String = Split(TbReport.Text, vbCrLf)
        My.Forms.FrmPrint.Initialization(mysplit, 7, FontStyle.Bold)
        My.Forms.FrmPrint.BtnPrint_Click(Nothing, Nothing)
    End Sub
#End Region

End Class
