' Runs the login screen. On load it switches the primary display to 1024x768 unless DEBUG_MODE is
' set, applies the title and any logo or background images, hides the taskbar, and prefills the
' last saved user name. A successful ClsAPI login stores the password and user name, shows FrmGame
' and hides this form. BtnQuit undoes the display and taskbar changes using the sizes captured at
' load and the shared ResolutionChanged flag.
Imports System.Drawing
Imports System.Windows.Forms
Imports JackPot.JACKPOT


Public Class FrmLogin
    Private OldWidth As UInt32
    Private OldHeight As UInt32
    Dim ResolutionChanger As New ResolutionChanger
    '/textbox padding
    Private Const EM_SETMARGINS As Integer = &HD3
    Private Const EC_LEFTMARGIN As Integer = &H1

    Private Declare Auto Function SendMessage Lib "user32.dll" (ByVal hWnd As IntPtr,
     ByVal msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As IntPtr

    Private Sub FrmLogin_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' CHANGE RESOLUTION
        Dim buff As String = String.Empty
        If DEBUG_MODE = False Then
            ' An unsupported mode ends the program at once, before the title, images or taskbar
            ' are touched.
            If ResolutionChanger.IsDisplayModeSupported(1024, 768, buff) Then
                ' The original size is captured before switching so that BtnQuit can restore it.
                ' The restore runs only when ResolutionChanged reports that the switch took
                ' effect.
                OldHeight = CUInt(Screen.PrimaryScreen.Bounds.Height)
                OldWidth = CUInt(Screen.PrimaryScreen.Bounds.Width)
                ResolutionChanged = ResolutionChanger.SetResolution(1024, 768)
            Else
                MessageBox.Show("The mode '1024x768' is not supported", "Title_2Digit", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End
            End If
        End If

        If DEMO_MODE = True Then
            Title = "Jackpot 1.0" & " - DEMO ONLY"
        End If
        Me.Text = Title

        If IO.File.Exists("Images/Jlogo.png") Then
            PbLogo.ImageLocation = "Images/Jlogo.png"
            PbLogo.Load()
        End If
        If IO.File.Exists("Images/Hbackground.png") Then
            Me.BackgroundImage = Image.FromFile("Images/Hbackground.png")
        End If
        ' When both background files exist, the JPG wins. The PNG already loaded is disposed
        ' before being replaced.
        If IO.File.Exists("Images/Hbackground.jpg") Then
            If Me.BackgroundImage IsNot Nothing Then Me.BackgroundImage.Dispose()
            Me.BackgroundImage = Image.FromFile("Images/Hbackground.jpg")
        End If


        If DEBUG_MODE = False Then
            Me.TopMost = True

            'TURN OFF TASKBAR
            SetTaskbarVisibility(False)
        End If

        ' A prefilled name also locks the user name box, so on this machine only the last saved
        ' user can log in.
        GetLoginUserId()
        If TbUserName.Text <> "" Then
            TbUserName.Enabled = False
        End If

    End Sub

    Private Sub BtnLogin_Click(sender As Object, e As EventArgs) Handles BtnLogin.Click
        ' The button is disabled while the login call runs and re-enabled after either outcome.
        BtnLogin.Enabled = False
        Dim api As ClsAPI = New ClsAPI()
        IsLogin = api.Login(TbUserName.Text, TbPassword.Text)
        If IsLogin = True Then
            Password = TbPassword.Text
            SaveLoginUserId()
            TbUserName.Enabled = False
            FrmGame.Show()
            Me.Hide()
        Else
            MsgBox(api.GetLastError, vbCritical)
        End If
        BtnLogin.Enabled = True
    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hiding the form after a successful login does not raise Closed, so FrmHome appears only when
    ''' the form is actually closed.
    ''' </summary>
    Private Sub FrmLogin_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        FrmHome.Show()
    End Sub

    ''' <summary>
    ''' The whole file content becomes the user name as stored. Focus moves to the password box. If
    ''' the folder or file is missing, nothing changes.
    ''' </summary>
    Private Sub GetLoginUserId()
        Dim DirUserId As String = "C:\Users\Public\Jackpot"
        Dim FileUserId As String = "C:\Users\Public\Jackpot\user_id.txt"

        If My.Computer.FileSystem.DirectoryExists(DirUserId) = True Then
            Dim UserNameSavedDISK As String
            If My.Computer.FileSystem.FileExists(FileUserId) = True Then
                UserNameSavedDISK = My.Computer.FileSystem.ReadAllText(FileUserId)
                TbUserName.Text = UserNameSavedDISK
                TbPassword.Select()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writing with False overwrites any earlier saved name rather than appending to it.
    ''' </summary>
    Private Sub SaveLoginUserId()
        Dim DirUserId As String = "C:\Users\Public\Jackpot"
        Dim FileUserId As String = "C:\Users\Public\Jackpot\user_id.txt"

        If My.Computer.FileSystem.DirectoryExists(DirUserId) = False Then
            My.Computer.FileSystem.CreateDirectory(DirUserId)
        End If
        If My.Computer.FileSystem.DirectoryExists(DirUserId) = True Then
            My.Computer.FileSystem.WriteAllText(FileUserId, TbUserName.Text, False)
        End If
    End Sub

    ''' <summary>
    ''' Enter in the password box triggers the login button.
    ''' </summary>
    Private Sub TbPassword_KeyDown(sender As Object, e As KeyEventArgs) Handles TbPassword.KeyDown
        If e.KeyCode = Keys.Enter Then
            BtnLogin.PerformClick()
        End If
    End Sub

    Private Sub TbUserName_KeyDown(sender As Object, e As KeyEventArgs) Handles TbUserName.KeyDown
        If e.KeyCode = Keys.Enter Then
            TbPassword.Select()
        End If
    End Sub

    Public Sub BtnQuit_Click(sender As Object, e As EventArgs) Handles BtnQuit.Click

        ' In DEBUG_MODE the load handler never captures sizes or sets ResolutionChanged, so
        ' nothing is restored.
        If ResolutionChanged = True Then
            ResolutionChanger.SetResolution(CInt(OldWidth), CInt(OldHeight))
        End If

        If DEBUG_MODE = False Then
            SetTaskbarVisibility(True)
        End If
        Application.Exit()
    End Sub

End Class
