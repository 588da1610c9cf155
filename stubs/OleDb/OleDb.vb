' Stand-in for System.Data.OleDb with IBMDA400 (DB2 for i): hands each call on to MySql.Data and the MariaDB stand-in.
Imports System.Text.RegularExpressions
Imports MySql.Data.MySqlClient

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Db As MySqlConnection
        Private _open As Boolean

        Public Sub New(connectionString As String)
            Dim k As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each part In connectionString.Split(";"c)
                Dim kv = part.Split({"="c}, 2)
                If kv.Length = 2 Then k(kv(0).Trim) = kv(1).Trim
            Next
            ' Provider is ignored here, and a missing Data Source throws KeyNotFoundException. A
            ' real OleDbConnection rejects a string without Provider with an ArgumentException.
            Dim b As New MySqlConnectionStringBuilder With {.Server = k("Data Source"), .UserID = "CMSUSER", .Password = "CMSUSER", .AllowUserVariables = True}
            If k.ContainsKey("Default Collection") Then b.Database = k("Default Collection")
            If k.ContainsKey("User ID") Then b.UserID = k("User ID") : b.Password = If(k.ContainsKey("Password"), k("Password"), "")
            Db = New MySqlConnection(b.ConnectionString)
            AddHandler Db.StateChange, Sub(s, e)
                                           If e.CurrentState = ConnectionState.Open Then
                                               Call New MySqlCommand("SET sql_mode = CONCAT(@@GLOBAL.sql_mode, ',ANSI_QUOTES,PAD_CHAR_TO_FULL_LENGTH')", Db).ExecuteNonQuery()
                                           End If
                                       End Sub
        End Sub

        ' The MariaDB session is taken from the pool for each command only, so connections the code leaves open hold none.
        Public Sub Open()
            Db.Open()
            Db.Close()
            _open = True
        End Sub

        Public Sub Close()
            _open = False
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            _open = False
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(_open, ConnectionState.Open, ConnectionState.Closed)
            End Get
        End Property
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property OleDbType As OleDbType
        Public Property Size As Integer
        Public Property Value As Object
        Public Property Direction As ParameterDirection = ParameterDirection.Input
    End Class

    Public Class OleDbParameterCollection
        Inherits List(Of OleDbParameter)

        Public Overloads Function Add(name As String, type As OleDbType, Optional size As Integer = 0) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = name, .OleDbType = type, .Size = size}
            Add(p)
            Return p
        End Function

        Public Function AddWithValue(name As String, value As Object) As OleDbParameter
            Dim p = Add(name, OleDbType.Variant)
            p.Value = value
            Return p
        End Function

        Default Public Overloads ReadOnly Property Item(name As String) As OleDbParameter
            Get
                ' An unknown name gives Nothing here, while OleDbParameterCollection throws
                ' IndexOutOfRangeException for it.
                Return Find(Function(p) String.Equals(p.ParameterName, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public Property CommandType As CommandType = CommandType.Text
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        ' Quoted text, ?, an unquoted DB2 timestamp, TABLE(lib.f(args)), FOR FETCH ONLY, or a word.
        Private Shared ReadOnly Db2Sql As New Regex("'(?:[^']|'')*'|""[^""]*""|\?|\b\d{4}-\d\d-\d\d-\d\d\.\d\d\.\d\d(?:\.\d+)?|\bTABLE\s*\(\s*(([\w.]+)\s*\((?:'(?:[^']|'')*'|[^'()])*\))\s*\)|(\s*\bFOR\s+FETCH\s+ONLY\b)|[\w#@]+", RegexOptions.IgnoreCase)

        Public Sub New()
        End Sub

        Public Sub New(sql As String, Optional con As OleDbConnection = Nothing)
            CommandText = sql
            Connection = con
        End Sub

        ''' <summary>
        ''' Prepare does nothing here. OleDbCommand.Prepare compiles the statement on the data
        ''' source and throws InvalidOperationException when the connection is not open.
        ''' </summary>
        Public Sub Prepare()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Return Run(Function(c) c.ExecuteNonQuery())
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return Run(Function(c) New OleDbDataReader(c.ExecuteReader()))
        End Function

        Public Function ExecuteScalar() As Object
            Dim r = ExecuteReader()
            Return If(r.Read(), r(0), Nothing)
        End Function

        ' Runs the statement on a pooled session: CALLs for table functions and the procedure's output variables first, then outputs read back.
        Private Function Run(Of T)(exec As Func(Of MySqlCommand, T)) As T
            Dim pre As New List(Of String), outs As New List(Of Integer), n = 0
            Dim sql As String
            If CommandType = CommandType.StoredProcedure Then
                Dim args As New List(Of String)
                For i = 0 To Parameters.Count - 1
                    If Parameters(i).Direction = ParameterDirection.Input Then
                        args.Add("@p" & i)
                    Else
                        pre.Add(String.Format("SET @o{0} = @p{0}", i))
                        args.Add("@o" & i)
                        outs.Add(i)
                    End If
                Next
                sql = String.Format("CALL {0}({1})", CommandText, String.Join(",", args))
            Else
                sql = Db2Sql.Replace(CommandText, Function(m) Translate(m, n, pre))
            End If
            Dim con = Connection.Db
            con.Open()
            Try
                For Each s In pre
                    Bind(New MySqlCommand(s, con)).ExecuteNonQuery()
                Next
                Dim result = exec(Bind(New MySqlCommand(sql, con)))
                If outs.Count > 0 Then
                    Using r = New MySqlCommand("SELECT " & String.Join(",", outs.ConvertAll(Function(i) "@o" & i)), con).ExecuteReader()
                        r.Read()
                        For j = 0 To outs.Count - 1
                            Dim p = Parameters(outs(j))
                            p.Value = r.GetValue(j)
                            If p.OleDbType = OleDbType.Char AndAlso TypeOf p.Value Is String Then p.Value = CStr(p.Value).PadRight(p.Size)
                        Next
                    End Using
                End If
                Return result
            Finally
                con.Close()
            End Try
        End Function

        Private Function Bind(c As MySqlCommand) As MySqlCommand
            For i = 0 To Parameters.Count - 1
                c.Parameters.AddWithValue("@p" & i, Parameters(i).Value)
            Next
            Return c
        End Function

        Private Function Translate(m As Match, ByRef n As Integer, pre As List(Of String)) As String
            Dim t = m.Value, u = t.ToUpperInvariant
            If t = "?" Then
                n += 1
                Return "@p" & (n - 1)
            ElseIf m.Groups(1).Success Then
                pre.Add("CALL " & m.Groups(1).Value)
                Return m.Groups(2).Value & "_rows"
            ElseIf t.StartsWith("'") OrElse t.StartsWith("""") Then
                Return t
            ElseIf m.Groups(3).Success Then
                Return ""
            ElseIf Char.IsDigit(t(0)) AndAlso t.Contains("-") Then
                Return "'" & t & "'"
            ElseIf t.Contains("#") OrElse t.Contains("@") Then
                Return "`" & t & "`"
            ElseIf (u = "USER" OrElse u = "CURRENT_USER" OrElse u = "USERNAME") AndAlso Not CommandText.Substring(0, m.Index).TrimEnd.EndsWith(".") _
                AndAlso Not CommandText.Substring(m.Index + t.Length).TrimStart.StartsWith("(") _
                AndAlso Not Regex.IsMatch(CommandText.Substring(0, m.Index), "INSERT\s+INTO\s+[\w.#@]+\s*\([^()]*$", RegexOptions.IgnoreCase) Then
                Return "UPPER(SUBSTRING_INDEX(CURRENT_USER(),'@',1))"
            End If
            Return t
        End Function
    End Class

    ' Buffered: the whole result is read at once, with dates, times and timestamps as IBMDA400 hands them (DB2 text).
    Public Class OleDbDataReader
        Implements IDisposable

        Private ReadOnly rows As New List(Of Object())
        Private ReadOnly names As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
        Private row As Integer = -1

        Friend Sub New(r As MySqlDataReader)
            For i = 0 To r.FieldCount - 1
                If Not names.ContainsKey(r.GetName(i)) Then names.Add(r.GetName(i), i)
            Next
            While r.Read()
                Dim v(r.FieldCount - 1) As Object
                For i = 0 To v.Length - 1
                    v(i) = r.GetValue(i)
                    Select Case If(IsDBNull(v(i)), "", r.GetDataTypeName(i))
                        Case "DATE" : v(i) = CDate(v(i)).ToString("yyyy-MM-dd")
                        Case "TIME" : v(i) = CType(v(i), TimeSpan).ToString("hh\.mm\.ss")
                        Case "DATETIME", "TIMESTAMP" : v(i) = CDate(v(i)).ToString("yyyy-MM-dd-HH.mm.ss.ffffff")
                    End Select
                Next
                rows.Add(v)
            End While
            r.Close()
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return rows.Count > 0
            End Get
        End Property

        Public Function Read() As Boolean
            row += 1
            Return row < rows.Count
        End Function

        Default Public ReadOnly Property Item(ordinal As Integer) As Object
            Get
                ' Reading before Read, or after the last row, throws ArgumentOutOfRangeException
                ' from the list here, where OleDbDataReader throws InvalidOperationException.
                Return rows(row)(ordinal)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                ' An unknown column name throws KeyNotFoundException here, where OleDbDataReader
                ' throws IndexOutOfRangeException.
                Return rows(row)(names(name))
            End Get
        End Property

        ''' <summary>
        ''' Close does nothing, so rows can still be read after it. An OleDbDataReader throws
        ''' InvalidOperationException on any read once it is closed.
        ''' </summary>
        Public Sub Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
