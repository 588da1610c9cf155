' Toolbar handlers for the call-queue form. Each Click handler either opens another form or acts
' on this form's grid and data, and each MouseHover handler sets the button's text on the form's
' shared ToolTip. Forms that take a choice (hide columns, release document) act only when their
' dialog returns OK. Search loads a call's data first, then selects it in the grid.
Imports MySql.Data.MySqlClient
Imports System.Windows.Forms.DataGridViewCellStyle
Imports System.Web.Script.Serialization
Imports adodb.ConnectionStateEnum
Partial Public Class CallSystem
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reads and writes the field qn directly, with no checks on the value.
    ''' </summary>
    Public Property QueueName As String

        Get
            Return qn
        End Get
        Set(value As String)
            qn = value
        End Set

    End Property

#Region "Toolbar Buttons"

    Private Sub ButtonAdd_Click(sender As Object, e As EventArgs) Handles ButtonAdd.Click
        ' Opens the editor without blocking, so the queue window stays usable while the call is
        ' created.
        Dim ec As New EditCall
        With ec
            .isnewcall = True
            .callerid = "Create Call"
            .Show()
        End With
    End Sub

    Private Sub ButtonAdd_MouseHover(sender As Object, e As EventArgs) Handles ButtonAdd.MouseHover
        ToolTip.SetToolTip(ButtonAdd, "Create Call")
    End Sub

    Private Sub ButtonFilterCalls_Click(sender As Object, e As EventArgs) Handles ButtonFilterCalls.Click
        ' The screen cursor position is converted to the button's client coordinates, so the menu
        ' opens where the click happened.
        FilterContextMenuStrip.Show(ButtonFilterCalls, ButtonFilterCalls.PointToClient(Cursor.Position))
    End Sub

    Private Sub ButtonFilterCalls_MouseHover(sender As Object, e As EventArgs) Handles ButtonFilterCalls.MouseHover
        ToolTip.SetToolTip(ButtonFilterCalls, "Filter Calls")
    End Sub

    Private Sub ButtonNewQueue_Click(sender As Object, e As EventArgs) Handles ButtonNewQueue.Click
        ' Every click makes a separate queue window, placed under MainCMS rather than under this
        ' form's MdiParent.
        Dim mcs As New CallSystem
        With mcs
            .MdiParent = MainCMS
            .Show()
        End With
    End Sub

    Private Sub ButtonNewQueue_MouseHover(sender As Object, e As EventArgs) Handles ButtonNewQueue.MouseHover
        ToolTip.SetToolTip(ButtonNewQueue, "New Queue Window")
    End Sub

    Private Sub ButtonNotifications_Click(sender As Object, e As EventArgs) Handles ButtonNotifications.Click
        ' Modal, so the Using block disposes the dialog only after it is closed.
        Using cm As New CallMessages
            cm.ShowDialog()
        End Using
    End Sub

    Private Sub ButtonNotifications_MouseHover(sender As Object, e As EventArgs) Handles ButtonNotifications.MouseHover
        ToolTip.SetToolTip(ButtonNotifications, "Check Messages")
    End Sub

    Private Sub ButtonRefresh_Click(sender As Object, e As EventArgs) Handles ButtonRefresh.Click
        RefreshCalls()
    End Sub

    Private Sub ButtonRefresh_MouseHover(sender As Object, e As EventArgs) Handles ButtonRefresh.MouseHover
        ToolTip.SetToolTip(ButtonRefresh, "Refresh")
    End Sub

    Private Sub ButtonSearch_Click(sender As Object, e As EventArgs) Handles ButtonSearch.Click
        Dim nbr As String = InputBox("Call number:", "Search Calls")
        ' Cancel or text that is not a number ends the search here; numeric text with a fraction
        ' is rounded by CInt, so "41.6" searches for call 42.
        If Not IsNumeric(nbr) Then Exit Sub
        ' search:=True also brings back a closed call.
        gd.GetCallDataPrbnbr(CInt(nbr), Data1.CALLHIST, "P", True)
        ' The data is fetched before SelectCall runs, and SelectCall's False result is the only
        ' trigger for the not-found message.
        If Not SelectCall(CInt(nbr)) Then
            MessageBox.Show(String.Format("Call {0} was not found.", nbr), "Search Calls")
        End If
    End Sub

    Private Sub ButtonSearch_MouseHover(sender As Object, e As EventArgs) Handles ButtonSearch.MouseHover
        ToolTip.SetToolTip(ButtonSearch, "Search Calls")
    End Sub

    Private Sub ButtonSort_Click(sender As Object, e As EventArgs) Handles ButtonSort.Click
        ' Back to the queue's own order after sorting by a column header.
        CALLHISTBindingSource1.Sort = "PRBSEV, PROBNUM"
    End Sub

    Private Sub ButtonSort_MouseHover(sender As Object, e As EventArgs) Handles ButtonSort.MouseHover
        ToolTip.SetToolTip(ButtonSort, "Sort by Severity")
    End Sub

    Private Sub ButtonStats_Click(sender As Object, e As EventArgs) Handles ButtonStats.Click
        ' QueueCount is queried on every click, so the count reflects the database at that moment
        ' rather than the rows in the grid.
        MessageBox.Show(String.Format("Queue {0}: {1} calls", queue, CALLHISTTableAdapter.QueueCount(queue)), "Queue Stats")
    End Sub

    Private Sub ButtonStats_MouseHover(sender As Object, e As EventArgs) Handles ButtonStats.MouseHover
        ToolTip.SetToolTip(ButtonStats, "Queue Stats")
    End Sub

    Private Sub ButtonHideColumns_Click(sender As Object, e As EventArgs) Handles ButtonHideColumns.Click
        Dim hc As New HideColumns
        ' Cancel leaves the grid's columns unchanged.
        If hc.ShowDialog() = DialogResult.OK Then
            HideGridColumns()
        End If
    End Sub

    Private Sub ButtonHideColumns_MouseHover(sender As Object, e As EventArgs) Handles ButtonHideColumns.MouseHover
        ToolTip.SetToolTip(ButtonHideColumns, "Hide/Show Columns")
    End Sub

    Private Sub ButtonPrintRls_Click(sender As Object, e As EventArgs) Handles ButtonPrintRls.Click
        Dim rd As New RLSDoc
        ' The type, severity and product are read from the dialog only after OK.
        If rd.ShowDialog() = DialogResult.OK Then
            PrintRlsDoc(rd.Type, rd.Severity, rd.Product)
        End If
    End Sub

    Private Sub ButtonPrintRls_MouseHover(sender As Object, e As EventArgs) Handles ButtonPrintRls.MouseHover
        ToolTip.SetToolTip(ButtonPrintRls, "Print Release Document")
    End Sub

    Private Sub ButtonApprovePulse_Click(sender As Object, e As EventArgs) Handles ButtonApprovePulse.Click
        Dim pv As New PULSEvalidation
        ' Uses this form's own MdiParent, so the window opens in the same MDI container as this
        ' queue.
        pv.MdiParent = MdiParent
        pv.Show()
    End Sub

    Private Sub ButtonApprovePulse_MouseHover(sender As Object, e As EventArgs) Handles ButtonApprovePulse.MouseHover
        ToolTip.SetToolTip(ButtonApprovePulse, "Approve PULSE Notifications")
    End Sub

    Private Sub ButtonGA_Click(sender As Object, e As EventArgs) Handles ButtonGA.Click
        ' Opened the same way as the PULSE window, as a sibling child of this form's MDI
        ' container.
        Dim g As New GA
        g.MdiParent = MdiParent
        g.Show()
    End Sub

    Private Sub ButtonGA_MouseHover(sender As Object, e As EventArgs) Handles ButtonGA.MouseHover
        ToolTip.SetToolTip(ButtonGA, "GA Announcements")
    End Sub

#End Region


End Class
