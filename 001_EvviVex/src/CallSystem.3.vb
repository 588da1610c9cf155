Imports MySql.Data.MySqlClient
Imports System.Windows.Forms.DataGridViewCellStyle
Imports System.Web.Script.Serialization
Imports adodb.ConnectionStateEnum
Partial Public Class CallSystem
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' QueueName reads and writes qn directly, with no check, so Nothing or an empty name is stored
    ''' as given.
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
        ' The flags are set before Show so the edit form already has them when its Load event runs
        ' on first display.
        Dim ec As New EditCall
        With ec
            .isnewcall = True
            .callerid = "Create Call"
            ' Show is modeless, so several create-call windows can be open at once alongside the
            ' queue.
            .Show()
        End With
    End Sub

    Private Sub ButtonAdd_MouseHover(sender As Object, e As EventArgs) Handles ButtonAdd.MouseHover
        ' A ToolTip keeps one string per control, so setting it on every hover replaces the text
        ' rather than adding entries.
        ToolTip.SetToolTip(ButtonAdd, "Create Call")
    End Sub

    Private Sub ButtonFilterCalls_Click(sender As Object, e As EventArgs) Handles ButtonFilterCalls.Click
        ' Cursor.Position is in screen coordinates, so it is converted to the button's client
        ' coordinates to make the filter menu open at the pointer.
        FilterContextMenuStrip.Show(ButtonFilterCalls, ButtonFilterCalls.PointToClient(Cursor.Position))
    End Sub

    Private Sub ButtonFilterCalls_MouseHover(sender As Object, e As EventArgs) Handles ButtonFilterCalls.MouseHover
        ToolTip.SetToolTip(ButtonFilterCalls, "Filter Calls")
    End Sub

    Private Sub ButtonNewQueue_Click(sender As Object, e As EventArgs) Handles ButtonNewQueue.Click
        Dim mcs As New CallSystem
        With mcs
            ' Setting MdiParent requires MainCMS to be an MDI container, otherwise the assignment
            ' throws. Each click opens another independent queue window, and this window's
            ' QueueName is not passed to it.
            .MdiParent = MainCMS
            .Show()
        End With
    End Sub

    Private Sub ButtonNewQueue_MouseHover(sender As Object, e As EventArgs) Handles ButtonNewQueue.MouseHover
        ToolTip.SetToolTip(ButtonNewQueue, "New Queue Window")
    End Sub

    Private Sub ButtonNotifications_Click(sender As Object, e As EventArgs) Handles ButtonNotifications.Click
        Dim cm As New CallMessages
        ' ShowDialog is modal and blocks this queue window until the messages dialog closes,
        ' unlike the modeless edit window.
        cm.ShowDialog()
    End Sub

    Private Sub ButtonNotifications_MouseHover(sender As Object, e As EventArgs) Handles ButtonNotifications.MouseHover
        ToolTip.SetToolTip(ButtonNotifications, "Check Messages")
    End Sub

#End Region


End Class
