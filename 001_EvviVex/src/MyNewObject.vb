''' <summary>
''' Wraps one string in a read/write property that returns a fixed default text until a caller
''' assigns a new value.
''' </summary>
Public Class MyNewObject

#Disable Warning IDE1006 ' Naming Styles
    Private myValue As String = "This is the value of the class"
#Enable Warning IDE1006 ' Naming Styles
    Public Property MyObjectValue() As String
        Get
            Return myValue
        End Get
        Set(ByVal value As String)
            myValue = value
        End Set
    End Property

End Class
