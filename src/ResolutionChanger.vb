''' <summary>
''' Looks up and switches the primary display's mode through Windows' display API.
''' </summary>
Public Class ResolutionChanger

    ''' <summary>
    ''' Passing -1 as the mode number asks EnumDisplaySettings for the mode now in use rather than
    ''' an entry of the list.
    ''' </summary>
    Private Const ENUM_CURRENT_SETTINGS As Integer = -1
    ''' <summary>
    ''' These bits go in dmFields to tell ChangeDisplaySettings which members to apply. Only width
    ''' and height are flagged, so the other members are not requested to change.
    ''' </summary>
    Private Const DM_PELSWIDTH As Integer = &H80000
    Private Const DM_PELSHEIGHT As Integer = &H100000
    Private Const DISP_CHANGE_SUCCESSFUL As Integer = 0

    ''' <summary>
    ''' The layout must match the ANSI DEVMODE field for field, with 32-character strings, because
    ''' the "A" entry points are called. A shifted field would make every later member read wrong.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)>
    Private Structure DEVMODE
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=32)> Public dmDeviceName As String
        Public dmSpecVersion As Short
        Public dmDriverVersion As Short
        Public dmSize As Short
        Public dmDriverExtra As Short
        Public dmFields As Integer
        Public dmPositionX As Integer
        Public dmPositionY As Integer
        Public dmDisplayOrientation As Integer
        Public dmDisplayFixedOutput As Integer
        Public dmColor As Short
        Public dmDuplex As Short
        Public dmYResolution As Short
        Public dmTTOption As Short
        Public dmCollate As Short
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=32)> Public dmFormName As String
        Public dmLogPixels As Short
        Public dmBitsPerPel As Integer
        Public dmPelsWidth As Integer
        Public dmPelsHeight As Integer
        Public dmDisplayFlags As Integer
        Public dmDisplayFrequency As Integer
        Public dmICMMethod As Integer
        Public dmICMIntent As Integer
        Public dmMediaType As Integer
        Public dmDitherType As Integer
        Public dmReserved1 As Integer
        Public dmReserved2 As Integer
        Public dmPanningWidth As Integer
        Public dmPanningHeight As Integer
    End Structure

    Private Declare Ansi Function EnumDisplaySettings Lib "user32.dll" Alias "EnumDisplaySettingsA" (ByVal lpszDeviceName As String, ByVal iModeNum As Integer, ByRef lpDevMode As DEVMODE) As Boolean
    Private Declare Ansi Function ChangeDisplaySettings Lib "user32.dll" Alias "ChangeDisplaySettingsA" (ByRef lpDevMode As DEVMODE, ByVal dwFlags As Integer) As Integer

    ''' <summary>
    ''' True when the display offers Width x Height; Mode then describes the first such mode.
    ''' </summary>
    Public Function IsDisplayModeSupported(ByVal Width As Integer, ByVal Height As Integer, ByRef Mode As String) As Boolean
        Dim dm As New DEVMODE
        ' dmSize must be set before each call so the API knows which version of the structure it
        ' has been handed.
        dm.dmSize = CShort(Marshal.SizeOf(GetType(DEVMODE)))
        Dim I As Integer = 0
        ' Mode numbers run from 0 upward until EnumDisplaySettings returns False past the last
        ' one. The first mode that matches wins, and Mode stays unchanged when none does.
        While EnumDisplaySettings(Nothing, I, dm)
            If dm.dmPelsWidth = Width AndAlso dm.dmPelsHeight = Height Then
                ' For example, "1366x768, 32 bits, 60 Hz".
                Mode = dm.dmPelsWidth & "x" & dm.dmPelsHeight & ", " & dm.dmBitsPerPel & " bits, " & dm.dmDisplayFrequency & " Hz"
                Return True
            End If
            I += 1
        End While
        Return False
    End Function

    ''' <summary>
    ''' Switches the display to Width x Height; True when the switch took effect.
    ''' </summary>
    Public Function SetResolution(ByVal Width As Integer, ByVal Height As Integer) As Boolean
        Dim dm As New DEVMODE
        dm.dmSize = CShort(Marshal.SizeOf(GetType(DEVMODE)))
        ' Starting from the current mode fills the rest of the structure with valid values before
        ' only the size is replaced.
        If Not EnumDisplaySettings(Nothing, ENUM_CURRENT_SETTINGS, dm) Then Return False
        dm.dmPelsWidth = Width
        dm.dmPelsHeight = Height
        dm.dmFields = DM_PELSWIDTH Or DM_PELSHEIGHT
        ' Flags of 0 apply the change dynamically without storing it. Any return code other than
        ' success, such as one asking for a restart, gives False.
        Return ChangeDisplaySettings(dm, 0) = DISP_CHANGE_SUCCESSFUL
    End Function

End Class
