' Stands in for the Outlook interop assembly (Outlook is a host program): only the members AttachedFiles calls.
Namespace Global.Microsoft.Office.Interop.Outlook

    Public Interface Application
        Function ActiveExplorer() As Explorer
    End Interface

    Public Interface Explorer
        ReadOnly Property Selection As Selection
    End Interface

    Public Interface Selection
        Inherits System.Collections.IEnumerable
    End Interface

    Public Interface MailItem
        ReadOnly Property Attachments As Attachments
    End Interface

    Public Interface Attachments
        ReadOnly Property Count As Integer
        Default ReadOnly Property Item(index As Object) As Attachment
    End Interface

    Public Interface Attachment
        ReadOnly Property FileName As String
        ReadOnly Property Size As Integer
        Sub SaveAsFile(path As String)
    End Interface

End Namespace
