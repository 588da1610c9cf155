''' <summary>
''' Lists pending PULSE notifications sorted by postSev and reloads them at load, on every timer
''' tick and after each approval or denial. All reloads go through getPulseNotifications, which
''' refills the shared PULSE table. Users can approve one notification through the Notifications
''' dialog, or approve or deny all selected rows at once. The dark theme is applied once at load
''' when the saved setting is "dark".
''' </summary>
Public Class PULSEvalidation

    Private Sub PULSEvalidation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        getPulseNotifications()
        TimerRefresh.Start()

        If My.Settings.theme = "dark" Then
            setTheme()
        End If

    End Sub

    Private Sub getPulseNotifications()
        ' Clearing first means every reload starts from an empty table.
        PULSE.Rows.Clear()

        Dim gd As New GetData
        PULSE = gd.getPendingPULSEnotifications(PULSE)
        PULSE = gd.mapPULSECallSevs(PULSE)

        ' Sorting the DefaultView leaves the table's own row order unchanged; only readers of this
        ' view see rows ordered by postSev.
        Dim dv As DataView = PULSE.DefaultView
        ' Sort the data.
        dv.Sort = "postSev"
    End Sub

    Private Sub DataGridNotifications_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridNotifications.CellDoubleClick
        ' Double-clicking a column header gives RowIndex -1, which has no data row.
        If e.RowIndex < 0 Then Exit Sub

        Dim callnbr As Long = DataGridNotifications.Rows(e.RowIndex).Cells(0).Value
        Dim note As New Notifications

        Notifications.MsgboardTopic = callnbr
        Notifications.PRBNBR = callnbr
        Notifications.Approval = True

        ' The list reloads only when the dialog closes with OK and reports approval.
        If Notifications.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If Notifications.isApproved = True Then
                getPulseNotifications()
            End If
        End If
    End Sub

    Private Sub TimerRefresh_Tick(sender As Object, e As EventArgs) Handles TimerRefresh.Tick
        getPulseNotifications()
    End Sub

    Private Sub ApproveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ApproveToolStripMenuItem.Click
        Dim callnbrs As String = Nothing

        ' First-cell values of the selected rows are joined with commas, so rows 101 and 205 give
        ' "101,205"; with no selection, callnbrs is still Nothing when passed.
        For Each row As DataGridViewRow In DataGridNotifications.SelectedRows
            If IsNothing(callnbrs) Then
                callnbrs = row.Cells(0).Value
            Else
                callnbrs += "," & row.Cells(0).Value
            End If
        Next

        Dim h As New helper
        h.bulkApproveNotification(callnbrs, "Y")

        getPulseNotifications()
    End Sub

    Private Sub setTheme()
        Dim h As New helper
        Dim themeColors() As String = h.getThemeColors("dark")

        BackColor = Color.FromArgb(37, 37, 38)
        ''form controls: background color and fore color
        For Each ctl As Control In Me.Controls
            ctl.BackColor = Color.FromArgb(37, 37, 38)
            ' Backgrounds use a fixed dark gray, and text uses the color named by the fourth dark
            ' theme entry.
            ctl.ForeColor = Color.FromName(themeColors(3))
            ' Controls that have child controls
            For Each ctlChild As Control In ctl.Controls
                ' GroupBox children are colored too, since the outer loop reaches only top-level
                ' controls.
                If ctl.GetType() Is GetType(GroupBox) Then
                    'handle controls in a group box
                    For Each childCtl As Control In ctl.Controls
                        childCtl.BackColor = Color.FromArgb(37, 37, 38)
                        childCtl.ForeColor = Color.FromName(themeColors(3))
                    Next
                End If
            Next
        Next

        DataGridNotifications.BackgroundColor = Color.FromArgb(37, 37, 38)
        DataGridNotifications.ForeColor = Color.FromName(themeColors(3))
        DataGridNotifications.DefaultCellStyle.SelectionForeColor = Color.FromName(themeColors(3))
        DataGridNotifications.DefaultCellStyle.BackColor = Color.FromArgb(37, 37, 38)
        DataGridNotifications.DefaultCellStyle.ForeColor = Color.FromName(themeColors(3))

    End Sub

    Private Sub DenyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DenyToolStripMenuItem.Click
        Dim callnbrs As String = Nothing

        For Each row As DataGridViewRow In DataGridNotifications.SelectedRows

            If IsNothing(callnbrs) Then
                callnbrs = row.Cells(0).Value
            Else
                callnbrs += "," & row.Cells(0).Value
            End If
        Next

        Dim h As New helper
        ' Built the same way as the approval list but passed with "N" instead of "Y".
        h.bulkApproveNotification(callnbrs, "N")


        getPulseNotifications()
    End Sub
End Class
