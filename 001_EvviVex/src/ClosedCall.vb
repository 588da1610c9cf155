''' <summary>
''' A modal dialog that closes with an OK or Cancel result and, on load, recolors itself to a dark
''' theme when the saved theme setting is "dark". The background is a fixed RGB gray, and the text
''' color comes by name from the helper's dark palette.
''' </summary>
Public Class ClosedCall
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Setting DialogResult before closing lets a caller of ShowDialog read which button ended
        ' the dialog.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub setTheme()
        Dim h As New helper
        Dim co() As String = h.getThemeColors("dark")
        MyBase.BackColor = Color.FromArgb(37, 37, 38)

        ' Only the form's direct controls and the direct children of GroupBoxes are recolored, so
        ' controls nested in other containers keep their colors.
        For Each thing As Control In Me.Controls
            thing.BackColor = Color.FromArgb(37, 37, 38)
            thing.ForeColor = Color.FromName(co(3))
            For Each c As Control In thing.Controls
                If thing.GetType Is GetType(GroupBox) Then
                    For Each c2 As Control In thing.Controls
                        c2.BackColor = Color.FromArgb(37, 37, 38)
                        c2.ForeColor = Color.FromName(co(3))
                    Next
                End If
            Next
        Next
    End Sub

    Private Sub ClosedCall_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any other setting value leaves the designer colors unchanged.
        If My.Settings.theme = "dark" Then
            setTheme()
        End If
    End Sub
End Class
