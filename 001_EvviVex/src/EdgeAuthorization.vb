''' <summary>
''' The Edge login reply, read by JavaScriptSerializer: {"token": "..."}.
''' </summary>
Public Class EdgeAuthorization
    Public Property token As String
End Class

''' <summary>
''' The Edge error reply: {"AGV_Errors": [{"message": "..."}]}.
''' </summary>
Public Class AGVError
    Public Property AGV_Errors As AGVErrorMessage()
End Class

Public Class AGVErrorMessage
    Public Property message As String
End Class
