' Serves as the home screen. On load, outside debug mode, it switches the primary display to
' 1024x768, or ends the program if that mode is unsupported, then stays on top and hides the
' taskbar. The original size is saved first so Quit can restore it and the taskbar before exiting.
' Connect shows the login form and hides this one.
Imports System.IO
Imports JackPot.JACKPOT
Public Class FrmHome
    ''' <summary>
    ''' Screen size from before the switch, captured in FrmHome_Load and read only by BtnQuit_Click.
    ''' </summary>
    Dim OldWidth As UInteger
    Dim OldHeight As UInteger
    Dim ResolutionChanger As New ResolutionChanger
    Private Sub FrmHome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Supported As String = String.Empty

        'Nhảy vào phương thức Setting Resolution
        If DEBUG_MODE = False Then
            If (ResolutionChanger.IsDisplayModeSupported(1024, 768, Supported)) Then
                OldHeight = Screen.PrimaryScreen.Bounds.Height
                OldWidth = Screen.PrimaryScreen.Bounds.Width
                ResolutionChanged = ResolutionChanger.SetResolution(1024, 768)
            Else
                MessageBox.Show("The mode '1024x768' is not supported", "Title_2Digit", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End
            End If
        End If
        If DEMO_MODE Then
            Title = "Jackpot 1.0 - DEMO ONLY"
        End If

        Me.Text = Title
        'Hiển thị logo
        If File.Exists("Images/Jlogo.png") Then
            pbLogo.ImageLocation = "Images/Jlogo.png"
            pbLogo.Load()
        End If
        'Hiển thị background
        If File.Exists("Images/Hbackground.png") Then
            Me.BackgroundImage = Image.FromFile("Images/Hbackground.png")
        End If
        ' The JPG is checked after the PNG, so it wins when both exist; the earlier image is
        ' disposed first to release it.
        If File.Exists("Images/Hbackground.jpg") Then
            If Me.BackgroundImage IsNot Nothing Then Me.BackgroundImage.Dispose()
            Me.BackgroundImage = Image.FromFile("Images/Hbackground.jpg")
        End If
        'Ẩn bottom
        If DEBUG_MODE = False Then
            TopMost = True
            SetTaskbarVisibility(False)
        End If

    End Sub

    Private Sub BtnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnQuit.Click

        ' Restore only if load changed the mode; otherwise the saved size was never captured.
        If ResolutionChanged = True Then
            ResolutionChanger.SetResolution(OldWidth, OldHeight)
        End If
        If DEBUG_MODE = False Then
            SetTaskbarVisibility(True)
        End If
        Application.Exit()
    End Sub

    Private Sub BtnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConnect.Click
        FrmLogin.Show()
        Me.Hide()

    End Sub


    Private Sub BtnJackpot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        FrmLogin.Show()
        Me.Hide()

    End Sub


End Class
