Public Class DateConversion

    ''' <summary>
    ''' Unix time: seconds since 1 January 1970 UTC. A local or unspecified Date is taken as local time.
    ''' </summary>
    Public Shared Function ToUnix(value As Date) As Long
        Return New DateTimeOffset(value).ToUnixTimeSeconds()
    End Function

End Class
