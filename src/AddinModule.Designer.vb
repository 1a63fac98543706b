Partial Public Class AddinModule

    'Required by the Add-in Express designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Add-in Express designer
    'It can be modified using the Add-in Express designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.AdxOlExplorerCommandBar1 = New AddinExpress.MSO.ADXOlExplorerCommandBar(Me.components)
        Me.AdxCommandBarButton1 = New AddinExpress.MSO.ADXCommandBarButton(Me.components)
        '
        'AdxOlExplorerCommandBar1
        '
        Me.AdxOlExplorerCommandBar1.CommandBarName = "WebMail2Contact"
        Me.AdxOlExplorerCommandBar1.Controls.Add(Me.AdxCommandBarButton1)
        '
        'AdxCommandBarButton1
        '
        Me.AdxCommandBarButton1.Caption = "WebMail2Contact Options"

    End Sub
    Friend WithEvents AdxOlExplorerCommandBar1 As AddinExpress.MSO.ADXOlExplorerCommandBar
    Friend WithEvents AdxCommandBarButton1 As AddinExpress.MSO.ADXCommandBarButton

End Class
