' Shows receipt lines in a list box and prints them on a printer chosen by the user, with a chosen
' paper size. Initialization fills the list, then lists WMI printers, preselecting the default
' one, then lists that printer's paper sizes. On the print button, SetDefaultPageSize turns the
' chosen size text back into a PaperSize and stores it in prp_PaperSize. PrintReceipt then reads
' that field and prints one page, which PrintPageHandler draws from the list box items.
' Initialization must run before printing, or the list and both combo boxes stay empty.
Imports System.Drawing.Printing
Imports System.Text
Imports System.Management


Public Class FrmPrint


    ''' <summary>
    ''' Point size for the Courier New font, replaced by Initialization's argument.
    ''' </summary>
    Private prp_FontSize As Integer = 8
    ''' <summary>
    ''' Drawing origin of the text. Nothing in this form changes it, so printing starts at 0,0.
    ''' </summary>
    Private prp_TextX As Integer = 0
    Private prp_TextY As Integer = 0

    Private prp_FontStyle As FontStyle

    ''' <summary>
    ''' One entry per printer that WMI returns. When the USB filter skips a printer, its slot stays
    ''' empty.
    ''' </summary>
    Private prp_PrinterLists() As STRUC_PRINTER_LISTS

    Private prp_moReturn As ManagementObjectCollection

    ''' <summary>
    ''' The paper size that SetDefaultPageSize found for the next print; Nothing keeps the
    ''' printer's default.
    ''' </summary>
    Private prp_PaperSize As PaperSize

    Private Sub FrmPrint_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = Title
    End Sub

    ''' <summary>
    ''' The font size and style take effect at print time, because PrintPageHandler reads the fields
    ''' on each page.
    ''' </summary>
    Public Sub Initialization(ByVal PrintLines() As String, Optional ByVal _FontSize As Integer = 8, Optional ByVal _FontStyle As FontStyle = FontStyle.Regular)
        Try
            LsbBill.Items.Clear()
            LsbBill.Items.AddRange(PrintLines)
            PrinterCollection(CbPrinters)
            ' Must run after PrinterCollection, because CbPrinters.Text is the printer it selected:
            ' the default printer where it is listed, else the one at index 0.
            PrinterPaperSizeCollection(CbPrinters.Text, CbPaperSizes)
            prp_FontSize = _FontSize
            prp_FontStyle = _FontStyle
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub


    Private Sub PrinterCollection(ByVal prnListBox As ComboBox)
        Try
            Dim WmiSearch = New ManagementObjectSearcher("Select * from Win32_Printer")
            Dim moReturn = WmiSearch.Get()

            prnListBox.Items.Clear()

            If (moReturn IsNot Nothing) Then
                prp_moReturn = moReturn
                ' Sized to every printer found, even when the USB filter lists fewer, so index i
                ' tracks WMI order and not the combo box order.
                ReDim prp_PrinterLists(0 To moReturn.Count - 1)

                Dim moPrn As ManagementObject
                Dim i As Integer = 0

                For Each moPrn In moReturn
                    Dim PrnName As String = moPrn("Name")
                    Dim PrnPort As String = moPrn("PortName")
                    Dim PrnDriver As String = moPrn("DriverName")

                    ' With ChkUSB checked, only printers whose port name starts with "USB" are
                    ' stored and listed.
                    If ChkUSB.Checked Then
                        If PrnPort.StartsWith("USB") Then
                            prp_PrinterLists(i).Name = PrnName
                            prp_PrinterLists(i).Port = PrnPort
                            prp_PrinterLists(i).Driver = PrnDriver
                            prnListBox.Items.Add(PrnName)
                        End If
                    Else
                        prp_PrinterLists(i).Name = PrnName
                        prp_PrinterLists(i).Port = PrnPort
                        prp_PrinterLists(i).Driver = PrnDriver
                        prnListBox.Items.Add(PrnName)
                    End If

                    i += 1
                Next

                ' Selects the system default printer. If it isn't listed, IndexOf gives -1 and
                ' Math.Max turns that into 0, the first entry.
                If prnListBox.Items.Count > 0 Then prnListBox.SelectedIndex = Math.Max(0, prnListBox.Items.IndexOf(New PrinterSettings().PrinterName))
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub PrinterPaperSizeCollection(ByVal PrinterName As String, ByVal ColList As ComboBox)
        Try
            ColList.Items.Clear()

            ' An empty name happens when no printer was listed, and then the paper list stays
            ' empty.
            If String.IsNullOrEmpty(PrinterName) Then Exit Sub

            Dim ps As New PrinterSettings()

            With ps
                .PrinterName = PrinterName

                With ColList
                    For Each psize As PaperSize In ps.PaperSizes
                        .Items.Add(psize.ToString)
                    Next

                    ' The default size is added again at the end, so the last entry, which gets
                    ' selected, is always the printer's default.
                    .Items.Add(ps.DefaultPageSettings.PaperSize.ToString)

                    If .Items.Count > 0 Then .SelectedIndex = .Items.Count - 1
                End With
            End With

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Sizes are matched by their ToString text, the same text shown in CbPaperSizes. A size other
    ''' than the printer's default is kept in prp_PaperSize for PrintReceipt.
    ''' </summary>
    Private Function SetDefaultPageSize(ByVal PrinterName As String, ByVal PaperSize As String) As Boolean
        Try
            ' Cleared first, so a failed or default match makes PrintReceipt keep the printer's
            ' own paper size.
            prp_PaperSize = Nothing

            If Not String.IsNullOrEmpty(PrinterName) AndAlso Not String.IsNullOrEmpty(PaperSize) Then
                Dim ps As New PrinterSettings()

                With ps
                    .PrinterName = PrinterName
                    ' A match on the default returns True but leaves prp_PaperSize as Nothing,
                    ' since no override is needed.
                    If .DefaultPageSettings.PaperSize.ToString = PaperSize Then Return True

                    For Each psize As PaperSize In .PaperSizes
                        If psize.ToString = PaperSize Then
                            prp_PaperSize = psize
                            Return True
                        End If
                    Next psize

                End With
            End If

            ' The Catch path also ends in False, because a Function that reaches End Function
            ' returns its type's default.
            Return False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Function

    Private Sub PrintReceipt(ByVal Optional PrinterName As String = Nothing)
        Try
            Dim ps As New PrinterSettings()

            With ps
                ' With no name given, PrinterSettings keeps the system default printer.
                If Not String.IsNullOrEmpty(PrinterName) Then .PrinterName = PrinterName

                With .DefaultPageSettings
                    With .Margins
                        .Top = 0
                        .Bottom = 0
                        .Left = 0
                        .Right = 0
                    End With
                End With

                Using newDoc As New PrintDocument
                    newDoc.PrinterSettings = ps
                    ' Applied after the settings are assigned, so it overrides the paper size
                    ' taken from the printer.
                    If prp_PaperSize IsNot Nothing Then newDoc.DefaultPageSettings.PaperSize = prp_PaperSize
                    newDoc.DocumentName = "Invoice"
                    AddHandler newDoc.PrintPage, AddressOf PrintPageHandler
                    ' Print runs the PrintPage handler before it returns, so removing the handler
                    ' afterwards is safe.
                    newDoc.Print()
                    RemoveHandler newDoc.PrintPage, AddressOf PrintPageHandler
                End Using
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub PrintPageHandler(ByVal sender As Object, ByVal args As System.Drawing.Printing.PrintPageEventArgs)
        ' A monospaced font keeps the columns of the receipt lines aligned.
        Using fnt As New Font("Courier New", prp_FontSize), StyledFont As New Font(fnt, prp_FontStyle)

            Dim strForPrinting As New StringBuilder

            ' All lines are joined into one string and drawn in a single call. HasMorePages is
            ' never set, so everything goes on one page.
            For Each Item As Object In LsbBill.Items
                strForPrinting.Append(Item & vbNewLine)
            Next

            args.Graphics.DrawString(strForPrinting.ToString, StyledFont, Brushes.Black, prp_TextX, prp_TextY)
        End Using
    End Sub

    Public Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click
        Try
            If LsbBill IsNot Nothing Then
                If LsbBill.Items.Count > 0 Then
                    ' Its result is ignored. When no size matches, prp_PaperSize is Nothing and
                    ' the printer's default paper is used.
                    SetDefaultPageSize(CbPrinters.Text, CbPaperSizes.Text)
                    ' The printer name comes from the combo box text, the same name
                    ' SetDefaultPageSize just looked up.
                    PrintReceipt(CbPrinters.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.Close()
    End Sub
End Class
