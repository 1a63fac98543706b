' Host example: stands in for Outlook and its add-in loader. Like Outlook, it runs the add-in in an
' AppDomain of its own, makes the Outlook application object, creates the add-in module, starts
' it, and shows a small "Outlook" window carrying the add-in's command-bar buttons.
Public Module Program

    <STAThread()>
    Public Sub Main()
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        If Not folder.EndsWith(IO.Path.DirectorySeparatorChar) Then folder &= IO.Path.DirectorySeparatorChar
        Dim domain As AppDomain = AppDomain.CreateDomain("WebMail2Contact", Nothing, New AppDomainSetup() With {.ApplicationBase = folder})
        domain.DoCallBack(AddressOf RunOutlook)
    End Sub

    Public Sub RunOutlook()
        Application.EnableVisualStyles()
        Dim outlook As New Interop.Outlook.Application()
        Dim store As Interop.Outlook.MAPIFolder = outlook.GetNamespace("MAPI").Folders.Add("Personal Folders")
        store.Folders.Add("Inbox").Folders.Add("Web Forms")
        store.Folders.Add("Contacts").Folders.Add("Customers")
        Dim addin As New WebMail2Contact.AddinModule()
        Dim window As New Form() With {.Text = "Outlook", .Width = 480, .Height = 200}
        For Each bar As AddinExpress.MSO.ADXOlExplorerCommandBar In addin.CommandBars()
            Dim strip As New ToolStrip() With {.Text = bar.CommandBarName}
            For Each button As AddinExpress.MSO.ADXCommandBarButton In bar.Controls
                Dim item As New ToolStripButton(button.Caption)
                AddHandler item.Click, Sub(sender As Object, e As EventArgs) button.PerformClick()
                strip.Items.Add(item)
            Next
            window.Controls.Add(strip)
        Next
        window.Show()
        addin.Startup(outlook)
        Application.Run(window)
    End Sub

End Module
