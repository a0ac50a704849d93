''' <summary>
''' What the tests share: the game server's stand-in on this machine, the program pointed at it,
''' and message boxes that close themselves.
''' </summary>
Public Module Helpers

    Public ReadOnly Folder As String = IO.Path.GetDirectoryName(GetType(Helpers).Assembly.Location)
    Public ReadOnly Server As GameServer.GameServer = StartServer()

    Private Function StartServer() As GameServer.GameServer
        Dim Stand As New GameServer.GameServer(IO.Path.Combine(Folder, "agents.txt"))
        Stand.Start("http://127.0.0.1:8091/")
        Global.JackPot.My.MySettings.Default("ServerUrl") = "http://127.0.0.1:8091/"
        Return Stand
    End Function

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
    ''' Logs Id in through the login screen, as an agent does.
    ''' </summary>
    Public Function LogIn(ByVal Id As String, ByVal Password As String) As List(Of String)
        Dim Screen As Global.JackPot.FrmLogin = Forms.FrmLogin
        Screen.Show()
        Screen.TbUserName.Enabled = True
        Screen.TbUserName.Text = Id
        Screen.TbPassword.Text = Password
        Return Messages(Sub() Screen.BtnLogin.PerformClick())
    End Function

End Module
