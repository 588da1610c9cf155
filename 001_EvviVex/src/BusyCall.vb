''' <summary>
''' Warns that a call is being updated by another user and asks whether to log time in it anyway. OK
''' and Cancel close the dialog with the matching DialogResult for the opener to read. The opener
''' must set usr before showing the dialog, because Load reads it once and then recolours the
''' controls when the saved theme is dark.
''' </summary>
Public Class BusyCall

    Public prbnbr, usr As String

    Private err As New ErrorWriter()
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub BusyCall_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim usrMsg As String = "Call is being updated by " & usr
            Me.Text = "Call is currently in use."
            LabelUser.Text = usrMsg
            Label1.Text = "Would you like to log time in this call?"

            ' The theme is applied after the texts are set, and any exception in either step is
            ' caught below, so the dialog still opens.
            If My.Settings.theme = "dark" Then setTheme()
        Catch ex As Exception
            err.Trap(ex, "Busy Call", False, Nothing, Nothing)
        End Try
    End Sub

    Private Sub setTheme()

        Dim h As New helper
        Dim colors() As String = h.getThemeColors("dark")

        Me.BackColor = Color.FromArgb(37, 37, 38)

        ' Recolours the top-level controls and the children of any GroupBox that holds at least
        ' one control; controls nested deeper keep their colours.
        For Each ctl As Control In Me.Controls
            ctl.BackColor = Color.FromArgb(37, 37, 38)
            ctl.ForeColor = Color.FromName(colors(3))

            For Each c As Control In ctl.Controls
                If ctl.GetType Is GetType(GroupBox) Then
                    For Each g As Control In ctl.Controls
                        g.BackColor = Color.FromArgb(37, 37, 38)
                        g.ForeColor = Color.FromName(colors(3))
                    Next
                End If
            Next
        Next
    End Sub

End Class
