''' <summary>
''' A dialog that looks up, creates or updates a license key row in table uapclic for one customer
''' and one product package. The caller sets CustomerNumber and CustomerName before a product is
''' picked. Choosing a product runs getKeys, which fills the text boxes and sets _hasKeys.
''' ButtonAdd_Click then reads _hasKeys to choose between INSERT and UPDATE. makeKey builds a
''' suggested key from the customer name, the product and the current year.
''' </summary>
Public Class PCLicenseKeys
    Private _cust As Long
    Private _cusname As String

    Public WriteOnly Property CustomerNumber As Long
        Set(ByVal value As Long)
            _cust = value
        End Set
    End Property

    Public WriteOnly Property CustomerName As String
        Set(ByVal value As String)
            _cusname = value
        End Set
    End Property

    Private Sub PCLicenseKeys_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ComboProds.SelectedIndex = 0

    End Sub
    Private err As New ErrorWriter
    ''' <summary>
    ''' Set only by getKeys; ButtonAdd_Click uses it to choose INSERT or UPDATE and to word its
    ''' confirmation message.
    ''' </summary>
    Private _hasKeys As Boolean = False
    ''' <summary>
    ''' Queries rows matching the customer number and package, then switches the Add button between
    ''' Update mode (row found) and Add mode (none found).
    ''' </summary>
    Private Sub getKeys(ByVal product As String)
        Try
            Dim cmd As New OleDb.OleDbCommand
            Dim conn As New OleDb.OleDbConnection(Parms.constrKeys)

            If conn.State <> ConnectionState.Open Then
                conn.Open()
            End If

            cmd.Connection = conn
            cmd.CommandText = "Select * from uapclic where plcno = ? and plpackage = ?"
            cmd.Parameters.Add("@plcno", OleDb.OleDbType.Integer).Value = _cust
            cmd.Parameters.Add("@plpackage", OleDb.OleDbType.Char, 10).Value = product
            cmd.Prepare()
            Dim reader As OleDb.OleDbDataReader = cmd.ExecuteReader()

            If reader.HasRows Then
                _hasKeys = True
                ButtonAdd.Text = "Update"
                ButtonAdd.Enabled = True
                ButtonAdd.Visible = True

                ' If several rows match, each pass overwrites the boxes, so the last row read is
                ' what stays displayed.
                While reader.Read()

                    If IsDBNull(reader.Item("plkey")) = False Then
                        TextKey.Text = reader.Item("plkey")
                    End If

                    If IsDBNull(reader.Item("pldesc")) = False Then
                        TextDesc.Text = reader.Item("pldesc").trim
                    End If

                    TextMax.Text = reader.Item("plmax")
                    TextUsed.Text = reader.Item("plcount")

                End While

            Else
                ' With no existing row, the key generator button is also shown so a new key can be
                ' made before adding.
                _hasKeys = False
                ButtonAdd.Text = "Add"
                ButtonAdd.Visible = True
                ButtonAdd.Enabled = True
                ButtonGenKey.Enabled = True
                ButtonGenKey.Visible = True
            End If

            reader.Close()
            conn.Close()

        Catch ex As Exception
            err.Trap(ex, "getLicenseKeys", True, Nothing, Nothing)

        End Try
    End Sub
    ''' <summary>
    ''' Clears the fields and hides both buttons first, so nothing from the previous product stays
    ''' visible if the lookup fails or is skipped.
    ''' </summary>
    Private Sub ComboProds_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboProds.SelectedIndexChanged
        TextDesc.Text = ""
        TextUsed.Text = ""
        TextMax.Text = ""
        TextKey.Text = ""
        ButtonAdd.Visible = False
        ButtonGenKey.Visible = False

        ' Index 0 counts as no product chosen: the fields stay empty and no lookup runs. Load
        ' selects it on open.
        If ComboProds.SelectedIndex = 0 Then

        Else
            getKeys(ComboProds.Text)

        End If
    End Sub

    Private Sub ButtonGenKey_Click(sender As Object, e As EventArgs) Handles ButtonGenKey.Click
        TextKey.Text = makeKey()
    End Sub

    Private Sub ButtonAdd_Click(sender As Object, e As EventArgs) Handles ButtonAdd.Click
        Try
            Dim cmd As New OleDb.OleDbCommand
            Dim conn As New OleDb.OleDbConnection(Parms.constr8)

            If conn.State <> ConnectionState.Open Then
                conn.Open()
            End If

            cmd.Connection = conn

            ' OleDb binds ? placeholders by position, not by name, so each Add must follow the
            ' order of the ? marks in the SQL.
            If Not _hasKeys Then
                cmd.CommandText = "insert into uapclic (plcno,plname,plkey,plpackage,plcount,plmax,pldesc) values(?,?,?,?,?,?,?)"
                cmd.Parameters.Add("@plcno", OleDb.OleDbType.Integer).Value = _cust
                cmd.Parameters.Add("@plname", OleDb.OleDbType.Char, 45).Value = _cusname
                cmd.Parameters.Add("@plkey", OleDb.OleDbType.Char, 45).Value = TextKey.Text.Trim
                cmd.Parameters.Add("@plpackage", OleDb.OleDbType.Char, 10).Value = ComboProds.Text
                ' The used and max boxes are text here; the Integer parameter type converts them
                ' when the command runs.
                cmd.Parameters.Add("@plcount", OleDb.OleDbType.Integer).Value = TextUsed.Text
                cmd.Parameters.Add("@plmax", OleDb.OleDbType.Integer).Value = TextMax.Text
                cmd.Parameters.Add("@pldesc", OleDb.OleDbType.Char, 45).Value = TextDesc.Text.Trim
            Else
                ' The row is matched by customer, key and package, so TextKey must still hold the
                ' key that getKeys loaded.
                cmd.CommandText = "update uapclic set plcount = ?, plmax = ?, pldesc = ? where plcno=? and plkey =? and plpackage =?"

                cmd.Parameters.Add("@plcount", OleDb.OleDbType.Integer).Value = TextUsed.Text
                cmd.Parameters.Add("@plmax", OleDb.OleDbType.Integer).Value = TextMax.Text
                cmd.Parameters.Add("@pldesc", OleDb.OleDbType.Char, 45).Value = TextDesc.Text.Trim

                cmd.Parameters.Add("@plcno", OleDb.OleDbType.Integer).Value = _cust
                cmd.Parameters.Add("@plkey", OleDb.OleDbType.Char, 45).Value = TextKey.Text.Trim
                cmd.Parameters.Add("@plpackage", OleDb.OleDbType.Char, 10).Value = ComboProds.Text

            End If

            cmd.Prepare()
            cmd.ExecuteNonQuery()
            Dim msg As String = " added "

            If _hasKeys Then
                msg = " updated "
            End If

            MessageBox.Show("License Key has been" & msg & "to the system")
            ' Returning OK lets the calling form know a row was saved.
            Me.DialogResult = DialogResult.OK
            Me.Close()

        Catch ex As Exception
            err.Trap(ex, "AddPCKey", False, Nothing, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Uses the first letter of each word when the name has exactly three words (Split yields three
    ''' parts). Otherwise it uses the first three characters. Example: "Acme Tool Works" with
    ''' PCENERGY gives "ATW" + "eng" + year, then lowercased to "atweng" followed by the year.
    ''' </summary>
    Private Function makeKey()
        Dim k As String
        Dim y As String = Now.Year
        Dim abr As String
        Dim parts As String() = _cusname.Split(" ")

        If (parts.Length - 1) = 2 Then
            For Each part As String In parts
                If abr = "" Then
                    abr = part.Substring(0, 1)
                Else
                    abr &= part.Substring(0, 1)
                End If
            Next
        Else
            abr = _cusname.Substring(0, 3)
        End If

        Dim p As String = ComboProds.Text
        ' Only PCENERGY is shortened; any other product name goes into the key unchanged.
        If p = "PCENERGY" Then
            p = "eng"
        End If

        k = String.Format("{0}{1}{2}", abr, p, y)
        Return k.ToLower()

    End Function

    ''' <summary>
    ''' Applies the dark theme to the form and to its direct child controls only; nested controls
    ''' keep their colors. The text color comes from the fourth entry returned by getThemeColors.
    ''' </summary>
    Private Sub setTheme()
        Dim h As New helper
        Dim sa() As String = h.getThemeColors("dark")
        Me.BackColor = Color.FromArgb(37, 37, 38)

        For Each Ctl As Control In Me.Controls
            Ctl.BackColor = Color.FromArgb(37, 37, 38)
            Ctl.ForeColor = Color.FromName(sa(3))
        Next

    End Sub

End Class
