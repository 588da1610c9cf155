Imports System.Data.OleDb
''' <summary>
''' Dialog that browses the directories returned by the qgpl.dirlist table function. The tree holds
''' directories, and the list shows the non-directory entries of the selected one. Double-clicking
''' an entry returns it through Part, Type and FullPath with DialogResult OK. The conn property must
''' be set before the form loads, because Load opens and uses it.
''' </summary>
Public Class AddIFS2
    ''' <summary>
    ''' Shared connection that every query uses; most queries close and reopen it before running.
    ''' </summary>
    Private con As OleDbConnection
    ''' <summary>
    ''' _TreePath keeps the FullPath of the last selected tree node, and a double-click joins it
    ''' with _part.
    ''' </summary>
    Private _part, _FullPath, _Type, _TreePath As String
    Public WriteOnly Property conn As OleDbConnection
        Set(value As OleDbConnection)
            con = value
        End Set
    End Property
    Public ReadOnly Property Part() As String
        Get
            Return _part
        End Get
    End Property
    Public ReadOnly Property FullPath() As String
        Get
            Return _FullPath
        End Get
    End Property
    Public ReadOnly Property Type() As String
        Get
            Return _Type
        End Get
    End Property
    Private Sub AddIFS2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Opens only when needed, because SeedTree runs its command without reopening.
        If con.State <> ConnectionState.Open Then con.Open()
        SeedTree()
    End Sub
    Private Sub LVIFS_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles LVIFS.MouseDoubleClick
        ' Column 0 holds the name and column 1 the objtype, as filled by UpdateListView.
        _part = LVIFS.FocusedItem.SubItems(0).Text
        _Type = LVIFS.FocusedItem.SubItems(1).Text
        ' Example: with _TreePath "/www/zendsvr6/htdocs/app" and part "index.php", FullPath
        ' becomes "/www/zendsvr6/htdocs/app/index.php".
        _FullPath = String.Format("{0}/{1}", _TreePath, _part)
        ' Setting DialogResult closes a form shown modally and reports OK to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub TVIFS_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TVIFS.AfterSelect
        ' Stored here so that a later double-click can build FullPath.
        _TreePath = e.Node.FullPath
        GetDir(_TreePath)
    End Sub

    Private Sub TVIFS_BeforeExpand(sender As Object, e As TreeViewCancelEventArgs) Handles TVIFS.BeforeExpand
        Dim cmd As OleDb.OleDbCommand
        Dim sql As String
        Dim rdr As OleDb.OleDbDataReader
        Dim node As TreeNode

        Try
            ' Returns without loading children when the node path equals exactly this string.
            If e.Node.FullPath = "/www/zendsvr6/htdocs/" Then Exit Sub
            ' Single quotes are doubled so a name with an apostrophe stays inside the SQL literal,
            ' and the query itself drops the dot entries and non-directories.
            sql = String.Format("select name from table(qgpl.dirlist('{0}')) as t1 where name <> '.' and name <> '..' and objtype = '*DIR' order by objtype,name", e.Node.FullPath.Replace("'", "''"))
            cmd = New OleDb.OleDbCommand(sql, con)
            ' Closing and reopening discards any reader still open from an earlier query, because
            ' an OleDb connection serves one open reader at a time.
            con.Close()
            con.Open()
            cmd.Prepare()
            rdr = cmd.ExecuteReader()
            node = e.Node
            If rdr.HasRows Then
                Dim nn As TreeNode
                Dim s As String
                Do While rdr.Read()
                    s = Trim(rdr("NAME"))
                    ' Checked by Name, which is set to the same text, so expanding a node again
                    ' adds no duplicates.
                    If node.Nodes.ContainsKey(s) = False Then
                        nn = New TreeNode(s)
                        nn.Name = s
                        node.Nodes.Add(nn)
                    End If
                Loop
            End If
            ' Also loads each child's subdirectories one level ahead, so children that have
            ' subfolders show an expand glyph before they are opened.
            For Each subnode As TreeNode In node.Nodes

                sql = String.Format("select name from table(qgpl.dirlist('{0}')) as t1 where name <> '.' and name <> '..' and objtype = '*DIR' order by objtype,name", subnode.FullPath.Replace("'", "''"))
                cmd = New OleDb.OleDbCommand(sql, con)
                con.Close()
                con.Open()
                cmd.Prepare()
                rdr = cmd.ExecuteReader()
                If rdr.HasRows Then
                    Do While rdr.Read()
                        Dim s As String
                        s = Trim(rdr("NAME"))
                        If subnode.Nodes.ContainsKey(s) = False Then
                            Dim nn As New TreeNode(s)
                            nn.Name = s
                            subnode.Nodes.Add(nn)
                        End If

                    Loop
                End If
            Next

        Catch ex As Exception
            ' Any error is shown, and the tree keeps the nodes already added.
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub GetDir(dir As String)
        Dim sql As String
        Dim cmd As OleDb.OleDbCommand
        Dim rdr As OleDb.OleDbDataReader
        ' The filter objtype <> '*DIR' keeps only non-directory entries, and select * supplies
        ' name, objtype and objsize.
        sql = String.Format("select * from table(qgpl.dirlist('{0}')) as t1  where objtype <> '*DIR' order by objtype,name", dir.Replace("'", "''"))
        cmd = New OleDb.OleDbCommand(sql, con)
        con.Close()
        con.Open()
        cmd.Prepare()
        rdr = cmd.ExecuteReader()
        ' Cleared even when no rows come back, so an empty directory shows an empty list.
        LVIFS.Items.Clear()
        If rdr.HasRows Then
            Do While rdr.Read()
                UpdateListView(rdr("name"), rdr("objtype"), rdr("objsize"))
            Loop
        End If
    End Sub
    Private Sub GetDirs()
        Dim nodesub As TreeNode
        Dim node As TreeNode = TVIFS.Nodes.Add("/www/zendsvr6/htdocs")
        Try
            For Each nodesub In TVIFS.Nodes(0).Nodes
                Dim sql As String = String.Format("select name from table(qgpl.dirlist('{0}')) as t1 where name <> '.' and name <> '..' and objtype = '*DIR' order by objtype,name", nodesub.FullPath.Replace("'", "''"))
                Dim cmd = New OleDb.OleDbCommand(sql, con)
                con.Close()
                con.Open()
                cmd.Prepare()
                Dim rdr As OleDb.OleDbDataReader = cmd.ExecuteReader()
                If rdr.HasRows Then
                    Do While rdr.Read()
                        Dim s As String
                        s = Trim(rdr("NAME"))
                        nodesub.Nodes.Add(s)

                    Loop
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub SeedTree()
        ' Lists the fixed root once, and only rows of type *DIR become child nodes below.
        Dim sql As String = String.Format("select * from table(qgpl.dirlist('/www/zendsvr6/htdocs')) as t1  where name <> '.' and name <> '..' order by objtype,name")
        Dim cmd As New OleDbCommand(sql, con)
        cmd.Prepare()
        Dim rdr As OleDb.OleDbDataReader = cmd.ExecuteReader()
        ' Clearing first means a reload rebuilds the tree from the root.
        TVIFS.Nodes.Clear()
        Dim nodesub As TreeNode
        Dim node As TreeNode = TVIFS.Nodes.Add("/www/zendsvr6/htdocs")
        Try
            If rdr.HasRows Then
                Do While rdr.Read()
                    If rdr("objtype") = "*DIR" Then
                        Dim s As String = rdr("name")
                        If TVIFS.Nodes.ContainsKey(s) = False Then
                            nodesub = New TreeNode(s)
                            nodesub.Name = rdr("name")
                            node.Nodes.Add(nodesub)
                        End If
                    End If
                Loop
            End If
            ' If an error occurs in the loop, the empty Catch discards it and a partial tree
            ' remains.
            rdr.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' objsize arrives through an implicit conversion to Integer, so a size beyond the Integer
    ''' range raises an exception inside GetDir.
    ''' </summary>
    Private Sub UpdateListView(ByVal objname As String, ByVal objtype As String, ByVal objsize As Integer)
        ' The upper bound is 2, giving three elements: name, type and size as text.
        Dim ss(2) As String
        ss(0) = objname
        ss(1) = objtype
        ss(2) = objsize
        Dim item = New ListViewItem(ss)

        LVIFS.Items.Add(item)
    End Sub

End Class
