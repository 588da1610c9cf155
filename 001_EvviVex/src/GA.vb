''' <summary>
''' The GA announcements on the Edge (EDGEGA): list, add, change, delete, and switch on or off.
''' </summary>
Public Class GA
    Private h As New helper
    Private dtGA As New DataTable
    ''' <summary>
    ''' gaID holds the announcement on screen, and a new one reserves its id from getNextGAID. While
    ''' isNew is set, Delete and Status do nothing, and saveGA receives isNew.
    ''' </summary>
    Private gaID As Long
    Private isNew As Boolean

    Private Sub GA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The columns are added without a type, so they hold strings. That is why ListGA quotes
        ' the id in its filter and ShowGA compares active with "1".
        For Each c As String In {"id", "sev", "sub", "body", "system", "timestamp", "user", "expire", "active", "start", "end", "url", "urltext", "prod"}
            dtGA.Columns.Add(c)
        Next
        GridGA.DataSource = dtGA
        ' With 0 as lastID, the Select in ListGA normally finds nothing, so the first row is
        ' shown.
        ListGA(0)
    End Sub

    Private Sub ListGA(lastID As Long)
        ' getGAListing first switches off the expired announcements, all but lastID.
        dtGA.Rows.Clear()
        h.getGAListing(dtGA, lastID)
        If dtGA.Rows.Count = 0 Then
            ' An empty listing puts the form in new-announcement mode. The Exit Sub is needed
            ' because Rows(0) below would fail on an empty table.
            ButtonNew.PerformClick()
            Exit Sub
        End If
        ' The announcement just saved stays selected.
        Dim found() As DataRow = dtGA.Select("id = '" & lastID & "'")
        ' If the saved id is not in the listing, the first row is shown instead.
        Dim i As Integer = If(found.Length > 0, dtGA.Rows.IndexOf(found(0)), 0)
        GridGA.CurrentCell = GridGA.Rows(i).Cells(0)
        ' ShowGA is also called directly, so the fields are filled even if setting CurrentCell
        ' raised no SelectionChanged.
        ShowGA(dtGA.Rows(i))
    End Sub

    Private Sub GridGA_SelectionChanged(sender As Object, e As EventArgs) Handles GridGA.SelectionChanged
        If GridGA.CurrentRow IsNot Nothing Then ShowGA(CType(GridGA.CurrentRow.DataBoundItem, DataRowView).Row)
    End Sub

    Private Sub ShowGA(r As DataRow)
        gaID = r("id")
        isNew = False
        NumericSev.Value = r("sev")
        NumericExpire.Value = r("expire")
        CheckActive.Checked = r("active") = "1"
        ComboProd.Text = Trim(r("prod").ToString)
        TextSystem.Text = r("system").ToString
        TextBody.Text = r("body").ToString
        TextUrl.Text = r("url").ToString
        TextUrlText.Text = r("urltext").ToString
        ' The listing gives start and end as MM/dd/yyyy, or nothing for 0.
        DateStart.Checked = Not IsDBNull(r("start"))
        ' ParseExact throws if the text is not exactly two-digit month, day and four-digit year.
        If DateStart.Checked Then DateStart.Value = Date.ParseExact(r("start"), "MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        DateEnd.Checked = Not IsDBNull(r("end"))
        If DateEnd.Checked Then DateEnd.Value = Date.ParseExact(r("end"), "MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
    End Sub

    Private Sub ButtonNew_Click(sender As Object, e As EventArgs) Handles ButtonNew.Click
        gaID = h.getNextGAID()
        isNew = True
        NumericSev.Value = 1
        NumericExpire.Value = 0
        CheckActive.Checked = True
        ComboProd.Text = ""
        TextSystem.Text = ""
        TextBody.Text = ""
        TextUrl.Text = ""
        TextUrlText.Text = ""
        DateStart.Value = Today
        DateStart.Checked = True
        ' setInactives switches off an announcement whose end (0 included) is past.
        DateEnd.Value = Today.AddDays(7)
        DateEnd.Checked = True
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        h.saveGA(gaID, NumericSev.Value, TextBody.Text, TextSystem.Text, My.Settings.user, NumericExpire.Value, GADate(DateStart), GADate(DateEnd), TextUrl.Text, TextUrlText.Text, isNew, If(CheckActive.Checked, 1, 0), ComboProd.Text)
        ListGA(gaID)
    End Sub

    ''' <summary>
    ''' EGSTART and EGEND are yyyyMMdd numbers; 0 when the box is not ticked.
    ''' </summary>
    Private Function GADate(p As DateTimePicker) As Long
        ' The yyyyMMdd digits are read as one number, so later days give larger values and an
        ' unticked box gives 0.
        Return If(p.Checked, CLng(p.Value.ToString("yyyyMMdd")), 0)
    End Function

    Private Sub ButtonDelete_Click(sender As Object, e As EventArgs) Handles ButtonDelete.Click
        If isNew Then Exit Sub
        If MessageBox.Show(String.Format("Delete GA {0}?", gaID), "GA Announcements", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            h.deleteGA(gaID)
            ' Relisting with 0 moves the selection to the first remaining row.
            ListGA(0)
        End If
    End Sub

    Private Sub ButtonStatus_Click(sender As Object, e As EventArgs) Handles ButtonStatus.Click
        If isNew Then Exit Sub
        ' Sends the opposite of the box's current tick, so a ticked box sends 0 and an unticked
        ' box sends 1. The same row then stays selected after relisting.
        h.updateGAStatus(gaID, If(CheckActive.Checked, 0, 1))
        ListGA(gaID)
    End Sub

    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click
        Close()
    End Sub
End Class
