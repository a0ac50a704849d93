''' <summary>
''' Lists bets for the chosen bet type and date, fetched through ClsAPI.Barcode, and lets the user
''' reprint, cancel or claim the selected bet. The Response array is shared: BetDetail fills it from
''' the API, FillDataGrid copies it into the grid, and the cancel handler also passes it to
''' Api.Cancel. The handlers read the selected row by fixed column numbers (0 time, 1 barcode, 2
''' point, 4 claimed flag), which FillDataGrid sets. After a successful cancel or claim, BetDetail
''' runs again so the grid shows the new state.
''' </summary>
Public Class FrmBetDetail
    ''' <summary>
    ''' Holds the rows from the last Api.Barcode call, and FillDataGrid only runs after that call
    ''' succeeds; Nothing means nothing has been fetched yet.
    ''' </summary>
    Dim Response() As ClsAPI.StructBarcode

    Private Sub FrmBetDetail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = Title
        BtnView.FlatAppearance.BorderSize = 0
        BtnView.FlatAppearance.MouseOverBackColor = Color.Transparent
        BtnView.FlatAppearance.MouseDownBackColor = Color.Transparent

        BtnClose.FlatAppearance.BorderSize = 0
        BtnClose.FlatAppearance.MouseOverBackColor = Color.Transparent
        BtnClose.FlatAppearance.MouseDownBackColor = Color.Transparent

        ' The form is kept above other windows only when DEBUG_MODE is off.
        If Not DEBUG_MODE Then TopMost = True

        DgvBetDetail.Rows.Clear()

        ' The bet types must be loaded before BetDetail runs below, because BetDetail reads
        ' CbBetTypes.SelectedIndex.
        AddTypeOfBets()
        CollectDates()

        ' Uses the same "dd-MMM-yy" pattern as CollectDates, so today's entry matches the last
        ' item in the list.
        CbDate.Text = Format(Now, "dd-MMM-yy")

        DgvBetDetail.ForeColor = Color.White

        BetDetail()
    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click
        Close()
    End Sub

    Private Sub AddTypeOfBets()
        ' The Count check stops the enum names from being added twice if this is called again.
        If CbBetTypes.Items.Count = 0 Then
            ' Items follow the GetValues order, so SelectedIndex is the enum member's position and
            ' is sent as the bet type; a member named A_B is shown as "A B".
            For Each Types As ClsAPI.TypeOfBets In [Enum].GetValues(GetType(ClsAPI.TypeOfBets))
                CbBetTypes.Items.Add(Types.ToString.Replace("_", " "))
            Next
            CbBetTypes.Text = CbBetTypes.Items(0)
        End If
    End Sub

    Private Sub CollectDates()
        ' The loop from 0 to 365 adds 366 entries, running from 365 days ago through today, oldest
        ' first.
        Dim Tempdate As Date = Now.AddDays(-365)

        CbDate.Items.Clear()

        For i As Integer = 0 To 365
            CbDate.Items.Add(Format(Tempdate, "dd-MMM-yy"))
            Tempdate = Tempdate.AddDays(1)
        Next
    End Sub

    Private Sub BetDetail()
        Dim Api As New ClsAPI
        LbMsg.Text = ""
        DgvBetDetail.Rows.Clear()

        ' The date sent is the text of DtpDate, not CbDate; the grid is filled only when the call
        ' returns True.
        If Not Api.Barcode(CbBetTypes.SelectedIndex, DtpDate.Text, Response) Then
            ' "No Data" is treated as an empty result, so it shows only a label message instead of
            ' an error box.
            If Api.GetLastError = "No Data" Then
                DgvBetDetail.Rows.Clear()
                LbMsg.Text = "No Bet Details Found"
            Else
                MsgBox("Retrieving Bet Details Failed! " & Api.GetLastError, MsgBoxStyle.Exclamation)
                LbMsg.Text = Api.GetLastError
            End If
            Exit Sub
        End If

        FillDataGrid()
    End Sub

    Private Sub RePrint()
        Dim Api As New ClsAPI
        Dim BarcodeId As String
        Dim NumberOfBets As Integer
        Dim PurchaseDate As String = Nothing
        Dim PurchaseTime As String = Nothing
        Dim CashierName As String = Nothing
        Dim Barcodes As String = Nothing

        LbMsg.Text = ""

        Try
            ' SelectedRows(0) throws when no row is selected, and the catch below turns that into
            ' "Select an item!".
            If DgvBetDetail.SelectedRows(0).Cells(1).Value Is Nothing Then
                MsgBox("No bets found!", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            BarcodeId = DgvBetDetail.SelectedRows(0).Cells(1).Value.ToString
            If BarcodeId = "" Then
                MsgBox("BarcodeId cannot empty!", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            If Not Api.PrintTicket(BarcodeId, Barcodes) Then
                MsgBox("RePrint Failed! " & Api.GetLastError, MsgBoxStyle.Exclamation)
                LbMsg.Text = Api.GetLastError
                Exit Sub
            End If

            ' Barcodes comes back comma separated. For "12,34,12", Length is 3, NumberOfBets is 2
            ' and the amount argument is 3 * 2 = 6.
            Dim arrBarcode() As String = Barcodes.Split(","c)
            NumberOfBets = arrBarcode.Distinct.Count
            PurchaseDate = Format(DtpDate.Value, "dd-MM-yyyy ")
            ' The purchase time is taken from grid column 0, and the date from the picker.
            PurchaseTime = DgvBetDetail.SelectedRows(0).Cells(0).Value.ToString

            FrmGame.PrintBuyReceipt(Barcodes, BarcodeId, Digit, arrBarcode.Length, NumberOfBets, arrBarcode.Length * 2, Format(Now, "hh:mm:ss"), PurchaseDate, PurchaseTime, CashierName)

        Catch ex As Exception
            MsgBox("Select an item! " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Public Sub FindBarcode(BarcodeLastDigits As String)
        If BarcodeLastDigits = "" Then

        End If
    End Sub

    Private Sub BtnView_Click(sender As Object, e As EventArgs) Handles BtnView.Click
        BtnView.Enabled = False
        BetDetail()
        BtnView.Enabled = True
    End Sub

    Private Sub BtnRePrint_Click(sender As Object, e As EventArgs) Handles BtnRePrint.Click
        BtnRePrint.Enabled = False
        RePrint()
        BtnRePrint.Enabled = True
    End Sub

    Private Sub BtnTktCancel_Click(sender As Object, e As EventArgs) Handles BtnTktCancel.Click
        Dim Api As New ClsAPI
        Dim BarcodeId As String

        LbMsg.Text = ""

        Try
            ' Column 0 is checked here because the time comparison below reads it.
            If DgvBetDetail.SelectedRows(0).Cells(0).Value Is Nothing Then
                MsgBox("No bets found!", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' The selected row's time is joined to the date picked in DtpDate and compared with
            ' Now. Time text that CDate cannot parse throws and ends in the catch below.
            If CDate(Format(DtpDate.Value, "yyyy-MM-dd ") & DgvBetDetail.SelectedRows(0).Cells(0).Value.ToString).CompareTo(Now) < 0 Then
                MsgBox("Time is over!", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            BarcodeId = DgvBetDetail.SelectedRows(0).Cells(1).Value.ToString
            If BarcodeId = "" Then
                MsgBox("BarcodeId cannot empty!", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            If Not Api.Cancel(BarcodeId, CbBetTypes.SelectedIndex, Response) Then
                MsgBox(Api.GetLastError, MsgBoxStyle.Exclamation)
                LbMsg.Text = Api.GetLastError
                Exit Sub
            End If

            ' Column 2 holds the bet's point value, which is printed on the receipt.
            PrintClaimReceipt(BarcodeId, DgvBetDetail.SelectedRows(0).Cells(2).Value.ToString)
            MsgBox("Cancellation successful!", MsgBoxStyle.Information)
            ' Reloading the list makes the cancelled bet's new status visible.
            BetDetail()

        Catch ex As Exception
            MsgBox("Select an item! " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub BtnTktClaim_Click(sender As Object, e As EventArgs) Handles BtnTktClaim.Click
        Dim Api As New ClsAPI
        Dim BarcodeId As String
        Dim Win As String = Nothing
        Dim PurchasedDate As String = Nothing

        LbMsg.Text = ""

        Try
            If DgvBetDetail.SelectedRows(0).Cells(1).Value Is Nothing Then
                MsgBox("No bets found!", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' A row already marked "Y" in the IsClaimed column is stopped here, before any claim
            ' request is sent.
            If DgvBetDetail.SelectedRows(0).Cells(4).Value.ToString = "Y" Then
                MsgBox("Already Claimed!", MsgBoxStyle.Information)
                Exit Sub
            End If

            BarcodeId = DgvBetDetail.SelectedRows(0).Cells(1).Value.ToString
            If BarcodeId = "" Then
                MsgBox("BarcodeId cannot be empty!", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' Win is filled by the claim call, then printed and shown to the user.
            If Not Api.Claim(BarcodeId, Win) Then
                MsgBox(Api.GetLastError, MsgBoxStyle.Exclamation)
                LbMsg.Text = Api.GetLastError
                Exit Sub
            End If

            PrintClaimReceipt(BarcodeId, Win)
            MsgBox("Win " & Win, MsgBoxStyle.Information)
            BetDetail()

        Catch ex As Exception
            MsgBox("Select an item! " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub DgvBetDetail_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgvBetDetail.CellClick
        ' Clicking a barcode cell copies its value to the message label; RowIndex -1 is the header
        ' row and is skipped.
        If e.ColumnIndex = 1 AndAlso e.RowIndex >= 0 Then
            LbMsg.Text = DgvBetDetail(e.ColumnIndex, e.RowIndex).Value
        End If
    End Sub

    Private Function FillDataGrid() As Boolean
        DgvBetDetail.Rows.Clear()

        ' When nothing has been fetched, the grid is left empty and False is returned.
        If Response Is Nothing Then Return False

        If Response.Length > 0 Then
            ' The loop below writes rows LBound through UBound, so the grid must hold
            ' Response.Length rows before it runs; the new row at the end takes no values.
            DgvBetDetail.Rows.Insert(LBound(Response), Response.Length)

            ' Grid row i matches Response(i) because the rows were inserted starting at LBound.
            For i As Integer = LBound(Response) To UBound(Response)
                DgvBetDetail(0, i).Value = Response(i).Time
                DgvBetDetail(1, i).Value = Response(i).Barcode
                DgvBetDetail(2, i).Value = Response(i).Point
                DgvBetDetail(3, i).Value = Response(i).Status
                ' These column positions are the ones that RePrint, cancel and claim read by
                ' index, so changing them here breaks those handlers.
                DgvBetDetail(4, i).Value = Response(i).IsClaimed
            Next

            Return True
        Else
            Return False
        End If
    End Function
End Class
