''' <summary>
''' Holds a package name together with its list of Files entries.
''' </summary>
Public Class GetFileList
    Public Property package As String
    Public Property files As List(Of Files)
End Class
