Imports JackPot

Public Class GameTests

    ''' <summary>
    ''' Each test starts here, logging in as 1001/1234 and using the default game form instance.
    ''' </summary>
    Private Shared Function Game() As FrmGame
        LogIn("1001", "1234")
        Return Forms.FrmGame
    End Function

    <Fact>
    Public Sub AfterLoginTheGameShowsAgentClockNextDrawAndResults()
        Dim Screen As FrmGame = Game()
        Assert.True(Screen.Visible)
        Assert.Equal("1001", Screen.LbAgentId.Text)
        Assert.Equal("Ravi Kumar", Screen.LbAgentName.Text)
        Assert.Matches("^\d\d:\d\d:\d\d [AP]M$", Screen.LbTime.Text)
        ' These asserts expect a draw one minute ahead, so the time left is under a minute and the
        ' draw box shows Now plus one minute.
        Assert.Matches("^00:00:[0-5]\d$", Screen.LbTimeLeft.Text)
        Assert.Equal(Now.AddMinutes(1).ToString("HH:mm"), Screen.CbDrawTime.Text)
        Assert.Matches("^\d\d$", Screen.TbResult1.Text)
        Assert.Equal("00:00", Screen.LbResultTime1.Text)
        Assert.Equal(Screen.LbBonus1.Text <> "0", Screen.LbBonus1.Visible)
    End Sub

    <Fact>
    Public Sub TotalsFollowTheBoxesByNumberRowAndColumnAndClearEmptiesThem()
        Dim Screen As FrmGame = Game()
        Screen.Tb05.Text = "3"
        Screen.Tb1019.Text = "2"
        Screen.TbE7.Text = "1"
        ' The expected 31 works out as 3 on 05, then 2 on each of 10 to 19 except 17, which TbE7
        ' later sets to 1 (19 in all), then 1 on the nine other numbers ending in 7. That gives 3
        ' + 19 + 9; 62 is 31 tickets at Rs 2.
        Assert.Equal("2", Screen.Tb13.Text)
        Assert.Equal("1", Screen.Tb17.Text)
        Assert.Equal("1", Screen.Tb97.Text)
        Assert.Equal("31", Screen.LbTicket.Text)
        Assert.Equal("62", Screen.TbTsnResult.Text)

        Screen.BtnClear.PerformClick()
        Assert.Equal("", Screen.Tb05.Text & Screen.Tb13.Text & Screen.Tb97.Text & Screen.Tb1019.Text & Screen.TbE7.Text)
        Assert.Equal("0", Screen.LbTicket.Text)
        Assert.Equal("0", Screen.TbTsnResult.Text)
    End Sub

    <Fact>
    Public Sub BuyReachesTheServerPrintsAndClearsAndAnEmptyBuyIsRefused()
        Dim Screen As FrmGame = Game()
        Assert.Equal({"No bets to buy!"}, Messages(Sub() Screen.BtnPrint.PerformClick()))

        Screen.Tb42.Text = "2"
        Screen.Tb24.Text = "1"
        Messages(Sub() Screen.BtnPrint.PerformClick())
        Dim Receipt() As String = Printed()
        Assert.Contains("Draw   : " & Screen.CbDrawTime.Text, Receipt)
        ' Numbers are listed in ascending order, 24 before 42. Three tickets make Rs 6.00.
        Assert.Contains("  24 x 1   42 x 2", Receipt)
        Assert.Contains("Tickets: 3  Amount: Rs 6.00", Receipt)
        Assert.Equal("", Screen.Tb42.Text)
        Assert.Equal("0", Screen.LbTicket.Text)

        Dim Api As New ClsAPI
        Dim Tickets() As ClsAPI.StructBarcode = Nothing
        Assert.True(Api.Barcode(ClsAPI.TypeOfBets.Two_Digit, Format(Now, "yyyy-MM-dd"), Tickets))
        ' Single fails unless the agent has exactly one ticket today, so the test expects no other
        ' sale on that day.
        Assert.Contains("Barcode: " & Tickets.Single().Barcode, Receipt)
    End Sub

    <Fact>
    Public Sub ClaimByTsnPaysAndPrintsAndAnEmptyTsnIsRefused()
        Dim Screen As FrmGame = Game()
        Assert.Equal({"Enter the TSN to claim!"}, Messages(Sub() Screen.BtnClaim.PerformClick()))

        Screen.TbTSN.Text = Buy(EveryNumber(), 1)
        ' Moving the server's clock two minutes on puts the draw bought one minute ahead in the
        ' past, so the claim is allowed.
        Server.Clock = Function() Now.AddMinutes(2)
        Dim Win As String = Messages(Sub() Screen.BtnClaim.PerformClick()).Last().Substring(4)
        ' Any winning amount checked here must be a multiple of 160.
        Assert.Equal(0, CDbl(Win) Mod 160)
        Assert.Contains("Amount : Rs " & Win, Printed())
        Assert.Equal("", Screen.TbTSN.Text)
    End Sub

    <Fact>
    Public Sub ButtonsOpenTheScreensUpdateTheResultsAndExit()
        Dim Screen As FrmGame = Game()
        Screen.BtnResult.PerformClick()
        Assert.True(CType(Forms.FrmResult, FrmResult).Visible)
        Screen.BtnReport.PerformClick()
        Assert.True(CType(Forms.FrmReport, FrmReport).Visible)
        Screen.BtnBetDetails.PerformClick()
        Assert.True(CType(Forms.FrmBetDetail, FrmBetDetail).Visible)

        Screen.TbResult1.Text = ""
        Screen.BtnUpdateResult.PerformClick()
        Assert.Matches("^\d\d$", Screen.TbResult1.Text)

        Screen.BtnExit.PerformClick()
        ' After Exit no form may remain open. DoEvents then processes the messages still pending.
        Assert.Empty(Application.OpenForms)
        Application.DoEvents()
    End Sub

End Class
