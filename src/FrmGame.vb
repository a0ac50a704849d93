Partial Public Class FrmGame

    Private Sub FrmGame_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = Title
        ' Outside debug mode the window stays above all others.
        If Not DEBUG_MODE Then Me.TopMost = True

        If IO.File.Exists("Images/Jlogo.png") Then
            PbLogo.ImageLocation = "Images/Jlogo.png"
            PbLogo.Load()
        End If
        If IO.File.Exists("Images/Hbackground.png") Then
            Me.BackgroundImage = Image.FromFile("Images/Hbackground.png")
        End If
        ' A JPG background is loaded after the PNG one and replaces it, so the JPG wins when both
        ' files exist; the PNG image is disposed before it is dropped.
        If IO.File.Exists("Images/Hbackground.jpg") Then
            If Me.BackgroundImage IsNot Nothing Then Me.BackgroundImage.Dispose()
            Me.BackgroundImage = Image.FromFile("Images/Hbackground.jpg")
        End If

        LbAgentId.Text = UserName
        LbAgentName.Text = AgentName

        ' The handlers are attached here rather than in the designer, so every number, row and
        ' column box gets the same digit filter, and each number box recalculates the totals
        ' whenever it changes.
        For N As Integer = 0 To 99
            AddHandler NumberBox(N).KeyPress, AddressOf TbDigitsOnly_KeyPress
            AddHandler NumberBox(N).TextChanged, AddressOf TbNumber_TextChanged
        Next
        For I As Integer = 0 To 9
            AddHandler RowBox(I).KeyPress, AddressOf TbDigitsOnly_KeyPress
            AddHandler RowBox(I).TextChanged, AddressOf TbRow_TextChanged
            AddHandler ColumnBox(I).KeyPress, AddressOf TbDigitsOnly_KeyPress
            AddHandler ColumnBox(I).TextChanged, AddressOf TbColumn_TextChanged
        Next

        ' The order matters: ShowClock reads the draw selected by LoadDrawTimes, and the timer
        ' only starts once both have run.
        LoadDrawTimes()
        ShowResults()
        ShowClock()
        Timer2.Start()
    End Sub

#Region "boxes"
    ' Tb00 to Tb99: the quantity on each number.
    Private Function NumberBox(ByVal Number As Integer) As TextBox
        Return CType(Me.Controls("Tb" & Number.ToString("D2")), TextBox)
    End Function

    ' Tb0009 to Tb9099: a row, 00-09 to 90-99.
    Private Function RowBox(ByVal Row As Integer) As TextBox
        ' For example, row 3 gives "Tb" & "30" & "39", which is the name Tb3039.
        Return CType(Me.Controls("Tb" & (Row * 10).ToString("D2") & (Row * 10 + 9).ToString("D2")), TextBox)
    End Function

    ' TbE0 to TbE9: a column, ALL0 being 00, 10, ..., 90.
    Private Function ColumnBox(ByVal Column As Integer) As TextBox
        Return CType(Me.Controls("TbE" & Column), TextBox)
    End Function

    Private Sub TbDigitsOnly_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Control characters such as Backspace still get through, so the box can be edited. Pasted
        ' text is not filtered here, which is why Bets reads each box with Val.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
    End Sub

    Private Sub TbRow_TextChanged(sender As Object, e As EventArgs)
        ' The third character of the name is the row digit, for example "3" in Tb3039.
        Dim Row As Integer = CInt(CType(sender, TextBox).Name.Substring(2, 1))
        For Column As Integer = 0 To 9
            ' Typing in a row box overwrites all ten numbers of that row, and clearing it clears
            ' them. Each write fires TbNumber_TextChanged, so the totals are recalculated ten
            ' times.
            NumberBox(Row * 10 + Column).Text = CType(sender, TextBox).Text
        Next
    End Sub

    Private Sub TbColumn_TextChanged(sender As Object, e As EventArgs)
        ' Everything after "TbE" is the column digit.
        Dim Column As Integer = CInt(CType(sender, TextBox).Name.Substring(3))
        For Row As Integer = 0 To 9
            NumberBox(Row * 10 + Column).Text = CType(sender, TextBox).Text
        Next
    End Sub

    ''' <summary>
    ''' Each number with its quantity, where the quantity is more than 0.
    ''' </summary>
    Private Function Bets() As Dictionary(Of String, Integer)
        Dim Result As New Dictionary(Of String, Integer)
        For N As Integer = 0 To 99
            ' Val reads the leading digits and gives 0 for empty or non-numeric text, so an empty
            ' box is simply left out.
            Dim Quantity As Integer = CInt(Val(NumberBox(N).Text))
            If Quantity > 0 Then Result(N.ToString("D2")) = Quantity
        Next
        Return Result
    End Function

    ' LbTicket counts the tickets; TbTsnResult is their amount at Rs 2 a ticket.
    Private Sub TbNumber_TextChanged(sender As Object, e As EventArgs)
        ' The ticket count is the sum of the quantities. For example, Tb05 = 3 and Tb42 = 2 give 5
        ' tickets and an amount of 10.
        Dim Tickets As Integer = Bets().Values.Sum()
        LbTicket.Text = Tickets.ToString
        TbTsnResult.Text = (Tickets * 2).ToString
    End Sub

    Private Sub BtnClear_Click(sender As Object, e As EventArgs) Handles BtnClear.Click
        ' Clearing the row and column boxes already cascades into the number boxes. The loop below
        ' then clears any number that was typed directly.
        For I As Integer = 0 To 9
            RowBox(I).Text = ""
            ColumnBox(I).Text = ""
        Next
        For N As Integer = 0 To 99
            NumberBox(N).Text = ""
        Next
        LbTicket.Text = "0"
        TbTsnResult.Text = "0"
    End Sub
#End Region

#Region "draws and results"
    Private Sub LoadDrawTimes()
        Dim Api As New ClsAPI
        Dim Times() As String = Nothing

        CbDrawTime.Items.Clear()
        ' If this fails, the list stays empty and no draw is selected, so the countdown shows
        ' 00:00:00.
        If Not Api.DrawTimes(Times) Then
            MsgBox("Draw Times Failed! " & Api.GetLastError, MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        CbDrawTime.Items.AddRange(Times)
        SelectNextDraw()
    End Sub

    ' The first of the day's draws that is still to come; none after the last draw.
    Private Sub SelectNextDraw()
        CbDrawTime.SelectedIndex = -1
        For I As Integer = 0 To CbDrawTime.Items.Count - 1
            ' Each item is joined to today's date and parsed with CDate, so the items must be time
            ' text that CDate accepts in the current culture.
            If CDate(Format(Now, "yyyy-MM-dd ") & CbDrawTime.Items(I).ToString) > Now Then
                CbDrawTime.SelectedIndex = I
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Slot N of the result panel shows the day's Nth draw.
    ''' </summary>
    Private Sub ShowResults()
        Dim Api As New ClsAPI
        Dim Results(0) As ClsAPI.StructResult

        ' If the request fails, the panel keeps whatever it showed before.
        If Not Api.Result(Format(Now, "yyyy-MM-dd"), Results) Then Exit Sub
        ' At most 179 results are shown, one for each slot from 1 to 179.
        For I As Integer = 0 To Math.Min(UBound(Results), 178)
            Dim Bonus As Label = CType(PnlResultPanel.Controls("LbBonus" & (I + 1)), Label)
            PnlResultPanel.Controls("TbResult" & (I + 1)).Text = Results(I).ResultVal.ToString("D2")
            PnlResultPanel.Controls("LbResultTime" & (I + 1)).Text = Results(I).TimeStamp
            Bonus.Text = Results(I).Bonus.ToString
            ' A bonus of 0 hides its label.
            Bonus.Visible = Results(I).Bonus > 0
        Next
    End Sub

    Private Sub ShowClock()
        LbTime.Text = Format(Now, "hh:mm:ss tt")
        If CbDrawTime.SelectedIndex < 0 Then
            LbTimeLeft.Text = "00:00:00"
            Exit Sub
        End If
        Dim Left As TimeSpan = CDate(Format(Now, "yyyy-MM-dd ") & CbDrawTime.Text) - Now
        ' Once the selected draw has passed, the next draw is selected and the results are
        ' refreshed. The recursion ends because SelectNextDraw either picks a later time or clears
        ' the selection, which stops at the check above.
        If Left <= TimeSpan.Zero Then
            SelectNextDraw()
            ShowResults()
            ShowClock()
            Exit Sub
        End If
        ' The remaining span is formatted as a time of day. For example, 1 h 2 m 3 s shows as
        ' 01:02:03. Because the draw is later today, the span stays under 24 hours.
        LbTimeLeft.Text = New DateTime(Left.Ticks).ToString("HH:mm:ss")
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ShowClock()
    End Sub

    Private Sub BtnUpdateResult_Click(sender As Object, e As EventArgs) Handles BtnUpdateResult.Click
        ShowResults()
    End Sub
#End Region

#Region "buy and claim"
    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click
        Dim Api As New ClsAPI
        Dim Ticket As ClsAPI.StructTicket = Nothing
        Dim Numbers As Dictionary(Of String, Integer) = Bets()

        If Numbers.Count = 0 Then
            MsgBox("No bets to buy!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The button is disabled while Buy runs, so a second click cannot submit the same bets
        ' again. It is re-enabled after both success and failure.
        BtnPrint.Enabled = False
        If Api.Buy(CbDrawTime.Text, Numbers, Ticket) Then
            ' Ticket.PurchaseTime is passed as Time, and Ticket.DrawTime is passed as the
            ' PurchaseTime parameter.
            PrintBuyReceipt(Ticket.Barcodes, Ticket.Barcode, Digit, Ticket.Count, Numbers.Count, Ticket.Amount, Ticket.PurchaseTime, Ticket.PurchaseDate, Ticket.DrawTime, AgentName)
            ' The bets are cleared only after a successful purchase, so a failed one keeps them
            ' for a retry.
            BtnClear.PerformClick()
        Else
            MsgBox(Api.GetLastError, MsgBoxStyle.Exclamation)
        End If
        BtnPrint.Enabled = True
    End Sub

    ''' <summary>
    ''' Prints a ticket's receipt. Barcodes holds its numbers, one entry for each ticket; the
    ''' receipt shows each number with its quantity, four a line. PurchaseTime is the draw the ticket is for,
    ''' as bet details passes it, and PurchaseDate with Time the date and time of the receipt.
    ''' </summary>
    Public Sub PrintBuyReceipt(ByVal Barcodes As String, ByVal BarcodeId As String, ByVal Digit As Integer, ByVal Count As Integer, ByVal NumberOfBets As Integer, ByVal Amount As Double, ByVal Time As String, ByVal PurchaseDate As String, ByVal PurchaseTime As String, ByVal CashierName As String)
        Dim Lines As New List(Of String) From {
            TicketBrandName, "",
            "Agent  : " & UserName & " " & CashierName,
            "Game   : " & Digit & " Digit",
            "Draw   : " & PurchaseTime,
            "Date   : " & Trim(PurchaseDate) & " " & Time,
            "Barcode: " & BarcodeId, ""}
        ' Four numbers a line, so that a whole ticket fits on the page.
        Dim Numbers() As String = Barcodes.Split(","c).GroupBy(Function(N) N).Select(Function(N) (N.Key & " x " & N.Count()).PadRight(9)).ToArray()
        ' GroupBy keeps the order in which each number first appears. For example, "05,05,42"
        ' becomes "05 x 2" and "42 x 1", each padded to 9 characters. Each line joins up to four
        ' of these and trims the trailing padding.
        For I As Integer = 0 To Numbers.Length - 1 Step 4
            Lines.Add("  " & String.Join("", Numbers.Skip(I).Take(4)).TrimEnd())
        Next
        Lines.Add("")
        Lines.Add("Tickets: " & Count & "  Amount: Rs " & Format(Amount, "0.00"))
        Lines.Add("")
        ' The lines go to the print form in size 8 bold, and then its print handler is called
        ' directly, without any click.
        My.Forms.FrmPrint.Initialization(Lines.ToArray(), 8, FontStyle.Bold)
        My.Forms.FrmPrint.BtnPrint_Click(Nothing, Nothing)
    End Sub

    Private Sub BtnClaim_Click(sender As Object, e As EventArgs) Handles BtnClaim.Click
        Dim Api As New ClsAPI
        Dim BarcodeId As String = TbTSN.Text.Trim
        Dim Win As String = Nothing

        ' A TSN made only of spaces counts as empty after Trim.
        If BarcodeId = "" Then
            MsgBox("Enter the TSN to claim!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If Not Api.Claim(BarcodeId, Win) Then
            MsgBox(Api.GetLastError, MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The receipt is printed before the win is shown. The TSN box is cleared only after a
        ' successful claim, so a failed claim keeps the TSN for another try.
        PrintClaimReceipt(BarcodeId, Win)
        MsgBox("Win " & Win, MsgBoxStyle.Information)
        TbTSN.Text = ""
    End Sub
#End Region

#Region "other screens"
    Private Sub BtnResult_Click(sender As Object, e As EventArgs) Handles BtnResult.Click
        FrmResult.Show()
    End Sub

    Private Sub BtnReport_Click(sender As Object, e As EventArgs) Handles BtnReport.Click
        FrmReport.Show()
    End Sub

    Private Sub BtnBetDetails_Click(sender As Object, e As EventArgs) Handles BtnBetDetails.Click
        FrmBetDetail.Show()
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        ' Exit reuses the login form's quit handler instead of closing only this form.
        FrmLogin.BtnQuit_Click(sender, e)
    End Sub
#End Region

End Class
