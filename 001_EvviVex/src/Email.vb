''' <summary>
''' Windows form that sends one plain email over SMTP, with the sender address, server, port and
''' credentials taken from My.Settings and the recipient, BCC, subject and body taken from its text
''' boxes. On load it applies the dark palette when the saved theme is "dark". The Send button runs
''' SendEmail, which routes any failure to err.Trap instead of raising it, and the form stays open
''' after sending.
''' </summary>
Public Class Email
    Private err As New ErrorWriter

    Private Sub Email_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.theme = "dark" Then
            setTheme()
        End If
    End Sub

    ''' <summary>
    ''' TextTo must hold one valid address and smtpport must be numeric; both are parsed inside the
    ''' Try, so a failure there is passed to err.Trap.
    ''' </summary>
    Private Sub SendEmail()
        Try
            ' The sender address comes from My.Settings.email, so a malformed setting also throws
            ' here and reaches err.Trap.
            Dim mFrom As New Net.Mail.MailAddress(My.Settings.email)
            Dim mTo As New Net.Mail.MailAddress(TextTo.Text)
            ' The Using block disposes both the message and the SMTP client once Send returns or
            ' throws.
            Using mail As New System.Net.Mail.MailMessage(mFrom, mTo), SmtpClient As New System.Net.Mail.SmtpClient(My.Settings.smtpserver, CInt(My.Settings.smtpport))
            Dim NetCred As New System.Net.NetworkCredential(My.Settings.smtpuser, My.Settings.smtppw)
            mail.Subject = TextSubject.Text
            mail.Body = TextBody.Text
            ' An empty BCC adds no recipient; Add also accepts a comma-separated list.
            If TextBcc.Text <> "" Then
                mail.Bcc.Add(TextBcc.Text)
            End If
            SmtpClient.Credentials = NetCred
            ' Send is synchronous, so the form does not respond until the server answers or the
            ' call fails.
            SmtpClient.Send(mail)
            End Using
        Catch ex As Exception
            err.Trap(ex, "Email", False, Nothing, Nothing)
        End Try
    End Sub
    Private Sub ButtonSend_Click(sender As Object, e As EventArgs) Handles ButtonSend.Click
        SendEmail()
    End Sub
    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub setTheme()
        Dim h As New helper
        Dim co() As String = h.getThemeColors("dark")
        MyBase.BackColor = Color.FromArgb(37, 37, 38)

        ' Only top-level controls and the children of GroupBoxes are recoloured, and children of
        ' any other container keep their colours.
        For Each thing As Control In Me.Controls
            thing.BackColor = Color.FromArgb(37, 37, 38)
            ' Index 3 of the dark palette is used as a colour name for every foreground.
            thing.ForeColor = Color.FromName(co(3))
            For Each c As Control In thing.Controls
                If thing.GetType Is GetType(GroupBox) Then
                    For Each c2 As Control In thing.Controls
                        c2.BackColor = Color.FromArgb(37, 37, 38)
                        c2.ForeColor = Color.FromName(co(3))
                    Next
                End If
            Next
        Next
    End Sub
End Class
