' Stand-in for System.Data.SqlClient with the local SQL Server Express (Data.mdf): hands each call on to MySql.Data and the MariaDB database Data.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports MySql.Data.MySqlClient

Namespace Global.System.Data.SqlClient

    Public Class SqlConnection
        Implements IDisposable

        Friend ReadOnly Db As New MySqlConnection

        Public Sub New()
            AddHandler Db.StateChange, Sub(s, e)
                                           If e.CurrentState = ConnectionState.Open Then
                                               Call New MySqlCommand("SET sql_mode = CONCAT(@@GLOBAL.sql_mode, ',PAD_CHAR_TO_FULL_LENGTH')", Db).ExecuteNonQuery()
                                           End If
                                       End Sub
        End Sub

        ' The local Data.mdf (Integrated Security) is the database Data, signed on as CMSUSER; other strings map key by key.
        Public Property ConnectionString As String
            Get
                Return Db.ConnectionString
            End Get
            Set(value As String)
                Dim k As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                For Each part In value.Split(";"c)
                    Dim kv = part.Split({"="c}, 2)
                    If kv.Length = 2 Then k(kv(0).Trim) = kv(1).Trim
                Next
                Dim b As New MySqlConnectionStringBuilder With {.Server = "127.0.0.1", .Database = "Data", .UserID = "CMSUSER", .Password = "CMSUSER"}
                If Not Regex.IsMatch(value, "AttachDbFilename|Data\.mdf|SQLEXPRESS", RegexOptions.IgnoreCase) Then
                    For Each key In {"Data Source", "Server"}
                        If k.ContainsKey(key) Then b.Server = k(key)
                    Next
                    For Each key In {"Initial Catalog", "Database"}
                        If k.ContainsKey(key) Then b.Database = k(key)
                    Next
                    If k.ContainsKey("User ID") Then b.UserID = k("User ID") : b.Password = If(k.ContainsKey("Password"), k("Password"), "")
                End If
                Db.ConnectionString = b.ConnectionString
            End Set
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return Db.State
            End Get
        End Property

        Public Sub Open()
            Db.Open()
        End Sub

        Public Sub Close()
            Db.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Db.Dispose()
        End Sub
    End Class

    Public Class SqlParameter
        Public Property ParameterName As String
        Public Property SqlDbType As SqlDbType
        Public Property Direction As ParameterDirection = ParameterDirection.Input
        Public Property SourceColumn As String
        Public Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Property SourceColumnNullMapping As Boolean
        Public Property Value As Object

        ''' <summary>
        ''' Size, precision, scale and the three XML schema arguments are dropped here. SqlParameter
        ''' keeps them in its Size, Precision, Scale and XmlSchemaCollection properties.
        ''' </summary>
        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, sourceColumnNullMapping As Boolean, value As Object, xmlSchemaCollectionDatabase As String, xmlSchemaCollectionOwningSchema As String, xmlSchemaCollectionName As String)
            Me.ParameterName = parameterName
            Me.SqlDbType = dbType
            Me.Direction = direction
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub
    End Class

    ''' <summary>
    ''' Only the members of List are available. SqlParameterCollection's Add(name, type) and
    ''' AddWithValue overloads are not provided.
    ''' </summary>
    Public Class SqlParameterCollection
        Inherits List(Of SqlParameter)
    End Class

    Public Class SqlCommand
        Implements IDisposable

        Public Property Connection As SqlConnection
        Public Property CommandText As String
        Public Property CommandType As CommandType = CommandType.Text
        Public ReadOnly Property Parameters As New SqlParameterCollection

        ' [names] and the column release (a MariaDB keyword) become `names`; @names and batches go to MySql.Data as they are.
        Friend Function Db() As MySqlCommand
            Dim c As New MySqlCommand(Regex.Replace(CommandText, "'(?:[^']|'')*'|\[([^\]]*)\]|(?<!@)\b(release)\b", Function(m) If(m.Groups(1).Success Or m.Groups(2).Success, "`" & m.Groups(1).Value & m.Groups(2).Value & "`", m.Value), RegexOptions.IgnoreCase), Connection.Db)
            For Each p In Parameters
                Dim mp As New MySqlParameter With {.ParameterName = p.ParameterName, .Direction = p.Direction, .SourceColumn = p.SourceColumn,
                                 .SourceVersion = p.SourceVersion, .SourceColumnNullMapping = p.SourceColumnNullMapping, .Value = p.Value}
                ' An @IsNull_ parameter holds 1 or 0, whatever its column's type.
                If p.SourceColumnNullMapping Then mp.MySqlDbType = MySqlDbType.Int32
                c.Parameters.Add(mp)
            Next
            Return c
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Db().ExecuteNonQuery()
        End Function

        Public Function ExecuteScalar() As Object
            Return Db().ExecuteScalar()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class SqlDataAdapter
        Private ReadOnly Db As New MySqlDataAdapter

        Public Property SelectCommand As SqlCommand
        Public Property InsertCommand As SqlCommand
        Public Property UpdateCommand As SqlCommand
        Public Property DeleteCommand As SqlCommand

        Public ReadOnly Property TableMappings As DataTableMappingCollection
            Get
                Return Db.TableMappings
            End Get
        End Property

        ''' <summary>
        ''' Each call copies the commands into new MySqlCommand objects. Values the adapter writes
        ''' into parameters during Update therefore never reach these SqlParameter objects, unlike
        ''' SqlDataAdapter, which uses the SqlCommand's own parameters.
        ''' </summary>
        Private Function Ready() As MySqlDataAdapter
            Db.SelectCommand = SelectCommand?.Db()
            Db.InsertCommand = InsertCommand?.Db()
            Db.UpdateCommand = UpdateCommand?.Db()
            Db.DeleteCommand = DeleteCommand?.Db()
            Return Db
        End Function

        Public Function Fill(dataTable As DataTable) As Integer
            Return Ready().Fill(dataTable)
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            Return Ready().Update(dataTable)
        End Function

        Public Function Update(dataSet As DataSet, srcTable As String) As Integer
            Return Ready().Update(dataSet, srcTable)
        End Function

        Public Function Update(dataRows As DataRow()) As Integer
            Return Ready().Update(dataRows)
        End Function
    End Class

End Namespace
