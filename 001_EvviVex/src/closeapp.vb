''' <summary>
''' Asks the user to confirm closing the application and reports OK or Cancel to the caller through
''' DialogResult; ticking the checkbox before OK turns off the close prompt setting.
''' </summary>
Public Class CloseApp

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        If CheckPrompt.Checked Then
            My.Settings.ClosePrompt = False
            ' Save writes the setting right away; if the box is unticked, the stored value is left
            ' unchanged.
            My.Settings.Save()
        End If
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub CloseApp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Close Application"
    End Sub

End Class
