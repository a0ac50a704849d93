''' <summary>
''' Form that, when Go is pressed, asks ClsAPI for the results of the date chosen in DtpDate and
''' fills DgvResult with each result's timestamp, two-digit value and bonus, reporting any server
''' error in a message box and in LbGoResponse. A game list fetched from ClsAPI is kept in the
''' Response field, so that its names can fill CbGameName and GetGameName can map a game id back to
''' its name.
''' </summary>
Public Class FrmResult

    Private Response(0) As ClsAPI.StructGameList

    Private Sub FrmResult_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = Title
        If DEBUG_MODE = False Then Me.TopMost = True
        CbDate.Text = Format(Now(), "yyyy-MM-dd")
    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

    Private Sub CollectDates()
        ' Starting 365 days back and looping 0 To 365 adds 366 entries, the last being today's
        ' date.
        Dim L_Date As Date = Now().AddDays(-365)
        For Iter As Integer = 0 To 365
            CbDate.Items.Add(Format(L_Date, "yyyy-MM-dd"))
            L_Date = L_Date.AddDays(1)
        Next
    End Sub
    Private Sub ResultDetail()
        Dim Server As New ClsAPI
        Dim Results(0) As ClsAPI.StructResult

        LbGoResponse.Text = ""
        DgvResult.Rows.Clear()
        If IsDate(DtpDate.Value) = False Then
            MsgBox("Invalid Date!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If Server.Result(DtpDate.Text, Results) = False Then
            MsgBox("Result Response Failed! " & Server.GetLastError, MsgBoxStyle.Exclamation)
            LbGoResponse.Text = Server.GetLastError
            Exit Sub
        End If

        DgvResult.Rows.Insert(LBound(Results), UBound(Results) + 1)
        For I As Integer = LBound(Results) To UBound(Results)
            DgvResult.Item(0, I).Value = Results(I).TimeStamp
            ' D2 pads single digits, so 7 is shown as 07.
            DgvResult.Item(1, I).Value = Results(I).ResultVal.ToString("D2")
            DgvResult.Item(2, I).Value = Results(I).Bonus.ToString
        Next
    End Sub

    Private Sub GetGameNameList()
        Dim Server As New ClsAPI

        If Server.GameList(Response) = False Then
            MsgBox("Game List Response Failed! " & Server.GetLastError, MsgBoxStyle.Critical)
            LbGoResponse.Text = Server.GetLastError
            Exit Sub
        End If
        For I As Integer = LBound(Response) To UBound(Response)
            CbGameName.Items.Add(Response(I).GameName)
        Next
        If CbGameName.Items.Count > 0 Then CbGameName.SelectedIndex = 0
    End Sub

    Private Function GetGameName(ByVal GameId As Integer) As String
        Dim Result As String = ""
        ' Returns the first match, or an empty string when no entry has that id.
        For I As Integer = LBound(Response) To UBound(Response)
            If Response(I).GameId = GameId Then
                Result = Response(I).GameName
                Exit For
            End If
        Next
        Return Result
    End Function

    Private Sub BtnGo_Click(sender As Object, e As EventArgs) Handles BtnGo.Click
        Me.BtnGo.Enabled = False
        Call ResultDetail()
        Me.BtnGo.Enabled = True
    End Sub
End Class
