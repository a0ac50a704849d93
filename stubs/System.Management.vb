' Stand-in for WMI's printer list (System.Management), which only Windows has; Mono's throws
' NotImplementedException for it. It answers the one query that FrmPrint makes,
' "Select * from Win32_Printer", with the printers that CUPS knows: the name and device URI (the
' port) from lpstat -v, and the driver from the printer's printer-make-and-model in lpoptions.
' Where CUPS is not there or has no printer, the list is empty.
Namespace Global.System.Management

    Public Class ManagementObjectSearcher
        Public Sub New(ByVal Query As String)
            If Not Query.Equals("Select * from Win32_Printer", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException(Query)
            End If
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim Printers As New ManagementObjectCollection
            Const Prefix As String = "device for "

            For Each Line As String In RunCups("lpstat", "-v").Split(ControlChars.Lf)
                Dim Colon = Line.IndexOf(": ")
                If Not Line.StartsWith(Prefix) OrElse Colon < 0 Then Continue For

                Dim Printer As New ManagementObject
                Printer.Properties("Name") = Line.Substring(Prefix.Length, Colon - Prefix.Length)
                Printer.Properties("PortName") = Line.Substring(Colon + 2).Trim()
                Printer.Properties("DriverName") = MakeAndModel(Printer("Name"))
                Printers.Items.Add(Printer)
            Next

            Return Printers
        End Function

        ''' <summary>
        ''' The printer-make-and-model option, quoted when it holds spaces; empty when there is none.
        ''' </summary>
        Private Shared Function MakeAndModel(ByVal PrinterName As String) As String
            Const Key As String = "printer-make-and-model="
            Dim Options = RunCups("lpoptions", "-p " & PrinterName)
            Dim Start = Options.IndexOf(Key)
            If Start < 0 Then Return ""

            Start += Key.Length
            Dim Ending = " "
            If Options.Substring(Start).StartsWith("'") Then
                Start += 1
                Ending = "'"
            End If
            Dim Finish = Options.IndexOfAny((Ending & ControlChars.Lf).ToCharArray(), Start)
            If Finish < 0 Then Finish = Options.Length
            Return Options.Substring(Start, Finish - Start)
        End Function

        ''' <summary>
        ''' Runs a CUPS command in the C locale and returns what it writes; empty when CUPS is not installed.
        ''' </summary>
        Private Shared Function RunCups(ByVal Command As String, ByVal Arguments As String) As String
            Dim Info As New Global.System.Diagnostics.ProcessStartInfo(Command, Arguments)
            Info.UseShellExecute = False
            Info.RedirectStandardOutput = True
            Info.EnvironmentVariables("LC_ALL") = "C"

            Try
                Using Proc = Global.System.Diagnostics.Process.Start(Info)
                    Dim Output = Proc.StandardOutput.ReadToEnd()
                    Proc.WaitForExit()
                    Return Output
                End Using
            Catch ex As Global.System.ComponentModel.Win32Exception
                Return ""
            End Try
        End Function
    End Class

    Public Class ManagementObjectCollection
        Implements Global.System.Collections.IEnumerable

        Friend ReadOnly Items As New List(Of ManagementObject)

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Items.GetEnumerator()
        End Function
    End Class

    Public Class ManagementObject
        Friend ReadOnly Properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(ByVal PropertyName As String) As Object
            Get
                Return Properties(PropertyName)
            End Get
        End Property
    End Class
End Namespace
