Imports JackPot

Public Class LoginTests

    Private Const UserIdFile As String = "C:\Users\Public\Jackpot\user_id.txt"

    <Fact>
    Public Sub RightPasswordOpensTheGameAndKeepsTheId()
        ' The id file is deleted first, so the later read can only pass if this login wrote the id
        ' again.
        If IO.File.Exists(UserIdFile) Then IO.File.Delete(UserIdFile)
        ' LogIn returns the texts of the message boxes that opened during the click, so an empty
        ' list means the login raised none.
        Assert.Empty(LogIn("1001", "1234"))
        Assert.True(Forms.FrmGame.Visible)
        Assert.False(Forms.FrmLogin.Visible)
        Assert.Equal("1001", IO.File.ReadAllText(UserIdFile))
        Assert.Equal("Ravi Kumar", AgentName)
    End Sub

    <Fact>
    Public Sub WrongPasswordShowsTheRefusalAndStays()
        Assert.Equal({"Invalid agent id or password"}, LogIn("1002", "0000"))
        Assert.True(Forms.FrmLogin.Visible)
        Assert.False(IsLogin)
    End Sub

    <Fact>
    Public Sub AServerThatDoesNotAnswerIsSaid()
        NewServer()
        ' Stopping the server and clearing the shared field leaves nothing listening on that port,
        ' and the next NewServer call has nothing to stop.
        Server.Stop()
        Server = Nothing
        Dim Api As New ClsAPI
        Assert.False(Api.Login("1001", "1234"))
        Assert.StartsWith("Server not responding: ", Api.GetLastError)
    End Sub

End Class
