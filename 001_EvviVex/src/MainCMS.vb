''' <summary>
''' Acts as the MDI parent window. On load it may import settings and run the download dialog before
''' opening a call-system child on the default queue, and its menu items open further dialogs or
''' child windows. The single ErrorWriter field records load errors and is passed to the
''' registration dialog. Closing can be vetoed through a confirmation dialog when the setting asks
''' for it.
''' </summary>
Public Class MainCMS
    Dim err As New ErrorWriter

    Private Sub MainCMS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' settings.xml beside the program gives the settings on the first start only: once the program
            ' has saved its own, they stand.
            If My.Settings.othersystem = "" Then
                Dim st As New Settings
                st.ImportMySettings()
            End If

            ' The download dialog is modal, so it finishes before the call window below is
            ' created.
            If My.Settings.InitialLoad Or My.Settings.InitSynch Then
                Dim dc As New DownloadCalls
                dc.ShowDialog()
            End If

            ' If the settings import or the download throws, the handler jumps to the error trap
            ' and this child window is never created.
            Dim cs As New CallSystem
            With cs
                .QueueName = My.Settings.dftqueue
                .MdiParent = Me
                .Show()
            End With
        Catch ex As Exception
            err.Trap(ex, "MainCMS_Load", False, Nothing, Nothing)
        End Try
    End Sub

    Private Sub MainCMS_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If My.Settings.ClosePrompt Then
            Dim ca As New CloseApp
            ' Any result other than OK cancels the close, including dismissing the dialog.
            If ca.ShowDialog() <> DialogResult.OK Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub DownloadCallsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DownloadCallsToolStripMenuItem.Click
        Dim dc As New DownloadCalls
        dc.reload = True
        dc.ShowDialog()
        ' Each open call window is refreshed by simulating its refresh button after the modal
        ' reload finishes.
        For Each f As Form In MdiChildren
            If TypeOf f Is CallSystem Then CType(f, CallSystem).ButtonRefresh.PerformClick()
        Next
    End Sub

    Private Sub ArchiveCallsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ArchiveCallsToolStripMenuItem.Click
        Dim ac As New ArchiveCalls
        ac.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub PULSEValidationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PULSEValidationToolStripMenuItem.Click
        Dim pv As New PULSEvalidation
        pv.MdiParent = Me
        pv.Show()
    End Sub

    Private Sub RegisterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RegisterToolStripMenuItem.Click
        Dim kc As New KeyCreator
        kc.ErrorWriter = err
        kc.ShowDialog()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        Dim ab As New AboutBox
        ab.ShowDialog()
    End Sub
End Class
