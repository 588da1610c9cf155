''' <summary>
''' Modal OK/Cancel dialog that, when the saved theme setting is "dark", recolors itself and its
''' controls on load.
''' </summary>
Public Class TimeTrack

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The code that opened this dialog with ShowDialog receives this value.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub TimeTrack_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any other theme value leaves the designer colors in place.
        If My.Settings.theme = "dark" Then
            setTheme()
        End If
    End Sub


    Private Sub setTheme()
        Dim c As New helper
        ' Only element 3 is used, as the foreground color name.
        Dim clrs() As String = c.getThemeColors("dark")
        Me.BackColor = System.Drawing.Color.FromArgb(37, 37, 38)

        ' Reaches top-level controls and, for GroupBoxes only, their direct children; deeper
        ' controls keep their colors.
        For Each childControl As Control In Me.Controls
            childControl.BackColor = System.Drawing.Color.FromArgb(37, 37, 38)
            childControl.ForeColor = Color.FromName(clrs(3))
            For Each ctl As Control In childControl.Controls
                ' This check runs once per GroupBox child, so a GroupBox with n children has each
                ' recolored n times with the same colors.
                If childControl.GetType Is GetType(GroupBox) Then
                    For Each opt As Control In childControl.Controls
                        opt.BackColor = System.Drawing.Color.FromArgb(37, 37, 38)
                        opt.ForeColor = Color.FromName(clrs(3))
                    Next
                End If

            Next
        Next
    End Sub

End Class
