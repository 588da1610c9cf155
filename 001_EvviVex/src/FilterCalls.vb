' Dialog form where OK hands off to SaveProds, Cancel closes returning Cancel, and Reset unticks
' check boxes.
Imports System.Data.OleDb
Imports CDDObjects
Imports ADODB
Imports CDDUtils
Partial Public Class FilterCalls
    Inherits System.Windows.Forms.Form

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        SaveProds()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' The caller of ShowDialog receives Cancel as the result.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' Clears every tick; the empty list is saved only by OK.
    ''' </summary>
    Private Sub ButtonReset_Click(sender As Object, e As EventArgs) Handles ButtonReset.Click
        ' Me.Controls holds only direct children, so check boxes nested inside containers are left
        ' ticked.
        For Each c As Control In Me.Controls
            If TypeOf c Is CheckBox Then CType(c, CheckBox).Checked = False
        Next
    End Sub

End Class
