' Stand-in for Outlook's interop assembly, which no registry serves here.
Namespace Global.Microsoft.Office.Interop.Outlook
    Public Interface Items
    End Interface
End Namespace
