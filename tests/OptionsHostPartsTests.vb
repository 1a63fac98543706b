''' <summary>
''' Tests that the options window fills its two folder trees and its contact-field lists from the
''' host example's sample Outlook store, and that a choice is written to the current profile and
''' shown again when that profile is reached once more. The FormsTest base empties the database
''' before each test and closes every window after it.
''' </summary>
Public Class OptionsHostPartsTests
    Inherits FormsTest

    ''' <summary>
    ''' Flattens a tree depth-first: each node's FullPath, then its children's, so parents come
    ''' before their children and siblings keep their order.
    ''' </summary>
    Private Shared Function Paths(ByVal nodes As Windows.Forms.TreeNodeCollection) As IEnumerable(Of String)
        Return nodes.Cast(Of Windows.Forms.TreeNode)().SelectMany(Function(n) {n.FullPath}.Concat(Paths(n.Nodes)))
    End Function

    <Fact>
    Public Sub PickedFoldersAreStoredAndSelectedAgainWhenTheProfileShows()
        CallPositional("Insert", PositionalArgs("Insert", "A"))
        CallPositional("Insert", PositionalArgs("Insert", "B"))
        Dim frm = OpenOptions()
        ' These are the folders SampleOutlook creates, joined with the tree's backslash path
        ' separator.
        Dim expected = {"Personal Folders", "Personal Folders\Inbox", "Personal Folders\Inbox\Web Forms", "Personal Folders\Contacts", "Personal Folders\Contacts\Customers"}
        Assert.Equal(expected, Paths(frm.TreeFolderList.Nodes))
        Assert.Equal(expected, Paths(frm.TreeeMailFolderList.Nodes))
        ShowTabOf(frm.TreeFolderList)
        ' Nodes(0) is Personal Folders and its Nodes(1) is Contacts; Web Forms sits under Personal
        ' Folders, then Inbox.
        Dim contacts = frm.TreeFolderList.Nodes(0).Nodes(1)
        Dim webForms = frm.TreeeMailFolderList.Nodes(0).Nodes(0).Nodes(0)
        frm.TreeFolderList.SelectedNode = contacts
        frm.TreeeMailFolderList.SelectedNode = webForms
        ' Whichever profile shows on opening is read back, since no order between A and B is
        ' assumed.
        Dim profile = frm.ProfileNameTextBox.Text
        frm.SaveToolStripButton.PerformClick()

        Dim row = StoredRows().FindByProfileName(profile)
        ' Each node's Tag holds its MAPIFolder, whose EntryID and StoreID the row must store
        ' beside the folder name.
        Dim contactsFolder = CType(contacts.Tag, Interop.Outlook.MAPIFolder)
        Dim webFormsFolder = CType(webForms.Tag, Interop.Outlook.MAPIFolder)
        Assert.Equal({"Contacts", contactsFolder.EntryID, contactsFolder.StoreID}, {row.ContactFolderName, row.ContactFolderEntryID, row.ContactFolderStoreID})
        Assert.Equal({"Web Forms", webFormsFolder.EntryID, webFormsFolder.StoreID}, {row.eMailFolderName, row.eMailFolderEntryID, row.eMailFolderStoreID})

        ' The other profile's tagged ids match no folder, so no node stays selected.
        frm.FieldMappingsBindingSource1.MoveNext()
        Assert.Null(frm.TreeFolderList.SelectedNode)
        frm.FieldMappingsBindingSource1.MovePrevious()
        ' Moving back selects the very same node objects, so the stored ids are looked up in the
        ' trees already built.
        Assert.Same(contacts, frm.TreeFolderList.SelectedNode)
        Assert.Same(webForms, frm.TreeeMailFolderList.SelectedNode)

        frm.Close()
        frm = OpenOptions()
        ' Reopening builds new trees, so nodes are compared by path; ?. turns a missing selection
        ' into a failed match instead of an exception.
        Assert.Equal(contacts.FullPath, frm.TreeFolderList.SelectedNode?.FullPath)
        Assert.Equal(webForms.FullPath, frm.TreeeMailFolderList.SelectedNode?.FullPath)
    End Sub

    <Fact>
    Public Sub TheListsOfferTheContactFieldsAndKeepTheChoice()
        Dim frm = OpenOptions()
        ' Both lists must offer the ItemProperties names of a new ContactItem, in the same order.
        Dim fields = CType(gOutlook.CreateItem(Interop.Outlook.OlItemType.olContactItem), Interop.Outlook.ContactItem).ItemProperties.Select(Function(p) p.Name)
        Assert.Equal(fields, frm.UserFieldOutlookMap1ComboBox.Items.Cast(Of String)())
        Assert.Equal(fields, frm.SubjectMappedToComboBox.Items.Cast(Of String)())
        frm.BindingNavigatorAddNewItem1.PerformClick()
        TypeInto(frm.ProfileNameTextBox, "Web form")
        ShowTabOf(frm.UserFieldOutlookMap1ComboBox)
        frm.UserFieldOutlookMap1ComboBox.SelectedItem = "BusinessTelephoneNumber"
        ' Setting SelectedItem in code moves no focus, so WriteValue pushes the choice into the
        ' bound row before Save.
        frm.UserFieldOutlookMap1ComboBox.DataBindings(0).WriteValue()
        ShowTabOf(frm.SubjectMappedToComboBox)
        frm.SubjectMappedToComboBox.SelectedItem = "FullName"
        frm.SubjectMappedToComboBox.DataBindings(0).WriteValue()
        frm.SaveToolStripButton.PerformClick()
        Assert.Equal({"BusinessTelephoneNumber", "FullName"}, {OnlyRow().UserFieldOutlookMap1, OnlyRow().SubjectMappedTo})

        frm.Close()
        frm = OpenOptions()
        Assert.Equal("BusinessTelephoneNumber", frm.UserFieldOutlookMap1ComboBox.SelectedItem)
        Assert.Equal("FullName", frm.SubjectMappedToComboBox.SelectedItem)
    End Sub
End Class
