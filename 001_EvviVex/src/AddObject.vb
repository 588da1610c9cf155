''' <summary>
''' Dialog that gathers an object's library, name, type, version, exit type, run option and user
''' data, and exposes them as properties. Values are copied from the controls into backing fields
''' only when OK is clicked; then the form sets its DialogResult and disposes itself. Cancel leaves
''' the fields unchanged. The write-only ExitPGM flag, read in the Load handler, shows the exit
''' panel and locks the object type to *PGM.
''' </summary>
Public Class AddObject
    Dim library As String
    Dim Obj As String
    Dim type As String
    Dim VRM As String
    Dim usrData As String
    Dim _exitPGM As Boolean
    Dim runopt As String
    Dim xittype As String
    Public Property ObjLib() As String
        Get
            Return library
        End Get
        Set(ByVal value As String)
            library = value
        End Set
    End Property

    Public Property ObjName() As String
        Get
            Return Obj
        End Get
        Set(ByVal Value As String)
            Obj = Value
        End Set
    End Property

    Public Property ObjType() As String
        Get
            Return type
        End Get
        Set(ByVal value As String)
            type = value
        End Set
    End Property

    Public Property Version() As String
        Get
            Return VRM
        End Get
        Set(ByVal Value As String)
            VRM = Value
        End Set
    End Property

    Public Property ExitType() As String
        Get
            Return xittype
        End Get


        Set(ByVal Value As String)
            xittype = Value
        End Set
    End Property

    Public Property RunOption() As String
        Get
            Return runopt
        End Get
        Set(ByVal value As String)
            runopt = value
        End Set
    End Property


    Public Property UserData() As String
        Get
            Return usrData
        End Get
        Set(ByVal Value As String)
            usrData = Value
        End Set
    End Property


    ''' <summary>
    ''' Set this before the form loads, because Load reads it only once.
    ''' </summary>
    Public WriteOnly Property ExitPGM As Boolean
        Set(value As Boolean)
            _exitPGM = value
        End Set
    End Property
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' Library, name and type are uppercased but not trimmed; version, exit type and run option
        ' are trimmed but keep their case; user data is stored exactly as typed.
        library = TextLibrary.Text.ToUpper
        Obj = TextObjName.Text.ToUpper
        type = TextObjType.Text.ToUpper
        VRM = Combovrm.Text.Trim
        usrData = TextUserData.Text
        xittype = ComboExitType.Text.Trim
        runopt = ComboRunOpt.Text.Trim

        ' The fields stay readable after Dispose because they hold copied strings rather than
        ' references to controls.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Dispose()

    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Dispose()
    End Sub

    Private Sub AddObject_Load(sender As Object, e As EventArgs) Handles Me.Load
        PanelExit.Visible = _exitPGM
        If _exitPGM Then
            TextObjType.Text = "*PGM"
            TextObjType.ReadOnly = True
            ' Both combos must hold at least two items, or setting index 1 throws.
            ComboExitType.SelectedIndex = 1
            ComboRunOpt.SelectedIndex = 1
        End If

    End Sub
End Class
