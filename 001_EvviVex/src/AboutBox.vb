Imports System.IO

Public NotInheritable Class AboutBox

    Private Sub AboutBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any exception here, such as a missing EvviVex.exe, is swallowed, and labels keep
        ' whatever was already set.
        Try
            Dim version As System.Diagnostics.FileVersionInfo =
            System.Diagnostics.FileVersionInfo.GetVersionInfo(Path.Combine(My.Application.Info.DirectoryPath, "EvviVex.exe"))

            ' Initialize all of the text displayed on the About Box.
            Me.LabelProductName.Text = My.Application.Info.ProductName
            Me.LabelVersion.Text = String.Format("Version {0}", version.ProductVersion)
            Me.LabelCopyright.Text = My.Application.Info.Copyright
            Me.LabelCompanyName.Text = "Release Build"
            Me.LabelCompanyName.ForeColor = Color.Green

            ' These relative paths resolve against the current working directory, not the
            ' application folder. Beta is checked last, so if both files exist the label reads
            ' Beta Build.
            If File.Exists("test.txt") Then
                Me.LabelCompanyName.Text = "Test Build"
                Me.LabelCompanyName.ForeColor = Color.Red
            End If

            If File.Exists("beta.txt") Then
                Me.LabelCompanyName.Text = "Beta Build"
                Me.LabelCompanyName.ForeColor = Color.Blue
            End If

            If My.Settings.theme = "dark" Then setTheme()
        Catch ex As Exception
        End Try

    End Sub
    Private Sub LinkLabelURL_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelURL.LinkClicked
        Try
            System.Diagnostics.Process.Start("www.alderia.com")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ButtonOK_Click(sender As System.Object, e As System.EventArgs) Handles ButtonOK.Click
        Me.Close()
    End Sub

    Private Sub AboutBox_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Dim buildType As String = Nothing

        If e.Control And e.KeyCode = Keys.T Then
            ' Deleting the other marker first leaves only test.txt, which creates or overwrites an
            ' effectively empty file whose existence alone matters.
            If File.Exists("beta.txt") Then File.Delete("beta.txt")
            Dim write As StreamWriter
            write = New StreamWriter("test.txt")
            write.WriteLine("")
            write.Close()
            buildType = "Test"
        End If

        If e.Control And e.KeyCode = Keys.B Then
            If File.Exists("test.txt") Then File.Delete("test.txt")
            Dim write As StreamWriter
            write = New StreamWriter("beta.txt")
            write.WriteLine("")
            write.Close()
            buildType = "Beta"
        End If

        If e.Control And e.KeyCode = Keys.R Then
            If File.Exists("beta.txt") Then File.Delete("beta.txt")
            If File.Exists("test.txt") Then File.Delete("test.txt")
            buildType = "Release"
        End If

        ' buildType stays Nothing unless one of the three shortcuts matched, so other keys show no
        ' message.
        If Not IsNothing(buildType) Then
            MsgBox(("You have chnaged your install to the " & buildType & " Build. Please restart CMS to get the appropriate version."))
        End If

    End Sub
    Private Sub setTheme()
        Dim help As New helper
        Dim colors() As String = help.getThemeColors("dark")

        Me.BackColor = Color.FromArgb(37, 37, 38)
        ' Only direct child controls are recoloured; the foreground uses the fourth theme entry as
        ' a colour name.
        For Each ctl As Control In Me.Controls
            ctl.BackColor = Color.FromArgb(37, 37, 38)
            ctl.ForeColor = Color.FromName(colors(3))
        Next
    End Sub
End Class
