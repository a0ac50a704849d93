''' <summary>
''' What the screens share: the modes, the title, the agent who logged in and the game.
''' </summary>
Public Module JACKPOT

    Public DEBUG_MODE As Boolean = My.Settings.DebugMode
    Public DEMO_MODE As Boolean = False
    Public Title As String = "Jackpot 1.0"
    Public ResolutionChanged As Boolean = False

    Public IsLogin As Boolean = False
    Public UserName As String = ""
    Public AgentName As String = ""
    Public Password As String = ""
    Public TicketBrandName As String = "JACKPOT"
    Public Digit As Integer = 2

    Public Structure STRUC_PRINTER_LISTS
        Dim Name As String
        Dim Port As String
        Dim Driver As String
    End Structure

    Private Declare Auto Function FindWindow Lib "user32.dll" (ByVal lpClassName As String, ByVal lpWindowName As String) As IntPtr
    Private Declare Auto Function ShowWindow Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal nCmdShow As Integer) As Boolean

    ''' <summary>
    ''' Shows or hides the Windows taskbar.
    ''' </summary>
    Public Sub SetTaskbarVisibility(ByVal Visible As Boolean)
        Dim hWnd As IntPtr = FindWindow("Shell_TrayWnd", Nothing)
        If hWnd <> IntPtr.Zero Then ShowWindow(hWnd, If(Visible, 5, 0))
    End Sub

    ''' <summary>
    ''' Prints the receipt of a claim or a cancel: the ticket's barcode and the amount paid back.
    ''' </summary>
    Public Sub PrintClaimReceipt(ByVal BarcodeId As String, ByVal Win As String)
        Dim Lines() As String = {TicketBrandName, "",
                                 "Agent  : " & UserName,
                                 "Date   : " & Format(Now, "dd-MM-yyyy hh:mm:ss tt"),
                                 "Barcode: " & BarcodeId,
                                 "Amount : Rs " & Win, ""}
        My.Forms.FrmPrint.Initialization(Lines, 8, FontStyle.Bold)
        My.Forms.FrmPrint.BtnPrint_Click(Nothing, Nothing)
    End Sub

End Module
