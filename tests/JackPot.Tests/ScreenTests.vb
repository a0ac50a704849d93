Imports JackPot

Public Class ScreenTests

    <Fact>
    Public Sub ResultsGiveTheGridOfADayOrTheServersMessage()
        ' The returned messages are ignored, because this call is only needed to sign the agent in
        ' against a fresh server.
        LogIn("1001", "1234")
        Dim Screen As FrmResult = Forms.FrmResult
        Screen.Show()
        Assert.Empty(Messages(Sub() Screen.BtnGo.PerformClick()))
        Assert.True(Screen.DgvResult.Rows.Count > 0)
        ' The server holds a draw every minute, so today's first row is the draw at 00:00; its
        ' second cell holds two digits and its third holds one.
        Assert.Equal("00:00", Screen.DgvResult.Item(0, 0).Value)
        Assert.Matches("^\d\d$", CStr(Screen.DgvResult.Item(1, 0).Value))
        Assert.Matches("^\d$", CStr(Screen.DgvResult.Item(2, 0).Value))

        ' Tomorrow has no results, so the server's refusal must show both in a box and in the
        ' label, and the grid must be emptied.
        Screen.DtpDate.Value = Today.AddDays(1)
        Assert.Equal({"Result Response Failed! No Data"}, Messages(Sub() Screen.BtnGo.PerformClick()))
        Assert.Equal("No Data", Screen.LbGoResponse.Text)
        Assert.Equal(0, Screen.DgvResult.Rows.Count)
    End Sub

    <Fact>
    Public Sub ReportSumsTheTicketsSoldCancelledAndPaidAndPrints()
        LogIn("1002", "5678")
        Dim Api As New ClsAPI
        ' A draw one minute ahead lies in the past once the server clock is moved two minutes
        ' forward, so this ticket can then be claimed.
        Dim Winner As String = Buy(EveryNumber(), 1)
        Assert.True(Api.Cancel(Buy(New Dictionary(Of String, Integer) From {{"05", 3}}), ClsAPI.TypeOfBets.Two_Digit, Nothing))
        Server.Clock = Function() Now.AddMinutes(2)
        Dim Win As String = Nothing
        Assert.True(Api.Claim(Winner, Win), Api.GetLastError)

        Dim Screen As FrmReport = Forms.FrmReport
        Screen.Show()
        Screen.BtnOK.PerformClick()
        Dim Report As String = Screen.TbReport.Text
        Assert.Contains("Agent Id: 1002", Report)
        ' Each bet costs 2, so the gross is 100 numbers x 2 plus 3 x 2 = 206; cancelling 6 leaves
        ' 200 net; the discount is 10% of that, 20; and net to pay is 200 - 20 - payout.
        Assert.Contains("Gross Sales Amount:     206.00", Report)
        Assert.Contains("Cancelled Amount  :       6.00", Report)
        Assert.Contains("Net Sales Amount  :     200.00", Report)
        ' The payout is right-aligned in a 10-character field, like every other amount line.
        Assert.Contains("Payout Amount     : " & RSet(Format(CDbl(Win), "0.00"), 10), Report)
        Assert.Contains("Retailer Discount :      20.00", Report)
        Assert.Contains("Net To Pay        : " & RSet(Format(180 - CDbl(Win), "0.00"), 10), Report)

        ' The print runs inside Messages so that any box it raises closes itself; the printed
        ' lines must match the report line for line.
        Messages(Sub() Screen.BtnPrint.PerformClick())
        Assert.Equal(Split(Report, vbCrLf), Printed())
    End Sub

    <Fact>
    Public Sub BetDetailsListADaysTicketsOrSayThereAreNone()
        LogIn("1001", "1234")
        Dim Barcode As String = Buy(New Dictionary(Of String, Integer) From {{"33", 4}})
        Dim Screen As FrmBetDetail = Forms.FrmBetDetail
        Screen.Show()
        Dim Row As DataGridViewRow = Screen.DgvBetDetail.Rows(0)
        ' The cells are the draw time, the barcode, the amount (4 bets x 2 = 8), the status and
        ' the claimed flag.
        Assert.Equal({Now.AddMinutes(5).ToString("HH:mm"), Barcode, "8", "Pending", "N"}, Row.Cells.Cast(Of DataGridViewCell).Select(Function(C) CStr(C.Value)))

        ' A click on the barcode column's header, as .NET's grid reports it: row index -1.
        GetType(FrmBetDetail).GetMethod("DgvBetDetail_CellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Screen, {Screen.DgvBetDetail, New DataGridViewCellEventArgs(1, -1)})

        ' Reaching this line shows that the header click with row index -1 did not throw.
        Screen.DtpDate.Value = Today.AddDays(1)
        Assert.Empty(Messages(Sub() Screen.BtnView.PerformClick()))
        ' An empty day raises no message box; the label says so instead.
        Assert.Equal("No Bet Details Found", Screen.LbMsg.Text)
    End Sub

    ''' <summary>
    ''' The selection is cleared first so that SelectedRows(0) is the wanted row; First throws if no
    ''' row in column 1 has the barcode.
    ''' </summary>
    Private Shared Sub SelectRow(ByVal Screen As FrmBetDetail, ByVal Barcode As String)
        Screen.DgvBetDetail.ClearSelection()
        Screen.DgvBetDetail.Rows.Cast(Of DataGridViewRow).First(Function(R) CStr(R.Cells(1).Value) = Barcode).Selected = True
    End Sub

    <Fact>
    Public Sub BetDetailsReprintCancelAndClaimThroughTheServerAndPrint()
        LogIn("1001", "1234")
        Dim Winner As String = Buy(EveryNumber(), 1)
        Dim Other As String = Buy(New Dictionary(Of String, Integer) From {{"07", 2}, {"70", 1}})
        Dim Screen As FrmBetDetail = Forms.FrmBetDetail
        Screen.Show()

        SelectRow(Screen, Other)
        Messages(Sub() Screen.BtnRePrint.PerformClick())
        Assert.Contains("Barcode: " & Other, Printed())
        Assert.Contains("  07 x 2   70 x 1", Printed())
        ' 07 x 2 plus 70 x 1 makes 3 bets, which at 2 each is Rs 6.00.
        Assert.Contains("Tickets: 3  Amount: Rs 6.00", Printed())

        Assert.Contains("Cancellation successful!", Messages(Sub() Screen.BtnTktCancel.PerformClick()))
        Assert.Contains("Amount : Rs 6", Printed())
        ' The row is found again by its barcode before its status cell is read.
        SelectRow(Screen, Other)
        Assert.Equal("Cancelled", Screen.DgvBetDetail.SelectedRows(0).Cells(3).Value)
        Assert.Contains("Ticket is cancelled", Messages(Sub() Screen.BtnTktClaim.PerformClick()))

        Server.Clock = Function() Now.AddMinutes(2)
        SelectRow(Screen, Winner)
        Dim Said As List(Of String) = Messages(Sub() Screen.BtnTktClaim.PerformClick())
        ' The prize is the last message after its first four characters; the test requires it to
        ' be a whole multiple of 160.
        Dim Win As String = Said.Last().Substring(4)
        Assert.Equal(0, CDbl(Win) Mod 160)
        Assert.Contains("Amount : Rs " & Win, Printed())
        SelectRow(Screen, Winner)
        ' After a claim the flag column reads "Y", and a second claim is refused.
        Assert.Equal("Y", Screen.DgvBetDetail.SelectedRows(0).Cells(4).Value)
        Assert.Equal({"Already Claimed!"}, Messages(Sub() Screen.BtnTktClaim.PerformClick()))
    End Sub

    <Fact>
    Public Sub BetDetailsRefuseACancelOnceTheDrawHasPassed()
        LogIn("1001", "1234")
        ' With the server ten minutes behind, a draw five minutes before the real time still lies
        ' ahead for the server, so the sale goes through.
        Server.Clock = Function() Now.AddMinutes(-10)
        Dim Barcode As String = Buy(New Dictionary(Of String, Integer) From {{"11", 1}}, -5)
        Dim Screen As FrmBetDetail = Forms.FrmBetDetail
        Screen.Show()
        SelectRow(Screen, Barcode)
        Assert.Equal({"Time is over!"}, Messages(Sub() Screen.BtnTktCancel.PerformClick()))
        ' The refused ticket keeps its Pending status.
        Assert.Equal("Pending", Screen.DgvBetDetail.SelectedRows(0).Cells(3).Value)

        ' Yesterday's ticket for a draw at a time of day still to come today.
        Server.Clock = Function() Now.AddDays(-1)
        ' The draw time is five minutes ahead in today's terms, but the ticket belongs to
        ' yesterday.
        Dim Yesterdays As String = Buy(New Dictionary(Of String, Integer) From {{"12", 1}})
        Server.Clock = Function() Now
        ' Viewing yesterday's date lists that ticket so it can be selected.
        Screen.DtpDate.Value = Today.AddDays(-1)
        Screen.BtnView.PerformClick()
        SelectRow(Screen, Yesterdays)
        Assert.Equal({"Time is over!"}, Messages(Sub() Screen.BtnTktCancel.PerformClick()))
    End Sub

End Class
