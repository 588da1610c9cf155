''' <summary>
''' This PC's registration for CMS, kept in the settings: breg and the company that the licensing
''' server granted (KeyCreator.RegisterPC). Nothing here grants a registration.
''' </summary>
Public Class Authorization

    Public Function IsRegistered() As Boolean
        Return My.Settings.breg And My.Settings.company <> ""
    End Function

    ''' <summary>
    ''' Writes the CMS registration entry as it stands; without a granted company breg stays False.
    ''' </summary>
    Public Sub CreateCMS()
        My.Settings.breg = IsRegistered()
        My.Settings.Save()
    End Sub

End Class
