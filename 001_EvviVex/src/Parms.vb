Public Class Parms
#Disable Warning IDE1006 ' Naming Styles
    Public edgeToken As String
#Enable Warning IDE1006 ' Naming Styles
    Public edgeURL As String = "https://edge.example:10090/edgev81/prod/pub"

#Disable Warning IDE1006 ' Naming Styles
    Public edgeuser As String = "YOUR_USER_ID"
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Public edgePW As String = "YOUR_PASSWORD"
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Public beastURL As String = "build.example"
#Enable Warning IDE1006 ' Naming Styles
    Shared Function constr()
        constr = String.Format("Provider=IBMDA400;Data Source={0};Default Collection=CO{1}DATA;Block Size=128", My.Settings.othersystem, My.Settings.datalib)
    End Function
    Shared Function constr2()
        constr2 = "Provider=IBMDA400;Data Source=www.vendor.example;Default Collection=PTFLIB;User ID=YOUR_USER_ID;Password=YOUR_PASSWORD;Block Size=128"
    End Function
    Shared Function constr3()
        constr3 = "Provider=IBMDA400;Data Source=www.vendor.example;Default Collection=PTFLIB;User ID=YOUR_USER_ID;Password=YOUR_PASSWORD;Block Size=128"
    End Function
    Shared Function constr4()
        constr4 = String.Format("Provider=IBMDA400;Data Source={0};Block Size=128", My.Settings.othersystem)
    End Function
    Shared Function constr5()
        constr5 = String.Format("Provider=IBMDA400;Data Source=legacy.example;User ID=YOUR_USER_ID;Password=YOUR_PASSWORD;Block Size=128")
    End Function
    Shared Function constr6()
        constr6 = String.Format("Server=msgboard.example;Uid=YOUR_USER_ID;Pwd=YOUR_PASSWORD;Database=smf2;")
    End Function
    Shared Function constr7()
        constr7 = String.Format("Provider=IBMDA400;Data Source=build.example;Default Collection=UEDGEV8R1;User ID =YOUR_USER_ID;Password=YOUR_PASSWORD;Block Size=128")
    End Function
    Shared Function constr8()
        constr8 = String.Format("Provider=IBMDA400;Data Source=edge.example;Default Collection=COADATA;User ID =YOUR_USER_ID;Password=YOUR_PASSWORD;Block Size=128")
    End Function
    Shared Function constr9()
        constr9 = String.Format("Provider=IBMDA400;Data Source=edge.example;Default Collection=UEDGEV8R1;User ID =YOUR_USER_ID;Password=YOUR_PASSWORD;Block Size=128")
    End Function
    Shared Function constrKeys()
        constrKeys = String.Format("Provider=IBMDA400;Data Source=edge.example;Default Collection=coadata;User ID =YOUR_USER_ID;Password=YOUR_PASSWORD;Block Size=128")
    End Function
End Class
