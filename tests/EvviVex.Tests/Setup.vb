Imports MySql.Data.MySqlClient

' The tests share one set of stand-in servers, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Stand
    Private imported As Boolean

    ''' <summary>The settings of settings.xml, imported as MainCMS does at the first start, and the download that follows.</summary>
    Public Sub Ready()
        If imported Then Return
        ' The program runs in its own folder, where settings.xml lies.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim st As New EvviVex.Settings
        st.ImportMySettings()
        Dim dc As New EvviVex.DownloadCalls
        dc.ShowDialog()
        imported = True
    End Sub

    ''' <summary>Runs SQL on a stand-in database and gives the first value back.</summary>
    Public Function Sql(text As String, Optional db As String = "coadata") As Object
        Using c As New MySqlConnection("Server=127.0.0.1;Uid=CMSUSER;Pwd=CMSUSER;Database=" & db)
            c.Open()
            Return New MySqlCommand(text, c).ExecuteScalar()
        End Using
    End Function
End Module
