''' <summary>
''' Dialog that lists message board categories, lets the user pick one for the product given in
''' CMSProduct, and saves that choice through helper.updateMessageBoardCat when OK is pressed. On
''' load it fills the msgBoard table from a text list and clears the selection.
''' </summary>
Public Class msgBoardCats

    Private cmsProd As String

    Private msgBoardCatID As Long

    Public WriteOnly Property CMSProduct() As String
        Set(ByVal value As String)
            cmsProd = value.Trim
        End Set
    End Property

    Public ReadOnly Property MessageBoardCatID() As Long
        Get
            Return msgBoardCatID
        End Get
    End Property

    Private Sub msgBoardCats_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Call getCats()

        ' CMSProduct has to be set before the form loads, because its upper-cased value is
        ' appended to the label here.
        Label1.Text += " " & cmsProd.ToUpper.Trim

    End Sub

    Private Sub getCats()

        Dim gd As New GetData
        Dim cats As String = gd.getMsgBoardCats()

        If Not IsNothing(cats) Then

            ' Entries are colon-separated "value;text" pairs, so "5;General:7;Sales" adds the rows
            ' (5, General) and (7, Sales).
            Dim oneCat() As String = cats.Split(":")

            For Each c As String In oneCat
                Dim row As DataRow = msgBoard.NewRow
                row("msgBoardText") = c.Split(";")(1)
                row("msgBoardValue") = c.Split(";")(0)
                msgBoard.Rows.Add(row)
            Next

        End If

        ' Starting with no selection means OK without a choice cancels instead of saving.
        ComboCat.SelectedIndex = -1

    End Sub

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click

        If Not ComboCat.SelectedIndex = -1 Then
            Call helper.updateMessageBoardCat(cmsProd, ComboCat.SelectedValue)
            ' Setting DialogResult closes a form shown with ShowDialog.
            Me.DialogResult = DialogResult.OK
        Else
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        End If

    End Sub

End Class
