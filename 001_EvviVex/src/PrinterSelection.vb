''' <summary>
''' Modal dialog that lists installed printers, preselects the printer saved in
''' My.Settings.CMSPrinter or else the name passed through DefaultPrinter, and returns the user's
''' choice through read-only properties. Callers must set EvalPrint, DefaultPrinter and ShowParts
''' before the form loads, because Load reads them only once. After an OK result, callers read
''' Printer, Copies, PrintPartsList and PrintTracking. Print saves the chosen printer back to
''' CMSPrinter so the next opening preselects it, while Close returns Cancel and leaves Printer and
''' Copies untouched.
''' </summary>
Public Class PrinterSelection
    Private Sub PrinterSelection_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = "Select a Printer"
        
        ' The list is filled before the selection step below, because IndexOf can only find names
        ' already added.
        For Each printer As String In Printing.PrinterSettings.InstalledPrinters
            ComboPrinter.Items.Add(printer)
        Next

        ' Any exception in this block is swallowed, so Load still goes on to the evaluation and
        ' theme steps.
        Try
            CheckPrintParts.Visible = bShowParts

            ' An unset or empty saved name falls back to the caller's default. IndexOf returns -1
            ' for a name not in the list, and SelectedIndex -1 leaves no selection, so Print does
            ' nothing until the user picks a printer.
            If My.Settings.CMSPrinter <> Nothing Then
                ComboPrinter.SelectedIndex = ComboPrinter.Items.IndexOf(My.Settings.CMSPrinter)
            Else
                ComboPrinter.SelectedIndex = ComboPrinter.Items.IndexOf(sDefault)
            End If

        Catch ex As Exception

        End Try

        ' This runs after ShowParts was applied, so evaluation mode hides the parts box even when
        ' ShowParts is True.
        If bEval Then
            CheckPrintParts.Visible = False
            CheckCallTracking.Visible = False
        End If

        If My.Settings.theme = "dark" Then
            setTheme()
        End If

    End Sub

    Private bEval As Boolean
    Private bShowParts As Boolean
    Private bPrintParts As Boolean
    Private bPrintTracking As Boolean
    Private sPrinter As String
    Private iCopies As Integer
    Private sDefault As String

    Public ReadOnly Property Copies As Integer
        Get
            Return iCopies
        End Get
    End Property
    Public WriteOnly Property EvalPrint As Boolean
        Set(value As Boolean)
            bEval = value
        End Set
    End Property
    Public WriteOnly Property DefaultPrinter As String
        Set(value As String)
            sDefault = value
        End Set
    End Property
    Public ReadOnly Property Printer As String
        Get
            Return sPrinter
        End Get
    End Property
    Public WriteOnly Property ShowParts As Boolean
        Set(ByVal value As Boolean)
            bShowParts = value
        End Set
    End Property
    Public ReadOnly Property PrintPartsList As Boolean
        Get
            Return bPrintParts
        End Get
    End Property
    Public ReadOnly Property PrintTracking As Boolean
        Get
            Return bPrintTracking
        End Get
    End Property


    Private Sub ButtonPrint_Click(sender As Object, e As EventArgs) Handles ButtonPrint.Click

        ' Without a selection or numeric copies of at least one, the dialog simply stays open. "2.5" passes
        ' IsNumeric and CInt rounds it to 2.
        If ComboPrinter.SelectedIndex <> -1 AndAlso IsNumeric(TextCopies.Text) AndAlso Math.Round(CDbl(TextCopies.Text)) >= 1 AndAlso Math.Round(CDbl(TextCopies.Text)) <= Integer.MaxValue Then
            '---  return the printer to use and the number of copies to print

            sPrinter = ComboPrinter.Text
            iCopies = CInt(TextCopies.Text)

            ' The name is saved at once, so the next dialog's Load preselects it.
            My.Settings.CMSPrinter = ComboPrinter.Text
            My.Settings.Save()

            Me.DialogResult = DialogResult.OK

        End If

    End Sub
    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    ''' <summary>
    ''' The flags follow every change of the check boxes and stay False when a box is hidden or
    ''' never touched.
    ''' </summary>
    Private Sub CheckPrintParts_CheckedChanged(sender As Object, e As EventArgs) Handles CheckPrintParts.CheckedChanged
        bPrintParts = CheckPrintParts.Checked
    End Sub
    Private Sub CheckCallTracking_CheckedChanged(sender As Object, e As EventArgs) Handles CheckCallTracking.CheckedChanged
        bPrintTracking = CheckCallTracking.Checked
    End Sub

    Private Sub setTheme()

        Dim h As New helper
        Dim s() As String
        s = h.getThemeColors("dark")
        ' Backgrounds use the fixed RGB 37,37,38; text uses the fourth entry of the helper's dark
        ' theme list, read as a color name by Color.FromName.
        Me.BackColor = Drawing.Color.FromArgb(37, 37, 38)

        For Each c As Control In Me.Controls
            c.BackColor = Drawing.Color.FromArgb(37, 37, 38)
            c.ForeColor = Drawing.Color.FromName(s(3))
            For Each d As Control In c.Controls
                ' Controls inside a GroupBox are recolored as well; controls nested deeper are not
                ' reached.
                If c.GetType Is GetType(GroupBox) Then
                    For Each r As Control In c.Controls
                        r.BackColor = Drawing.Color.FromArgb(37, 37, 38)
                        r.ForeColor = Drawing.Color.FromName(s(3))
                    Next
                End If
            Next
        Next

    End Sub
End Class
