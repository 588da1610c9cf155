' The tests share one set of stand-in servers, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Stand
    Private imported As Boolean

    ''' <summary>The settings of settings.xml, imported as MainCMS does at start.</summary>
    Public Sub Ready()
        If imported Then Return
        Dim st As New EvviVex.Settings
        st.ImportMySettings()
        imported = True
    End Sub
End Module
