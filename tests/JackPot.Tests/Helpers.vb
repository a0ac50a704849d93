''' <summary>
''' What the tests share: a stand-in of the game server on this machine with the program pointed
''' at it, the program's screens, and message boxes that close themselves.
''' </summary>
Public Module Helpers

    Public ReadOnly Folder As String = IO.Path.GetDirectoryName(GetType(Helpers).Assembly.Location)
    Public Server As GameServer.GameServer
    Private NextPort As Integer = 8091

    ''' <summary>
    ''' Starts a stand-in of the game server for one test, with a draw every minute of the day,
    ''' points the program at it and drops the screens that the last test left.
    ''' </summary>
    Public Sub NewServer()
        If Server IsNot Nothing Then Server.Stop()
        Server = New GameServer.GameServer(IO.Path.Combine(Folder, "agents.txt")) With {.IntervalMinutes = 1, .DrawsPerDay = 1440}
        Server.Start("http://127.0.0.1:" & NextPort & "/")
        Global.JackPot.My.MySettings.Default("ServerUrl") = "http://127.0.0.1:" & NextPort & "/"
        NextPort += 1
        For Each Screen As String In {"FrmGame", "FrmLogin", "FrmResult", "FrmReport", "FrmBetDetail", "FrmPrint"}
            CallByName(Forms, Screen, CallType.Set, New Object() {Nothing})
        Next
    End Sub

    'The program's My.Forms: the default instances that its screens open.
    Public ReadOnly Property Forms As Object
        Get
            Return Global.JackPot.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs Action; each message box it opens is closed at once, and the texts are returned.
    ''' </summary>
    Public Function Messages(ByVal Action As Action) As List(Of String)
        Dim Seen As New List(Of String)
        Dim Closer As New Timer With {.Interval = 20}
        AddHandler Closer.Tick,
            Sub()
                For Each Box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(F) F.GetType().Name = "MessageBoxForm").ToList()
                    Seen.Add(CStr(Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Box)))
                    Box.Close()
                Next
            End Sub
        Closer.Start()
        Action()
        Closer.Stop()
        Return Seen
    End Function

    ''' <summary>
    ''' Logs Id in through the login screen, as an agent does, against a new stand-in.
    ''' </summary>
    Public Function LogIn(ByVal Id As String, ByVal Password As String) As List(Of String)
        NewServer()
        Dim Screen As Global.JackPot.FrmLogin = Forms.FrmLogin
        Screen.Show()
        Screen.TbUserName.Enabled = True
        Screen.TbUserName.Text = Id
        Screen.TbPassword.Text = Password
        Return Messages(Sub() Screen.BtnLogin.PerformClick())
    End Function

    ''' <summary>
    ''' The lines last sent to the printer.
    ''' </summary>
    Public Function Printed() As String()
        Dim Print As Global.JackPot.FrmPrint = Forms.FrmPrint
        Return Print.LsbBill.Items.Cast(Of String)().ToArray()
    End Function

    ''' <summary>
    ''' Buys a ticket through the program's client for the draw Minutes on from now.
    ''' </summary>
    Public Function Buy(ByVal Bets As Dictionary(Of String, Integer), Optional ByVal Minutes As Integer = 5) As String
        Dim Api As New Global.JackPot.ClsAPI
        Dim Ticket As Global.JackPot.ClsAPI.StructTicket = Nothing
        Assert.True(Api.Buy(Now.AddMinutes(Minutes).ToString("HH:mm"), Bets, Ticket), Api.GetLastError)
        Return Ticket.Barcode
    End Function

    ' Every number once: a ticket that always wins.
    Public Function EveryNumber() As Dictionary(Of String, Integer)
        Return Enumerable.Range(0, 100).ToDictionary(Function(N) N.ToString("D2"), Function(N) 1)
    End Function

End Module
