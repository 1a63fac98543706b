' Stand-in for Add-in Express (AddinExpress.MSO), the library through which Outlook loads this
' add-in. It is not served by any package registry; only the members this project calls are here,
' plus what the host example (stubs/OutlookHost) needs to play Outlook's part.

Namespace AddinExpress.MSO

    ''' <summary>The add-in module: Outlook's loader creates it, gives it the host application and
    ''' raises AddinStartupComplete.</summary>
    Public Class ADXAddinModule
        Inherits Component

        Private _hostApplication As Object

        Public Event AddinStartupComplete As EventHandler

        Public ReadOnly Property HostApplication() As Object
            Get
                Return _hostApplication
            End Get
        End Property

        ''' <summary>What the host does when it has loaded the add-in.</summary>
        Public Sub Startup(ByVal hostApplication As Object)
            _hostApplication = hostApplication
            RaiseEvent AddinStartupComplete(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The Outlook explorer command bars the module's designer created, for the host to show.</summary>
        Public Function CommandBars() As List(Of ADXOlExplorerCommandBar)
            Dim bars As New List(Of ADXOlExplorerCommandBar)
            Dim type As Type = Me.GetType()
            Do While type IsNot Nothing
                For Each field As Reflection.FieldInfo In type.GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.DeclaredOnly)
                    Dim bar As ADXOlExplorerCommandBar = TryCast(field.GetValue(Me), ADXOlExplorerCommandBar)
                    If bar IsNot Nothing AndAlso Not bars.Contains(bar) Then bars.Add(bar)
                Next
                type = type.BaseType
            Loop
            Return bars
        End Function
    End Class

    ''' <summary>A command bar in Outlook's explorer window.</summary>
    Public Class ADXOlExplorerCommandBar
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property CommandBarName() As String = ""
        Public ReadOnly Property Controls() As New List(Of ADXCommandBarButton)
    End Class

    Public Delegate Sub ADXClick_EventHandler(ByVal sender As Object)

    ''' <summary>A button on a command bar.</summary>
    Public Class ADXCommandBarButton
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Caption() As String = ""

        Public Event Click As ADXClick_EventHandler

        ''' <summary>What the host does when the user clicks the button.</summary>
        Public Sub PerformClick()
            RaiseEvent Click(Me)
        End Sub
    End Class

    ''' <summary>Stands in for Add-in Express's add-in form: a plain Form.</summary>
    Public Class ADXAddinForm
        Inherits System.Windows.Forms.Form
    End Class

End Namespace
