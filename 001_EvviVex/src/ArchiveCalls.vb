''' <summary>
''' Form that shows call history and call tracking counts for the date in TextArchDate and archives
''' calls for that date through shared helper methods; loading clears the counts and applies dark
''' colors when that theme is saved.
''' </summary>
Public Class ArchiveCalls

    Private Sub ArchiveCalls_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        LabelCallHistcnt.Text = ""
        LabelcalltrackCnt.Text = ""
        If My.Settings.theme = "dark" Then
            setTheme()
        End If
    End Sub

    Private Sub ButtonCallCounts_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCallCounts.Click
        Dim x As String = helper.ArchCallCount(TextArchDate.Text)
        ' The result holds two hyphen-joined counts, e.g. "1200-35" shows 1,200 history and 35
        ' tracking calls.
        Dim words As String() = x.Split(New Char() {"-"c})
        LabelCallHistcnt.Text = FormatNumber(words(0), 0, , , True)
        LabelcalltrackCnt.Text = FormatNumber(words(1), 0, , , True)
    End Sub

    Private Sub ButtonArchive_Click(sender As Object, e As System.EventArgs) Handles ButtonArchive.Click
        helper.ArchCalls(TextArchDate.Text)
    End Sub
    Private Sub setTheme()
        Dim h As New helper
        Dim themeColors As String() = h.getThemeColors("dark")
        Me.BackColor = Color.FromArgb(37, 37, 38)
        ' apply appropriate controls
        For Each ctl As Control In Me.Controls
            ctl.BackColor = Color.FromArgb(37, 37, 38)
            ' Only the fourth theme color is used, and only top-level controls are recolored, not
            ' nested ones.
            ctl.ForeColor = Color.FromName(themeColors(3))

        Next
    End Sub


End Class
