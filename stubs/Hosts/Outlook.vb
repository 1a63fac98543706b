' Stand-in for the Outlook object model (Interop.Outlook). Outlook is a Windows COM program; only
' the members this project calls are here. It keeps a folder tree in memory (each folder's EntryID
' is its path from the store, its StoreID the store's name, so both stay the same from one start to
' the next), and a new contact item lists a plain set of Outlook's contact field names.
Namespace Interop.Outlook

    Public Enum OlItemType
        olContactItem = 2
    End Enum

    ''' <summary>Stands in for Outlook's Application object.</summary>
    Public Class Application
        Private ReadOnly _session As New [NameSpace]()

        Public Function GetNamespace(ByVal type As String) As [NameSpace]
            Return _session
        End Function

        Public Function CreateItem(ByVal itemType As OlItemType) As Object
            Return New ContactItem()
        End Function
    End Class

    ''' <summary>The MAPI session: its Folders are the stores.</summary>
    Public Class [NameSpace]
        Public ReadOnly Property Folders() As New Folders(Nothing)
    End Class

    Public Class Folders
        Implements IEnumerable

        Private ReadOnly _parent As MAPIFolder
        Private ReadOnly _items As New List(Of MAPIFolder)

        Friend Sub New(ByVal parent As MAPIFolder)
            _parent = parent
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return _items.Count
            End Get
        End Property

        ''' <summary>Adds a folder; at the session's top level the new folder is a store.</summary>
        Public Function Add(ByVal name As String) As MAPIFolder
            Dim folder As New MAPIFolder(name, _parent)
            _items.Add(folder)
            Return folder
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

    Public Class MAPIFolder
        Friend Sub New(ByVal name As String, ByVal parent As MAPIFolder)
            Me.Name = name
            Me.EntryID = If(parent Is Nothing, name, parent.EntryID & "\" & name)
            Me.StoreID = If(parent Is Nothing, name, parent.StoreID)
            Me.Folders = New Folders(Me)
        End Sub

        Public ReadOnly Property Name() As String
        Public ReadOnly Property EntryID() As String
        Public ReadOnly Property StoreID() As String
        Public ReadOnly Property Folders() As Folders
    End Class

    Public Class ContactItem
        Public ReadOnly Property ItemProperties() As New List(Of ItemProperty)(
            From name In {"FullName", "FirstName", "MiddleName", "LastName", "CompanyName", "JobTitle", "Email1Address",
                          "BusinessTelephoneNumber", "HomeTelephoneNumber", "MobileTelephoneNumber", "BusinessFaxNumber",
                          "BusinessAddressStreet", "BusinessAddressCity", "BusinessAddressState", "BusinessAddressPostalCode",
                          "BusinessAddressCountry", "HomeAddressStreet", "HomeAddressCity", "HomeAddressState",
                          "HomeAddressPostalCode", "WebPage", "Body", "Categories", "User1", "User2", "User3", "User4"}
            Select New ItemProperty(name))
    End Class

    Public Class ItemProperty
        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name() As String
    End Class

End Namespace
