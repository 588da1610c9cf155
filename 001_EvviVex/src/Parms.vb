''' <summary>
''' Holds connection settings for several back-end systems. Instance fields carry the edge service
''' URL, a token and credentials read from appSettings. Shared functions return connection strings
''' that are either built from My.Settings or read by name from the configuration's
''' connectionStrings section.
''' </summary>
Public Class Parms
#Disable Warning IDE1006 ' Naming Styles
    ''' <summary>
    ''' edgeToken has no initial value and stays Nothing until a caller assigns it.
    ''' </summary>
    Public edgeToken As String
#Enable Warning IDE1006 ' Naming Styles
    Public edgeURL As String = "https://edge.example:10090/edgev81/prod/pub"

#Disable Warning IDE1006 ' Naming Styles
    Public edgeuser As String = System.Configuration.ConfigurationManager.AppSettings("edgeuser")
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Public edgePW As String = System.Configuration.ConfigurationManager.AppSettings("edgePW")
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Public beastURL As String = "build.example"
#Enable Warning IDE1006 ' Naming Styles
    ''' <summary>
    ''' These functions declare no return type, so each returns Object and callers receive the
    ''' string boxed as Object.
    ''' </summary>
    Shared Function constr()
        ' Builds an IBMDA400 OLE DB string with the host from othersystem and the collection CO +
        ' datalib + DATA; for example, a datalib of "01" gives CO01DATA.
        constr = String.Format("Provider=IBMDA400;Data Source={0};Default Collection=CO{1}DATA;Block Size=128", My.Settings.othersystem, My.Settings.datalib)
    End Function
    Shared Function constr2()
        ' constr2 and constr3 both read the "ptflib" entry and so return the same string.
        constr2 = System.Configuration.ConfigurationManager.ConnectionStrings("ptflib").ConnectionString
    End Function
    Shared Function constr3()
        constr3 = System.Configuration.ConfigurationManager.ConnectionStrings("ptflib").ConnectionString
    End Function
    Shared Function constr4()
        ' Same provider and host as constr, but without a default collection.
        constr4 = String.Format("Provider=IBMDA400;Data Source={0};Block Size=128", My.Settings.othersystem)
    End Function
    Shared Function constr5()
        constr5 = System.Configuration.ConfigurationManager.ConnectionStrings("legacy").ConnectionString
    End Function
    Shared Function constr6()
        constr6 = System.Configuration.ConfigurationManager.ConnectionStrings("msgboard").ConnectionString
    End Function
    Shared Function constr7()
        constr7 = System.Configuration.ConfigurationManager.ConnectionStrings("build").ConnectionString
    End Function
    Shared Function constr8()
        constr8 = System.Configuration.ConfigurationManager.ConnectionStrings("edge").ConnectionString
    End Function
    Shared Function constr9()
        constr9 = System.Configuration.ConfigurationManager.ConnectionStrings("edgeUEDGEV8R1").ConnectionString
    End Function
    Shared Function constrKeys()
        constrKeys = System.Configuration.ConfigurationManager.ConnectionStrings("edgeKeys").ConnectionString
    End Function
End Class
