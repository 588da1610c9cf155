' Lets the user choose which queues get default notifications for the queue named in
' My.Settings.cmsdtq, and which problem-specific notification rows to keep. On load the form fills
' DataGridNotify from the QUEUES table and DataGridProbs from cmsnotify rows with a nonzero
' cnprob. It then ticks the queues listed in the comma-separated NotifyQueues setting. OK rebuilds
' that setting from the ticked rows, saves it, and rewrites cmsnotify to match. GetCurrentData
' must run after GetQueueList, because it only ticks rows already in the grid.
Imports System.Data.OleDb

Public Class CallMessages

    Dim err As New ErrorWriter
    Dim appParms As New Parms
    Private drCN As Data.cms_notifyRow
    Dim daCN As New DataTableAdapters.cms_notifyTableAdapter
    Dim dtCN As New Data.cms_notifyDataTable

    ''' <summary>
    ''' The three loads run in a fixed order so the queue rows exist before the saved selection is
    ''' applied to them.
    ''' </summary>
    Private Sub Call_Messages_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            GetQueueList()
            GetCallList()
            GetCurrentData()

            ' Only the "dark" theme is restyled; any other value keeps the designer colours.
            If My.Settings.theme = "dark" Then
                setTheme()
            End If

        Catch ex As Exception
            err.Trap(ex, "View Messages")
        End Try

    End Sub

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        Try
            Dim qq As String = Nothing
            Dim _settings As Settings

            ' Cell 0 holds the queue name and cell 1 the checkbox, so ticking A and C gives "A,C".
            ' If nothing is ticked, qq stays Nothing and no default rows are inserted later.
            For i As Integer = 0 To DataGridNotify.Rows.Count - 1
                If DataGridNotify.Rows(i).Cells(1).Value = True Then
                    If qq = Nothing Then
                        qq = Trim(DataGridNotify.Rows(i).Cells(0).Value)
                    Else
                        qq = qq & "," & Trim(DataGridNotify.Rows(i).Cells(0).Value)
                    End If
                End If
            Next

            My.Settings.NotifyQueues = qq
            My.Settings.Save()
            _settings = New Settings

            _settings.ExportMySettings()
            _settings.ImportMySettings()

            UpdateSystem()

            Close()
        Catch ex As Exception
            err.Trap(ex, "Save")
        End Try
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Close()
    End Sub

    ''' <summary>
    ''' Each statement has its own Try, so a failing delete or insert is skipped and the remaining
    ''' statements still run on the same connection, which Finally closes.
    ''' </summary>
    Private Sub UpdateSystem()
        'updates call settings
        'may need to add row first time
        Dim cmd As New OleDbCommand
        Dim sql As String
        Dim con As New OleDbConnection(Parms.constr)

        Try

            con.Open()

            ' Called on each connection before querying, as GetCallList also does.
            helper.Uasetlibl(con)

            'clean out zero problem records
            sql = "delete from cmsnotify where cnprob = 0 and cnqueue = ?"
            cmd = New OleDbCommand(sql, con)
            ' If() turns a Nothing cmsdtq into an empty string, so the parameter never receives a
            ' null.
            cmd.Parameters.Add("@cnqueue", OleDbType.VarChar, 255).Value = If(My.Settings.cmsdtq, String.Empty)

            Try
                cmd.Prepare()
                cmd.ExecuteNonQuery()
            Catch ex As Exception
            End Try

            'update default notification queues
            Dim arr As String
            Dim qArr() As String

            arr = My.Settings.NotifyQueues

            ' In VB a string compared with Nothing also matches "", so an empty setting skips the
            ' inserts.
            If arr <> Nothing Then
                ' "A,C" yields two inserts, (0,"A",queue) and (0,"C",queue), replacing the rows
                ' deleted above.
                qArr = arr.Split(",")

                For Each item As String In qArr
                    Try
                        sql = "insert into cmsnotify (cnprob,cnprbq,cnqueue) values(0,?,?)"
                        cmd = New OleDbCommand(sql, con)
                        cmd.Parameters.Add("@cnprbq", OleDbType.VarChar, 255).Value = item
                        cmd.Parameters.Add("@cnqueue", OleDbType.VarChar, 255).Value = If(My.Settings.cmsdtq, String.Empty)

                        cmd.Prepare()
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                    End Try
                Next
            End If

            'queue specific ones (CNPROB <> 0)
            For i As Integer = 0 To DataGridProbs.Rows.Count - 1
                ' Only unticked problem rows are deleted; ticked rows are left unchanged.
                If DataGridProbs.Rows(i).Cells(1).Value = False Then
                    Try
                        sql = "delete from cmsnotify where cnprob = ? and cnqueue = ?"
                        cmd = New OleDbCommand(sql, con)
                        ' CDec works on cell 0 because GetCallList stripped thousands separators
                        ' from it, so "1,234" arrives as "1234".
                        cmd.Parameters.Add("@cnprob", OleDbType.Decimal).Value = CDec(DataGridProbs.Rows(i).Cells(0).Value)
                        cmd.Parameters.Add("@cnqueue", OleDbType.VarChar, 255).Value = If(My.Settings.cmsdtq, String.Empty)

                        cmd.Prepare()
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                    End Try
                End If
            Next

        Catch ex As Exception
            err.Trap(ex, "UpdateSystem")

        Finally
            con.Close()

        End Try

    End Sub

    Private Sub GetQueueList()
        Dim queues As New Data.QUEUESDataTable
        Dim daQueues As New DataTableAdapters.QUEUESTableAdapter

        Try

            daQueues.Fill(queues)

            For Each dr As Data.QUEUESRow In queues.Rows
                ' Blank or whitespace-only queue names are skipped. Rows start unticked until
                ' GetCurrentData marks them.
                If Trim(dr.QUEUE) <> Nothing Then
                    DataGridNotify.Rows.Add(dr.QUEUE, False)
                End If
            Next

        Catch ex As Exception
            err.Trap(ex, "GetQueueList")
            ' Disabling OK stops an empty or partial grid from overwriting the saved queue
            ' selection.
            ButtonOK.Enabled = False
        End Try


    End Sub

    Private Sub GetCallList()

        Dim conn As New OleDbConnection(Parms.constr)
        Dim cmd As New OleDbCommand
        Dim rst As OleDbDataReader
        Dim sqy As String

        Try
            conn.Open()

            helper.Uasetlibl(conn)

            sqy = "Select * from cmsnotify where cnprob <> 0 and cnqueue = ?"
            cmd = New OleDbCommand(sqy, conn)
            cmd.Parameters.Add("@cnqueue", OleDbType.VarChar, 255).Value = If(My.Settings.cmsdtq, String.Empty)
            cmd.Prepare()
            rst = cmd.ExecuteReader()

            If rst.HasRows = True Then
                Dim qq As String
                While rst.Read = True
                    ' Column 0 of cmsnotify is taken as the problem number. Each row is listed
                    ' ticked, so it survives OK unless the user unticks it.
                    qq = CStr(rst.Item(0))
                    qq = qq.Replace(",", "")
                    DataGridProbs.Rows.Add(qq, True)
                End While
            End If
            rst.Close()

        Catch ex As Exception
            err.Trap(ex, "GetCallList")

        Finally
            conn.Close()

        End Try

    End Sub

    Private Sub GetCurrentData()
        Dim arr As String
        Dim qArr() As String
        Dim itemFound As Boolean

        ' Any exception here is swallowed, leaving whichever boxes were already ticked.
        Try

            arr = My.Settings.NotifyQueues

            If arr <> Nothing Then
                qArr = arr.Split(",")

                For Each item As String In qArr

                    For Each dgri As DataGridViewRow In DataGridNotify.Rows
                        If itemFound = False Then
                            If Trim(dgri.Cells(0).Value) = Trim(item) Then
                                dgri.Cells(1).Value = True
                                itemFound = True
                            End If
                        End If
                    Next
                    itemFound = False
                Next

            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub setTheme()
        Dim helper As New helper
        Dim theme_info() As String

        ' Entry 3 of the returned array is used as a colour name for every foreground below.
        theme_info = CType(helper.getThemeColors("dark"), String())

        Me.BackColor = System.Drawing.Color.FromArgb(37, 37, 38)

        ' Only top-level controls and the children of GroupBoxes are recoloured; controls nested
        ' in other containers keep their colours.
        For Each ctrl As Control In Me.Controls
            ctrl.BackColor = System.Drawing.Color.FromArgb(37, 37, 38)
            ctrl.ForeColor = Drawing.Color.FromName(theme_info(3))

            For Each tbp As Control In ctrl.Controls
                If ctrl.GetType() Is GetType(GroupBox) Then
                    For Each gbc As Control In ctrl.Controls
                        gbc.BackColor = System.Drawing.Color.FromArgb(37, 37, 38)
                        gbc.ForeColor = Drawing.Color.FromName(theme_info(3))
                    Next
                End If
            Next
        Next

        ' Grid backgrounds and cells use BackgroundColor and DefaultCellStyle, which the control
        ' loop's BackColor does not cover, so each grid is styled here.
        DataGridNotify.BackgroundColor = System.Drawing.Color.FromArgb(37, 37, 38)
        DataGridNotify.ForeColor = Drawing.Color.FromName(theme_info(3))
        DataGridNotify.DefaultCellStyle.SelectionForeColor = Drawing.Color.FromName(theme_info(3))
        DataGridNotify.DefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(37, 37, 38)
        DataGridNotify.DefaultCellStyle.ForeColor = Drawing.Color.FromName(theme_info(3))

        DataGridProbs.BackgroundColor = System.Drawing.Color.FromArgb(37, 37, 38)
        DataGridProbs.ForeColor = Drawing.Color.FromName(theme_info(3))
        DataGridProbs.DefaultCellStyle.SelectionForeColor = Drawing.Color.FromName(theme_info(3))
        DataGridProbs.DefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(37, 37, 38)
        DataGridProbs.DefaultCellStyle.ForeColor = Drawing.Color.FromName(theme_info(3))

    End Sub

End Class
