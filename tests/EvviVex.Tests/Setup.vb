Imports System.Linq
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

    ''' <summary>Runs print and gives back the lines of the PDF that the stand-in printer writes into ~/PDF.</summary>
    Public Function Printed(print As Action) As String()
        Dim home = IO.File.ReadAllLines("/etc/passwd").Select(Function(l) l.Split(":"c)).First(Function(u) u(0) = Environment.UserName)(5)
        Dim dir = IO.Path.Combine(home, "PDF")
        Dim before = If(IO.Directory.Exists(dir), IO.Directory.GetFiles(dir), {})
        print()
        Dim until = Now.AddSeconds(60)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(200)
            Dim pdf = If(IO.Directory.Exists(dir), IO.Directory.GetFiles(dir).Except(before).FirstOrDefault(), Nothing)
            If pdf Is Nothing Then Continue Do
            Dim p = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim text = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode = 0 Then Return text.Split(vbLf).Select(Function(l) l.Trim()).ToArray()
        Loop Until Now > until
        Throw New TimeoutException("nothing printed")
    End Function

    ''' <summary>Answers the next visible form that pick chooses from a WinForms timer, which ticks inside a dialog's own message loop.</summary>
    Public Sub Answer(pick As Func(Of Form, Boolean), act As Action(Of Form))
        Dim tm As New Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso pick(x))
                                If f Is Nothing Then Return
                                tm.Stop()
                                act(f)
                            End Sub
        tm.Start()
    End Sub

    Public Sub Answer(Of T As Form)(act As Action(Of T))
        Answer(Function(f) TypeOf f Is T, Sub(f) act(CType(f, T)))
    End Sub

    ''' <summary>Runs SQL on a stand-in database and gives the first value back.</summary>
    Public Function Sql(text As String, Optional db As String = "coadata") As Object
        Using c As New MySqlConnection("Server=127.0.0.1;Uid=CMSUSER;Pwd=CMSUSER;Database=" & db)
            c.Open()
            Return New MySqlCommand(text, c).ExecuteScalar()
        End Using
    End Function
End Module
