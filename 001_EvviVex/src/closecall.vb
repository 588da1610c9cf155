''' <summary>
''' Asks the user to confirm closing a call and hands OK or Cancel back through DialogResult. On
''' load, only the exact setting value "dark" triggers setTheme. setTheme gives the form, its direct
''' controls and group-box children the fixed dark background and the text colour at index 3 of the
''' dark palette.
''' </summary>
Public Class CloseCall

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub setTheme()
        Dim helperObj As New helper
        ' The palette is always requested as "dark", matching the only case in which Load calls
        ' this method.
        Dim themeColors As String() = helperObj.getThemeColors("dark")

        Me.BackColor = Color.FromArgb(37, 37, 38)
        'set the theme for all components in the form
        For Each c As Control In Me.Controls
            c.BackColor = Color.FromArgb(37, 37, 38)
            c.ForeColor = Color.FromName(themeColors(3))
            ' For a group box, its children are recoloured once per child, with the same end
            ' result each time; children of other containers are left unchanged.
            For Each o As Control In c.Controls
                If c.GetType Is GetType(GroupBox) Then
                    For Each p As Control In c.Controls
                        p.BackColor = Color.FromArgb(37, 37, 38)
                        p.ForeColor = Color.FromName(themeColors(3))
                    Next
                End If
            Next
        Next
    End Sub

    Private Sub CloseCall_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Unlike the call window, which themes on anything but "light", this form themes only on
        ' an exact, case-sensitive "dark".
        If My.Settings.theme = "dark" Then
            setTheme()
        End If
    End Sub
End Class
