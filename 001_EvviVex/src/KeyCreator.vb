Imports MySql.Data.MySqlClient

Public Class KeyCreator
#Disable Warning IDE1006 ' Naming Styles
    ''' <summary>
    ''' Connection string for the MySQL licensing database; RegisterPC builds a new connection from
    ''' it on each call.
    ''' </summary>
    Const conn As String = "Server=licensing.example;Uid=YOUR_USER_ID;Pwd=YOUR_PASSWORD;Database=alderiapc;"
#Enable Warning IDE1006 ' Naming Styles
    ''' <summary>
    ''' Used only in RegisterPC's Catch block, so it must be set through the ErrorWriter property
    ''' before a registration fails, or Err.Trap is called on Nothing.
    ''' </summary>
    Private Err As ErrorWriter

    Public WriteOnly Property ErrorWriter As ErrorWriter
        Set(value As ErrorWriter)
            Err = value
        End Set
    End Property

    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub


    Private Sub ButtonRegister_Click(sender As Object, e As EventArgs) Handles ButtonRegister.Click
        Dim newAuth As New Authorization
        ' Registration runs only when Authorization reports IsRegistered; semicolons are removed
        ' from the typed key first, and the text box is cleared whether or not registration ran.
        If newAuth.IsRegistered Then RegisterPC(Replace(Me.TextKey.Text, ";", Nothing))
        Me.TextKey.Text = Nothing
    End Sub

    Private Sub KeyCreator_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load hides the form, sets the title, calls CreateCMS and then Close, and applies the
        ' dark theme last when the theme setting is "dark".
        Me.Visible = False
        Me.Text = "AldeRiaCMS Key Creator"
        Dim newAuth As New Authorization
        newAuth.CreateCMS()
        Me.Close()
        If My.Settings.theme = "dark" Then
            setTheme()
        End If
    End Sub
    ''' <summary>
    ''' Looks up the key in program_access and checks its install count against its limit; on
    ''' success it stores the company, reports the new count and writes it back. Example: pa_count 2
    ''' and pa_max 5 is allowed, shows "3 of 5" and saves 3; pa_count 5 and pa_max 5 shows the limit
    ''' message and changes nothing.
    ''' </summary>
    Private Sub RegisterPC(key As String)
        Dim connection As New MySqlConnection(conn)
        Dim command As New MySqlCommand

        Dim newAuth As New Authorization


        Dim reader As MySqlDataReader
        Dim maxDisplay As String
        Dim newCount As Integer = 0
        Dim success As Boolean

        Try
            connection.Open()
            command.Connection = connection
            command.CommandText = "SELECT * FROM program_access WHERE pa_key = @key"
            command.Parameters.AddWithValue("@key", key)
            reader = command.ExecuteReader
            If reader.HasRows Then
                reader.Read()
                If newAuth.IsRegistered() Then
                    ' A pa_max of 0 means no limit: it is shown as "Unlimited" and also passes the
                    ' count check below.
                    If reader("pa_max") = 0 Then
                        maxDisplay = "Unlimited"
                    Else
                        maxDisplay = CStr(reader("pa_max"))
                    End If
                    newCount = reader("pa_count") + 1
                    If reader("pa_count") < reader("pa_max") Or reader("pa_max") = 0 Then
                        Select Case reader("pa_package")
                            Case "CMS"
                        End Select
                        My.Settings.company = CStr(reader("pa_company"))
                        MessageBox.Show($"You have been authorized to use AldeRiaPC {reader("pa_package")}." _
                            & vbNewLine & vbNewLine & $"Company:          {reader("pa_company")}" _
                            & vbNewLine & $"Install Count:    {newCount} of {maxDisplay}", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        success = True
                    Else
                        MessageBox.Show("You have reached the limit of your license key.  Please contact Alderia for assistance.", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If
                ' The reader is closed before the UPDATE because an open MySqlDataReader keeps the
                ' connection busy for any other command.
                reader.Close()
                If success Then
                    command = New MySqlCommand
                    command.Connection = connection
                    ' newCount is the value read from the row plus one, so the stored count rises
                    ' by exactly one per successful registration.
                    command.CommandText = "UPDATE program_access SET pa_count = " & newCount & " WHERE pa_key = @key"
                    command.Parameters.AddWithValue("@key", key)
                    command.ExecuteNonQuery()
                End If
            Else
                ' When no row matches the key, the user is told, and the text box is cleared and
                ' focused for another try.
                MessageBox.Show("The data you have supplied could not be verified. Please try again.", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.TextKey.Text = Nothing
                Me.TextKey.Focus()
            End If
            connection.Close()
        Catch ex As Exception
            ' Any failure while opening, reading or updating goes to the ErrorWriter under the tag
            ' "RegPC"; the Finally block then disposes the current command and the connection.
            Err.Trap(ex, "RegPC", False, Nothing, Nothing)
        Finally
            command.Dispose()
            connection.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Paints the form and each top-level control with background RGB 37,37,38 and the named color
    ''' at index 3 of the dark theme list; children of a GroupBox get the same colors, but deeper
    ''' nesting is not reached.
    ''' </summary>
    Private Sub setTheme()
        Dim hp = New helper()
        Dim cols() As String = hp.getThemeColors("dark")
        Me.BackColor = Color.FromArgb(37, 37, 38)
        For Each ctr As Control In Me.Controls
            ctr.BackColor = Color.FromArgb(37, 37, 38)
            ctr.ForeColor = Color.FromName(cols(3))
            For Each kntrl As Control In ctr.Controls
                If ctr.GetType Is GetType(GroupBox) Then
                    For Each bcntrl As Control In ctr.Controls
                        bcntrl.BackColor = Color.FromArgb(37, 37, 38)
                        bcntrl.ForeColor = Color.FromName(cols(3))
                    Next
                Else
                    Continue For
                End If
            Next
        Next

    End Sub
End Class
