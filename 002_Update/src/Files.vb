''' <summary>
''' One file of an update package (an item of GetFileList.files).
''' </summary>
Public Class Files
End Class
