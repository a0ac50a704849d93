Imports JackPot

Public Class StartTests

    <Fact>
    Public Sub HomeShowsTitleAndLogoAndLoginOpensTheLoginScreen()
        Dim Home As FrmHome = Forms.FrmHome
        Home.Show()
        ' The window caption must equal the program's shared Title value.
        Assert.Equal(Title, Home.Text)
        Assert.NotNull(Home.pbLogo.Image)

        ' Connect hides home and shows the login screen, which is then hidden so that later tests
        ' do not find it open.
        Home.BtnConnect.PerformClick()
        Assert.True(Forms.FrmLogin.Visible)
        Assert.False(Home.Visible)
        Forms.FrmLogin.Hide()
    End Sub

    <Fact>
    Public Sub QuitOnHomeEndsTheProgram()
        Dim Home As FrmHome = Forms.FrmHome
        Home.Show()
        Home.BtnQuit.PerformClick()
        ' Quit must close every open form.
        Assert.Empty(Application.OpenForms)
        ' DoEvents lets pending window messages finish before the next test starts.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub QuitOnLoginEndsTheProgram()
        Dim Login As FrmLogin = Forms.FrmLogin
        Login.Show()
        Login.BtnQuit.PerformClick()
        Assert.Empty(Application.OpenForms)
        Application.DoEvents()
    End Sub

End Class
