Imports Newtonsoft.Json.Linq

''' <summary>
''' The program's client of the game server: each call posts JSON to the server at
''' My.Settings.ServerUrl and returns True, or False with the reason in GetLastError.
''' Every call after Login carries the agent's id and password.
''' </summary>
Public Class ClsAPI

    ''' <summary>
    ''' The games a ticket can be for, in the order the server numbers them.
    ''' </summary>
    Public Enum TypeOfBets
        Two_Digit = 0
    End Enum

    Public Structure StructGameList
        Dim GameId As Integer
        Dim GameName As String
    End Structure

    Public Structure StructResult
        Dim TimeStamp As String
        Dim ResultVal As Integer
        Dim Bonus As Integer
    End Structure

    Public Structure StructReport
        Dim playpoints As Double
        Dim cancelpoints As Double
        Dim claimpoints As Double
        Dim Commission As Double
    End Structure

    Public Structure StructBarcode
        Dim Time As String
        Dim Barcode As String
        Dim Point As String
        Dim Status As String
        Dim IsClaimed As String
    End Structure

    Public Structure StructTicket
        Dim Barcode As String
        Dim DrawTime As String
        Dim Count As Integer
        Dim Amount As Double
        Dim PurchaseDate As String
        Dim PurchaseTime As String
        Dim Barcodes As String
    End Structure

    Private LastError As String = ""

    Public Function GetLastError() As String
        Return LastError
    End Function

    ''' <summary>
    ''' Posts Request to the server's Path; Nothing when the server can't be reached or refuses.
    ''' </summary>
    Private Function Post(ByVal Path As String, ByVal Request As JObject, Optional ByVal Agent As String = Nothing, Optional ByVal AgentPassword As String = Nothing) As JObject
        LastError = ""
        ' Request is changed in place, so the caller's JObject gains the "agent" and "password"
        ' keys. Login passes its own id and password because UserName is not yet set when it runs;
        ' every other call falls back to the module-wide UserName and Password.
        Request("agent") = If(Agent, UserName)
        Request("password") = If(AgentPassword, Password)
        Try
            Dim Web As Net.HttpWebRequest = CType(Net.WebRequest.Create(My.Settings.ServerUrl.TrimEnd("/"c) & "/" & Path), Net.HttpWebRequest)
            Web.Method = "POST"
            Web.ContentType = "application/json"
            ' The 10000 ms limit covers both GetRequestStream and GetResponse. A call that runs
            ' past it throws a WebException, which lands in the Catch below.
            Web.Timeout = 10000
            Dim Body() As Byte = Text.Encoding.UTF8.GetBytes(Request.ToString(Newtonsoft.Json.Formatting.None))
            Using Stream As IO.Stream = Web.GetRequestStream()
                Stream.Write(Body, 0, Body.Length)
            End Using
            ' GetResponse throws a WebException when the HTTP status is not a success, so such
            ' replies go to the Catch instead of being parsed.
            Using Answer As Net.WebResponse = Web.GetResponse(), Reader As New IO.StreamReader(Answer.GetResponseStream(), Text.Encoding.UTF8)
                Dim Response As JObject = JObject.Parse(Reader.ReadToEnd())
                ' Any reply that holds an "error" key counts as a refusal, even when it carries
                ' other fields as well. The server reports a refused request this way inside a
                ' successful HTTP reply.
                If Response("error") IsNot Nothing Then
                    LastError = Response("error").ToString
                    Return Nothing
                End If
                Return Response
            End Using
        Catch ex As Exception
            ' Connection failures, timeouts, non-success statuses and bodies that are not valid
            ' JSON all end here under the same prefix.
            LastError = "Server not responding: " & ex.Message
            Return Nothing
        End Try
    End Function

    Public Function Login(ByVal Id As String, ByVal AgentPassword As String) As Boolean
        ' On success Id becomes the module-wide UserName, which every later Post sends. The name
        ' shown to the agent comes from the reply's "name".
        Dim Response As JObject = Post("login", New JObject(), Id, AgentPassword)
        If Response Is Nothing Then Return False
        UserName = Id
        AgentName = Response("name").ToString
        Return True
    End Function

    Public Function Result(ByVal ResultDate As String, ByRef Results() As StructResult) As Boolean
        Dim Response As JObject = Post("result", New JObject(New JProperty("date", ResultDate)))
        If Response Is Nothing Then Return False
        Dim Items As JArray = Response("results")
        ' ReDim with Items.Count - 1 gives an empty array when the server sends no rows, since
        ' ReDim x(-1) has zero elements. The caller's array is replaced and keeps the server's
        ' order.
        ReDim Results(Items.Count - 1)
        For I As Integer = 0 To Items.Count - 1
            Results(I).TimeStamp = Items(I)("time").ToString
            Results(I).ResultVal = CInt(Items(I)("result"))
            Results(I).Bonus = CInt(Items(I)("bonus"))
        Next
        Return True
    End Function

    Public Function GameList(ByRef Games() As StructGameList) As Boolean
        Dim Response As JObject = Post("games", New JObject())
        If Response Is Nothing Then Return False
        Dim Items As JArray = Response("games")
        ' The caller's array is replaced only after a successful Post. On False it is left as it
        ' was, as in every ByRef method here.
        ReDim Games(Items.Count - 1)
        For I As Integer = 0 To Items.Count - 1
            Games(I).GameId = CInt(Items(I)("id"))
            Games(I).GameName = Items(I)("name").ToString
        Next
        Return True
    End Function

    Public Function Report(ByVal FromDate As String, ByVal ToDate As String, ByRef Reports() As StructReport) As Boolean
        Dim Response As JObject = Post("report", New JObject(New JProperty("from", FromDate), New JProperty("to", ToDate)))
        If Response Is Nothing Then Return False
        ' The totals cover the whole FromDate to ToDate range, so the array always holds exactly
        ' one element.
        ReDim Reports(0)
        Reports(0).playpoints = CDbl(Response("play"))
        Reports(0).cancelpoints = CDbl(Response("cancel"))
        Reports(0).claimpoints = CDbl(Response("claim"))
        Reports(0).Commission = CDbl(Response("commission"))
        Return True
    End Function

    ''' <summary>
    ''' Barcode and Cancel share this parser. Each field is copied as text, so Point and IsClaimed
    ''' stay strings and are not converted.
    ''' </summary>
    Private Function ReadTickets(ByVal Response As JObject) As StructBarcode()
        Dim Items As JArray = Response("tickets")
        Dim Tickets(Items.Count - 1) As StructBarcode
        For I As Integer = 0 To Items.Count - 1
            Tickets(I).Time = Items(I)("time").ToString
            Tickets(I).Barcode = Items(I)("barcode").ToString
            Tickets(I).Point = Items(I)("point").ToString
            Tickets(I).Status = Items(I)("status").ToString
            Tickets(I).IsClaimed = Items(I)("claimed").ToString
        Next
        Return Tickets
    End Function

    Public Function Barcode(ByVal BetType As TypeOfBets, ByVal BetDate As String, ByRef Tickets() As StructBarcode) As Boolean
        Dim Response As JObject = Post("barcodes", New JObject(New JProperty("game", CInt(BetType)), New JProperty("date", BetDate)))
        If Response Is Nothing Then Return False
        ' Tickets is assigned only after the refusal check, so a failed call leaves the caller's
        ' array untouched.
        Tickets = ReadTickets(Response)
        Return True
    End Function

    Public Function PrintTicket(ByVal BarcodeId As String, ByRef Barcodes As String) As Boolean
        Dim Response As JObject = Post("ticket", New JObject(New JProperty("barcode", BarcodeId)))
        If Response Is Nothing Then Return False
        ' "numbers" is kept as the raw string the server sends, with no splitting.
        Barcodes = Response("numbers").ToString
        Return True
    End Function

    Public Function Cancel(ByVal BarcodeId As String, ByVal BetType As TypeOfBets, ByRef Tickets() As StructBarcode) As Boolean
        Dim Response As JObject = Post("cancel", New JObject(New JProperty("barcode", BarcodeId), New JProperty("game", CInt(BetType))))
        If Response Is Nothing Then Return False
        ' The cancel reply is read with the same "tickets" layout as the barcode list, so Tickets
        ' receives whatever rows the server sends back.
        Tickets = ReadTickets(Response)
        Return True
    End Function

    Public Function Claim(ByVal BarcodeId As String, ByRef Win As String) As Boolean
        Dim Response As JObject = Post("claim", New JObject(New JProperty("barcode", BarcodeId)))
        If Response Is Nothing Then Return False
        Win = Response("win").ToString
        Return True
    End Function

    ''' <summary>
    ''' The day's draw times, HH:mm, in order.
    ''' </summary>
    Public Function DrawTimes(ByRef Times() As String) As Boolean
        Dim Response As JObject = Post("draws", New JObject())
        If Response Is Nothing Then Return False
        ' ToObject turns the JSON array straight into a String array, keeping the server's order.
        Times = Response("draws").ToObject(Of String())()
        Return True
    End Function

    ''' <summary>
    ''' Buys a ticket for today's draw at DrawTime; Bets holds each number ("00" to "99") with its quantity.
    ''' </summary>
    Public Function Buy(ByVal DrawTime As String, ByVal Bets As Dictionary(Of String, Integer), ByRef Ticket As StructTicket) As Boolean
        ' JObject.FromObject turns the dictionary into a JSON object keyed by number, e.g.
        ' {"07":3,"42":1}. The game is always sent as Two_Digit, whatever Digit holds.
        Dim Response As JObject = Post("buy", New JObject(New JProperty("game", CInt(TypeOfBets.Two_Digit)), New JProperty("draw", DrawTime), New JProperty("bets", JObject.FromObject(Bets))))
        If Response Is Nothing Then Return False
        Ticket.Barcode = Response("barcode").ToString
        Ticket.DrawTime = Response("draw").ToString
        ' Count and Amount are taken from the reply rather than worked out locally, so the ticket
        ' shows what the server charged.
        Ticket.Count = CInt(Response("count"))
        Ticket.Amount = CDbl(Response("amount"))
        Ticket.PurchaseDate = Response("date").ToString
        Ticket.PurchaseTime = Response("time").ToString
        Ticket.Barcodes = Response("numbers").ToString
        Return True
    End Function

End Class
