' Runs the call download on a background worker while a form shows progress, then closes itself
' with an OK result. Load applies the dark theme if set and starts the worker. DoWork passes the
' worker to gd, fills data1's tables and fetches call data. ProgressChanged copies the percentage
' and optional status text to the controls. RunWorkerCompleted saves timestamps and sets done,
' which the timer picks up to stop and dispose the form.
Imports System.ComponentModel

Public Class DownloadCalls
    Dim gd As New GetData
    Dim done As Boolean
    Dim err As New ErrorWriter
    Public reload As Boolean = False
    Dim i As Integer = 1
    Dim callParms As Parms
    ''' <summary>
    ''' Read once when the form is created, so a later change to the setting does not affect this
    ''' run.
    ''' </summary>
    Dim initLoad As Boolean = My.Settings.InitialLoad
    Dim data1 As New Data

    Private Sub DownloadCalls_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If My.Settings.theme = "dark" Then
                Call setTheme()
            End If
            BackgroundWorker.RunWorkerAsync()

        Catch ex As Exception

        End Try
    End Sub
    Private Sub Tm1_Tick(sender As Object, e As EventArgs) Handles Tm1.Tick
        Try
            ' The bar counts up to 100 and wraps to 1, starting from whatever value
            ' ProgressChanged last set.
            If DownloadStatus.Value <> 100 Then
                DownloadStatus.Value += 1
            Else
                DownloadStatus.Value = 1
            End If

            If done Then
                Tm1.Stop()
                Dispose()
            End If
        Catch ex As Exception

        End Try

    End Sub
    Private Sub BackgroundWorker_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker.DoWork
        ' Only on a reload or initial load can InitSynch make filltables get True; the flag is
        ' then cleared, and that change is saved only by RunWorkerCompleted on success.
        If reload Or initLoad Then
            gd.BackgroundWorkerEnabled = True
            gd.BackgroundThread = BackgroundWorker

            If My.Settings.InitSynch Then
                gd.filltables(data1, True)
                My.Settings.InitSynch = False
            Else
                gd.filltables(data1, False)

            End If
            gd.GetCallData()
        Else
            gd.BackgroundWorkerEnabled = True
            gd.BackgroundThread = BackgroundWorker
            gd.filltables(data1, False)
            gd.GetCallData()
        End If

    End Sub
    Private Sub BackgroundWorker_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles BackgroundWorker.ProgressChanged
        DownloadStatus.Value = e.ProgressPercentage

        If e.UserState <> Nothing Then
            LabelStatus.Text = e.UserState
        End If
    End Sub

    Private Sub BackgroundWorker_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker.RunWorkerCompleted
        Try
            If e.Error Is Nothing Then
                ' The old update timestamp moves to prevts before being replaced, and a failed run
                ' leaves both unchanged.
                If My.Settings.updatets <> Nothing Then
                    My.Settings.prevts = My.Settings.updatets
                End If
                My.Settings.updatets = gd.MaxTimeStamp()
                My.Settings.Save()
            End If
            ' Set even when the worker failed, so the form still closes with OK.
            done = True
            DialogResult = DialogResult.OK
        Catch ex As Exception
            err.Trap(ex, "Download Calls", False, Nothing, Nothing)
        End Try
    End Sub
    Private Sub setTheme()
        Dim h As New helper
        Dim clr() As String = h.getThemeColors("dark")

        Me.BackColor = Color.FromArgb(37, 37, 38)
        For Each ctrl As Control In Me.Controls
            ctrl.BackColor = Color.FromArgb(37, 37, 38)
            ' clr needs at least four entries, and its fourth must be a colour name.
            ctrl.ForeColor = Color.FromName(clr(3))

            ' Controls inside a GroupBox get recoloured too, one level deep only.
            For Each childCtrl As Control In ctrl.Controls
                If ctrl.GetType Is GetType(GroupBox) Then
                    For Each c As Control In ctrl.Controls

                        c.BackColor = Color.FromArgb(37, 37, 38)
                        c.ForeColor = Color.FromName(clr(3))
                    Next
                End If
            Next
        Next
    End Sub

End Class
