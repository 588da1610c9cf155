' Gives the call window a dark look whenever the saved theme setting is anything other than
' "light". The form and its direct controls get the fixed background RGB(37, 37, 38), and so do
' group-box children, the calls grid, both context menus and the other-filters submenu. Their text
' colour is named by the fourth entry of the array that getThemeColors returns for that setting.
' Toolbar buttons switch to flat style with dark-gray borders. With "light" nothing is changed, so
' colours already set on the form stay as they are.
Partial Public Class CallSystem
    Inherits System.Windows.Forms.Form

    Private Sub setTheme()
        Dim helperObj As New helper
        Dim themeColors As String()

        If My.Settings.theme <> "light" Then
            themeColors = CType(helperObj.getThemeColors(My.Settings.theme), String())
            Me.BackColor = Color.FromArgb(37, 37, 38)
            'set the theme for all components in the form
            For Each c As Control In Me.Controls
                ' The exact-type check skips only plain TextBox controls, keeping their default
                ' colours; a class derived from TextBox would still be recoloured.
                If c.GetType IsNot GetType(TextBox) Then
                    c.BackColor = Color.FromArgb(37, 37, 38)
                    c.ForeColor = Color.FromName(themeColors(3))
                End If
                'specifically for a group box, because it has sub controls
                If c.GetType Is GetType(GroupBox) Then
                    ' Controls inside a group box are not in Me.Controls, so without this loop
                    ' they would keep their default colours; only one level of nesting is covered.
                    For Each o As Control In c.Controls
                        o.BackColor = Color.FromArgb(37, 37, 38)
                        o.ForeColor = Color.FromName(themeColors(3))
                    Next
                End If
            Next
            DataGridCalls.BackgroundColor = Color.FromArgb(37, 37, 38)
            DataGridCalls.ForeColor = Color.FromName(themeColors(3))
            ' Selected text keeps the theme colour, while the selection background is left at its
            ' default.
            DataGridCalls.DefaultCellStyle.SelectionForeColor = Color.FromName(themeColors(3))
            DataGridCalls.DefaultCellStyle.BackColor = Color.FromArgb(37, 37, 38)
            DataGridCalls.DefaultCellStyle.ForeColor = Color.FromName(themeColors(3))

            For Each i As ToolStripItem In Me.Context.Items
                i.BackColor = Color.FromArgb(37, 37, 38)
                i.ForeColor = Color.FromName(themeColors(3))
            Next
            For Each i As ToolStripItem In Me.FilterContextMenuStrip.Items
                i.BackColor = Color.FromArgb(37, 37, 38)
                i.ForeColor = Color.FromName(themeColors(3))
            Next
            ' The loop variable is typed as ToolStripMenuItem, so a separator or any other item
            ' type in this drop-down would raise InvalidCastException.
            For Each i As ToolStripMenuItem In Me.OtherFiltersToolStripMenuItem.DropDownItems
                i.BackColor = Color.FromArgb(37, 37, 38)
                i.ForeColor = Color.FromName(themeColors(3))
            Next

            Dim toolbarButtons() As Button = {Me.ButtonAdd, Me.ButtonFilterCalls, Me.ButtonGA, Me.ButtonHideColumns, Me.ButtonApprovePulse, Me.ButtonPrintRls, Me.ButtonSort, Me.ButtonFilterCalls, Me.ButtonSearch, Me.ButtonStats, Me.ButtonNotifications, Me.ButtonNewQueue, Me.ButtonRefresh}

            For Each tb As Button In toolbarButtons
                tb.FlatStyle = FlatStyle.Flat
                tb.FlatAppearance.BorderColor = Color.DarkGray
            Next

        End If
    End Sub
End Class
