' Stand-in for the Outlook object model (Interop.Outlook). Outlook is a Windows COM program;
' only the members this project calls are here.
Namespace Interop.Outlook

    ''' <summary>Stands in for Outlook's Application object.</summary>
    Public Class Application
    End Class

End Namespace
