' Stand-in for Add-in Express (AddinExpress.MSO), the host library that loads Outlook add-ins.
' It is not served by any registry; only the members this project calls are here.
Namespace AddinExpress.MSO

    ''' <summary>Stands in for Add-in Express's add-in form: a plain Form.</summary>
    Public Class ADXAddinForm
        Inherits System.Windows.Forms.Form
    End Class

End Namespace
