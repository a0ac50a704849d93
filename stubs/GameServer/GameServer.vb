' Stand-in for the game server that the terminal talks to: a plain HTTP server with JSON, on
' this machine only. It keeps the agents (agents.txt), the draw schedule (App.config), the tickets
' sold and each draw's result in memory, and forgets them when it stops.
Public Class GameServer

    Public Class Ticket
        Public Barcode As String
        Public Agent As String
        Public Draw As DateTime
        Public Bought As DateTime
        Public Bets As Dictionary(Of String, Integer)
        Public Count As Integer
        Public Cancelled As Boolean
        Public Claimed As Boolean
        Public Win As Double
    End Class

    Public FirstDraw As TimeSpan = TimeSpan.Zero
    Public IntervalMinutes As Integer = 8
    Public DrawsPerDay As Integer = 179
    Public Payout As Double = 160
    Public Commission As Double = 0.1
    ' The server's time; a test may move it on.
    Public Clock As Func(Of DateTime) = Function() DateTime.Now

    Private ReadOnly Agents As New Dictionary(Of String, String())
    Private ReadOnly Tickets As New List(Of Ticket)
    Private ReadOnly Results As New Dictionary(Of DateTime, Integer())
    Private ReadOnly Draw As New Random()
    Private Listener As Net.HttpListener
    Private LastBarcode As Integer = 0

    Public Shared Sub Main()
        Dim Settings = Configuration.ConfigurationManager.AppSettings
        Dim Server As New GameServer(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "agents.txt")) With {
            .FirstDraw = TimeSpan.Parse(Settings("FirstDraw")),
            .IntervalMinutes = CInt(Settings("IntervalMinutes")),
            .DrawsPerDay = CInt(Settings("DrawsPerDay")),
            .Payout = CDbl(Settings("Payout")),
            .Commission = CDbl(Settings("Commission"))}
        Server.Start(Settings("Address"))
        Console.WriteLine("Game server listening on " & Settings("Address"))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Reads the agents, one a line: id,password,name.
    ''' </summary>
    Public Sub New(ByVal AgentsFile As String)
        For Each Line As String In IO.File.ReadAllLines(AgentsFile)
            Dim Fields() As String = Line.Split(","c)
            If Fields.Length = 3 Then Agents(Fields(0).Trim) = {Fields(1).Trim, Fields(2).Trim}
        Next
    End Sub

    Public Sub Start(ByVal Address As String)
        Listener = New Net.HttpListener()
        Listener.Prefixes.Add(Address)
        Listener.Start()
        Dim Worker As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        Worker.Start()
    End Sub

    Public Sub [Stop]()
        Listener.Close()
    End Sub

    Private Sub Serve()
        While Listener.IsListening
            Dim Context As Net.HttpListenerContext
            Try
                Context = Listener.GetContext()
            Catch ex As Exception
                Exit While
            End Try
            Dim Reply As JObject
            Try
                Using Reader As New IO.StreamReader(Context.Request.InputStream, Text.Encoding.UTF8)
                    Reply = Answer(Context.Request.Url.AbsolutePath.Trim("/"c), JObject.Parse(Reader.ReadToEnd()))
                End Using
            Catch ex As Exception
                Reply = Refuse("Bad request: " & ex.Message)
            End Try
            Dim Body() As Byte = Text.Encoding.UTF8.GetBytes(Reply.ToString(Newtonsoft.Json.Formatting.None))
            Context.Response.ContentType = "application/json"
            Context.Response.ContentLength64 = Body.Length
            Context.Response.OutputStream.Write(Body, 0, Body.Length)
            Context.Response.Close()
        End While
    End Sub

    Private Shared Function Refuse(ByVal Reason As String) As JObject
        Return New JObject(New JProperty("error", Reason))
    End Function

    ''' <summary>
    ''' The day's draws, in order.
    ''' </summary>
    Public Function DrawsOf(ByVal Day As Date) As List(Of DateTime)
        Dim Draws As New List(Of DateTime)
        For I As Integer = 0 To DrawsPerDay - 1
            Dim Time As DateTime = Day.Date + FirstDraw + TimeSpan.FromMinutes(I * IntervalMinutes)
            If Time.Date <> Day.Date Then Exit For
            Draws.Add(Time)
        Next
        Return Draws
    End Function

    ''' <summary>
    ''' The result and bonus of a draw whose time has passed, drawn at random the first time it is asked for.
    ''' </summary>
    Private Function ResultOf(ByVal DrawTime As DateTime) As Integer()
        If Not Results.ContainsKey(DrawTime) Then
            Results(DrawTime) = {Draw.Next(100), If(Draw.Next(10) = 0, Draw.Next(2, 6), 0)}
        End If
        Return Results(DrawTime)
    End Function

    Private Function WinOf(ByVal Sold As Ticket) As Double
        Dim Drawn() As Integer = ResultOf(Sold.Draw)
        Dim Quantity As Integer = 0
        Sold.Bets.TryGetValue(Drawn(0).ToString("D2"), Quantity)
        Return Quantity * Payout * Math.Max(Drawn(1), 1)
    End Function

    Private Function Row(ByVal Sold As Ticket, ByVal Now As DateTime) As JObject
        Dim Status As String
        If Sold.Cancelled Then
            Status = "Cancelled"
        ElseIf Sold.Draw > Now Then
            Status = "Pending"
        Else
            Status = WinOf(Sold).ToString
        End If
        Return New JObject(New JProperty("time", Sold.Draw.ToString("HH:mm")), New JProperty("barcode", Sold.Barcode),
                           New JProperty("point", (Sold.Count * 2).ToString), New JProperty("status", Status),
                           New JProperty("claimed", If(Sold.Claimed, "Y", "N")))
    End Function

    Private Shared Function DayOf(ByVal Text As String) As Date
        Return Date.ParseExact(Text, "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Answers one request of an agent; a refusal carries its reason as "error".
    ''' </summary>
    Public Function Answer(ByVal Path As String, ByVal Request As JObject) As JObject
        SyncLock Tickets
            Dim Agent As String = CStr(Request("agent"))
            If Agent Is Nothing OrElse Not Agents.ContainsKey(Agent) OrElse Agents(Agent)(0) <> CStr(Request("password")) Then
                Return Refuse("Invalid agent id or password")
            End If
            Dim Now As DateTime = Clock()
            Dim Sold As Ticket = Nothing
            If Request("barcode") IsNot Nothing Then
                Sold = Tickets.FirstOrDefault(Function(T) T.Barcode = CStr(Request("barcode")) AndAlso T.Agent = Agent)
                If Sold Is Nothing Then Return Refuse("Invalid barcode")
            End If

            Select Case Path
                Case "login"
                    Return New JObject(New JProperty("name", Agents(Agent)(1)))

                Case "games"
                    Return New JObject(New JProperty("games", New JArray(New JObject(New JProperty("id", 0), New JProperty("name", "Two Digit")))))

                Case "draws"
                    Return New JObject(New JProperty("draws", New JArray(DrawsOf(Now).Select(Function(T) T.ToString("HH:mm")))))

                Case "result"
                    Dim Played = DrawsOf(DayOf(CStr(Request("date")))).Where(Function(T) T <= Now).ToList()
                    If Played.Count = 0 Then Return Refuse("No Data")
                    Return New JObject(New JProperty("results", New JArray(Played.Select(Function(T) New JObject(
                        New JProperty("time", T.ToString("HH:mm")), New JProperty("result", ResultOf(T)(0)), New JProperty("bonus", ResultOf(T)(1)))))))

                Case "report"
                    Dim FromDay As Date = DayOf(CStr(Request("from"))), ToDay As Date = DayOf(CStr(Request("to")))
                    Dim Mine = Tickets.Where(Function(T) T.Agent = Agent AndAlso T.Bought.Date >= FromDay AndAlso T.Bought.Date <= ToDay).ToList()
                    Dim Play As Double = Mine.Sum(Function(T) T.Count * 2)
                    Dim Cancel As Double = Mine.Where(Function(T) T.Cancelled).Sum(Function(T) T.Count * 2)
                    Return New JObject(New JProperty("play", Play), New JProperty("cancel", Cancel),
                                       New JProperty("claim", Mine.Where(Function(T) T.Claimed).Sum(Function(T) T.Win)),
                                       New JProperty("commission", Math.Round((Play - Cancel) * Commission, 2)))

                Case "barcodes"
                    Dim Day As Date = DayOf(CStr(Request("date")))
                    Dim Mine = Tickets.Where(Function(T) T.Agent = Agent AndAlso T.Draw.Date = Day).ToList()
                    If CInt(Request("game")) <> 0 OrElse Mine.Count = 0 Then Return Refuse("No Data")
                    Return New JObject(New JProperty("tickets", New JArray(Mine.Select(Function(T) Row(T, Now)))))

                Case "ticket"
                    If Sold Is Nothing Then Return Refuse("Invalid barcode")
                    Return New JObject(New JProperty("numbers", Numbers(Sold)))

                Case "cancel"
                    If Sold Is Nothing Then Return Refuse("Invalid barcode")
                    If Sold.Cancelled Then Return Refuse("Ticket already cancelled")
                    If Sold.Draw <= Now Then Return Refuse("Draw time is over")
                    Sold.Cancelled = True
                    Return New JObject(New JProperty("tickets", New JArray(Row(Sold, Now))))

                Case "claim"
                    If Sold Is Nothing Then Return Refuse("Invalid barcode")
                    If Sold.Cancelled Then Return Refuse("Ticket is cancelled")
                    If Sold.Draw > Now Then Return Refuse("Result not declared yet")
                    If Sold.Claimed Then Return Refuse("Already claimed")
                    Dim Win As Double = WinOf(Sold)
                    If Win = 0 Then Return Refuse("No win on this ticket")
                    Sold.Claimed = True
                    Sold.Win = Win
                    Return New JObject(New JProperty("win", Win))

                Case "buy"
                    Dim DrawTime As DateTime = DrawsOf(Now).FirstOrDefault(Function(T) T.ToString("HH:mm") = CStr(Request("draw")))
                    If DrawTime = Nothing Then Return Refuse("Invalid draw time")
                    If DrawTime <= Now Then Return Refuse("Draw time is over")
                    Dim Bets As New Dictionary(Of String, Integer)
                    For Each Bet As JProperty In CType(Request("bets"), JObject).Properties()
                        Dim Number As Integer
                        If Bet.Name.Length <> 2 OrElse Not Integer.TryParse(Bet.Name, Number) OrElse CInt(Bet.Value) < 0 Then Return Refuse("Invalid bet " & Bet.Name)
                        If CInt(Bet.Value) > 0 Then Bets(Bet.Name) = CInt(Bet.Value)
                    Next
                    If Bets.Count = 0 Then Return Refuse("No bets")
                    LastBarcode += 1
                    Sold = New Ticket With {.Barcode = Now.ToString("yyMMdd") & LastBarcode.ToString("D6"), .Agent = Agent, .Draw = DrawTime,
                                            .Bought = Now, .Bets = Bets, .Count = Bets.Values.Sum()}
                    Tickets.Add(Sold)
                    Return New JObject(New JProperty("barcode", Sold.Barcode), New JProperty("draw", DrawTime.ToString("HH:mm")),
                                       New JProperty("count", Sold.Count), New JProperty("amount", Sold.Count * 2),
                                       New JProperty("date", Now.ToString("dd-MM-yyyy")), New JProperty("time", Now.ToString("hh:mm:ss tt")),
                                       New JProperty("numbers", Numbers(Sold)))
            End Select
            Return Refuse("Unknown request " & Path)
        End SyncLock
    End Function

    ''' <summary>
    ''' The ticket's numbers, one entry for each Rs 2 ticket.
    ''' </summary>
    Private Shared Function Numbers(ByVal Sold As Ticket) As String
        Return String.Join(",", Sold.Bets.OrderBy(Function(B) B.Key).SelectMany(Function(B) Enumerable.Repeat(B.Key, B.Value)))
    End Function

End Class
