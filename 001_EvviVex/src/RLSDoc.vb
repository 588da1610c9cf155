''' <summary>
''' A dialog that lets the user pick a severity or a product, then exposes the choice through three
''' read-only properties once it closes. On load it fills the products table, clears both combo
''' selections, and only then sets the loaded flag, so selection events raised during setup are
''' ignored. After that, each selection records in Type which filter the user touched last. OK
''' stores the severity text, or "all" when the checkbox is ticked, and closes with an OK result.
''' </summary>
Public Class RLSDoc
    Dim sev As String = Nothing
    Dim action As String = Nothing
    Dim prod As String = Nothing
    Dim bIsLoaded As Boolean = False

    Public ReadOnly Property Severity() As Object
        Get
            Return sev
        End Get
    End Property
    Public ReadOnly Property Product() As Object
        Get
            Return prod
        End Get
    End Property
    Public ReadOnly Property [Type]() As Object
        Get
            Return action
        End Get
    End Property

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        If CheckAll.Checked = False Then
            ' Severity is set only here, so it stays Nothing if the dialog closes without OK.
            sev = ComboSev.Text
        Else
            sev = "all"
        End If
        Me.Close()

    End Sub

    Private Sub RLSDoc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ProductsTableAdapter.Fill(Me.Data1.products)
        ' These resets run before bIsLoaded is set, so action and prod stay Nothing until the user
        ' acts.
        ComboSev.SelectedIndex = -1
        ComboProds.SelectedIndex = -1
        bIsLoaded = True
        If My.Settings.theme = "dark" Then
            setTheme()
        End If

    End Sub

    Private Sub CheckAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckAll.CheckedChanged
        If bIsLoaded Then
            ComboSev.Enabled = Not CheckAll.Checked
            ' Toggling the all-severities box counts as a severity choice, so Type becomes "Sev"
            ' even after a product pick.
            action = "Sev"
        End If

    End Sub

    Private Sub ComboSev_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboSev.SelectedIndexChanged
        If bIsLoaded Then
            action = "Sev"
        End If
    End Sub

    Private Sub ComboProds_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboProds.SelectedIndexChanged
        If bIsLoaded Then
            action = "Prod"
            prod = CStr(ComboProds.SelectedValue)
        End If
    End Sub

    Private Sub setTheme()
        Dim helper As New helper
        Dim theme() As String = helper.getThemeColors("dark")
        Me.BackColor = Color.FromArgb(37, 37, 38)
        For Each ChildControl As Control In Me.Controls
            ChildControl.BackColor = Color.FromArgb(37, 37, 38)
            ChildControl.ForeColor = Color.FromName(theme(3))
            For Each c As Control In ChildControl.Controls
                ' Only controls directly inside a GroupBox get recolored; deeper nesting keeps its
                ' colors.
                If ChildControl.GetType Is GetType(GroupBox) Then
                    For Each innerControl As Control In ChildControl.Controls
                        innerControl.BackColor = Color.FromArgb(37, 37, 38)
                        innerControl.ForeColor = Color.FromName(theme(3))
                    Next
                End If
            Next
        Next

    End Sub
End Class
