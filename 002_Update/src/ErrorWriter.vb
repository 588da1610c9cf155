' Records exceptions by appending timestamped entries to a text file in the application directory,
' and optionally shows an error dialog. The constructor sets the file path, Trap appends to it,
' and Clear deletes it so that later entries start a fresh file.
Imports System.Data.SqlClient
Imports System.Text
Imports System.IO
Imports MySql.Data.MySqlClient

Public Class ErrorWriter

    Private file As String = Nothing

    Public Sub Clear()
        Try

            ' Deletion is skipped when nothing has been logged yet, and any error while deleting
            ' is ignored by the empty Catch.
            If IO.File.Exists(file) Then IO.File.Delete(file)

        Catch ex As Exception

        End Try
    End Sub

    Public Sub New()
        file = String.Format("{0}\{1}",
                             My.Application.Info.DirectoryPath,
                             "upderr.txt")
    End Sub

    Public Sub Trap(ex As Exception, routine As String, Optional surpress As Boolean = False, Optional sql As String = Nothing, Optional details As String = Nothing)

        ' Opened in append mode outside the Try, so a failure to open the file reaches the caller.
        Dim sw As New StreamWriter(file, True, Encoding.ASCII)
        Try
            With sw
                .WriteLine(String.Format("{0} {1}",
                                         Date.Now.ToShortDateString,
                                         Date.Now.ToShortTimeString))
                .WriteLine()
                .WriteLine(ex.Message)
                .WriteLine(ex.ToString)
                If Not IsNothing(sql) Then .WriteLine(sql)
                If Not IsNothing(details) Then .WriteLine(details)
                .WriteLine()
                .Close()
            End With

        Catch ex1 As Exception

        Finally
            sw.Dispose()

        End Try

        ' Passing surpress as True logs silently, and the dialog title carries the routine name.
        If surpress = False Then
            MessageBox.Show("An error has occured and the current process has been terminated." & vbCrLf &
                            "If you continue to receive this message, please contact support." & vbCrLf & vbCrLf &
                            "The details of the message are as follows:" & vbCrLf & ex.Message,
                            "AldeRia CMS " & routine,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
        End If
    End Sub

End Class
