Partial Public Class fmConfig
    Inherits System.Windows.Forms.Form

    Private Sub FieldMappingsTableAdapter_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldMappingsTableAdapter.Disposed

    End Sub

    ''' <summary>
    ''' Order matters: Validate commits the value still being typed in the focused control, EndEdit
    ''' pushes the current row into the dataset, and only then does Update write the changed rows.
    ''' Skipping either of the first two steps can drop the last edit.
    ''' </summary>
    Private Sub FieldMappingsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        ' The numeric labels 2 to 5 on the steps are what Erl() reports, so the log shows
        ' which step failed. Without labels Erl() gives 0.
        Try
2:          Me.Validate()
            ' Mono's Validate does nothing, so the box still being typed in writes its value itself,
            ' only when it holds a change, as .NET's Validate does (an empty box over a null is none).
            If Me.ActiveControl IsNot Nothing Then
                For Each Bound As Binding In Me.ActiveControl.DataBindings
                    If Bound.BindingManagerBase.Count > 0 AndAlso CallByName(Me.ActiveControl, Bound.PropertyName, CallType.Get) & "" <> Bound.BindingManagerBase.Current(Bound.BindingMemberInfo.BindingField) & "" Then Bound.WriteValue()
                Next
            End If
3:          Me.FieldMappingsBindingSource1.EndEdit()
4:          Me.FieldMappingsTableAdapter.Update(Me.WebMail2ContactDataSet.FieldMappings)
            ' GetRegData reads this value at start-up, so the splash stops asking for options.
5:          My.Computer.Registry.SetValue(RegistryRegKey, "DefaultsSet", "1")

        Catch ex As Exception
            ' Errors are only logged and not rethrown, so the user sees no message and the window
            ' stays open. GetCurrentMethod().Name puts this handler's name in the log line.
            WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Erl(), True)
        End Try
    End Sub

    Private Sub fmConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            AddHandler Me.UseSenderEmailCheckBox.DataBindings("CheckState").Format, AddressOf UseSenderEmailCheckBox_Format
            ' Mono lays the Find Profile box out at its preferred width, 0, unless it has a minimum.
            Me.SeekToolStripTextBox1.TextBox.MinimumSize = New Size(100, 0)
            ' Trees and lists are filled before the profiles, so the first profile's folders and
            ' mappings show.
            FillFolderTree(Me.TreeFolderList.Nodes, gOutlook.GetNamespace("MAPI").Folders)
            FillFolderTree(Me.TreeeMailFolderList.Nodes, gOutlook.GetNamespace("MAPI").Folders)
            Dim Contact As Interop.Outlook.ContactItem = gOutlook.CreateItem(Interop.Outlook.OlItemType.olContactItem)
            For Each Field As Interop.Outlook.ItemProperty In Contact.ItemProperties
                For Each Box As ComboBox In New ComboBox() {Me.SubjectMappedToComboBox, Me.UserFieldOutlookMap1ComboBox, Me.UserFieldOutlookMap2ComboBox, Me.UserFieldOutlookMap3ComboBox, Me.UserFieldOutlookMap4ComboBox, Me.UserFieldOutlookMap5ComboBox, Me.UserFieldOutlookMap6ComboBox, Me.UserFieldOutlookMap7ComboBox, Me.UserFieldOutlookMap8ComboBox, Me.UserFieldOutlookMap9ComboBox, Me.UserFieldOutlookMap0ComboBox}
                    Box.Items.Add(Field.Name)
                Next
            Next
            Me.FieldMappingsTableAdapter.Fill(Me.WebMail2ContactDataSet.FieldMappings)
            Me.lblTrialDaysLeft.Text = TrialDaysLeft & " Day" & IIf(TrialDaysLeft = 1, "", "s") & " left in the trial."
        Catch ex As Exception
            WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Erl(), True)
        End Try
    End Sub

    ''' <summary>Adds each folder as a node keyed by its EntryID, with the folder in its Tag.</summary>
    Private Sub FillFolderTree(ByVal Nodes As TreeNodeCollection, ByVal Folders As Interop.Outlook.Folders)
        For Each Folder As Interop.Outlook.MAPIFolder In Folders
            Dim Node As TreeNode = Nodes.Add(Folder.EntryID, Folder.Name)
            Node.Tag = Folder
            FillFolderTree(Node.Nodes, Folder.Folders)
        Next
    End Sub

    Private Sub TreeFolderList_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeFolderList.AfterSelect
        StoreFolder(e.Node.Tag, Me.ContactFolderNameTextBox, Me.ContactFolderEntryIDTextBox, Me.ContactFolderStoreIDTextBox)
    End Sub

    Private Sub TreeeMailFolderList_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeeMailFolderList.AfterSelect
        StoreFolder(e.Node.Tag, Me.EMailFolderNameTextBox, Me.EMailFolderEntryIDTextBox, Me.EMailFolderStoreIDTextBox)
    End Sub

    ''' <summary>Stores the chosen folder in the current profile through the hidden bound boxes.</summary>
    Private Sub StoreFolder(ByVal Folder As Interop.Outlook.MAPIFolder, ByVal NameBox As TextBox, ByVal EntryIDBox As TextBox, ByVal StoreIDBox As TextBox)
        If Me.FieldMappingsBindingSource1.Current Is Nothing OrElse EntryIDBox.Text = Folder.EntryID Then Exit Sub
        EntryIDBox.Text = Folder.EntryID
        EntryIDBox.DataBindings(0).WriteValue()
        StoreIDBox.Text = Folder.StoreID
        StoreIDBox.DataBindings(0).WriteValue()
        NameBox.Text = Folder.Name
        NameBox.DataBindings(0).WriteValue()
    End Sub

    ''' <summary>The trees follow the profile shown: they select the folders it stores.</summary>
    Private Sub ContactFolderNameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactFolderNameTextBox.TextChanged
        Dim Row As DataRowView = Me.FieldMappingsBindingSource1.Current
        If Row Is Nothing Then Exit Sub
        SelectFolder(Me.TreeFolderList, Row("ContactFolderEntryID").ToString)
        SelectFolder(Me.TreeeMailFolderList, Row("eMailFolderEntryID").ToString)
    End Sub

    Private Sub SelectFolder(ByVal Tree As TreeView, ByVal EntryID As String)
        Dim Found() As TreeNode = Tree.Nodes.Find(EntryID, True)
        If Found.Length > 0 Then Tree.SelectedNode = Found(0) Else Tree.SelectedNode = Nothing
    End Sub

    ''' <summary>
    ''' Turns the stored Boolean into the check box's CheckState, which Mono's Binding does not do by
    ''' itself as .NET's does.
    ''' </summary>
    Private Sub UseSenderEmailCheckBox_Format(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs)
        If TypeOf e.Value Is Boolean Then e.Value = IIf(CBool(e.Value), CheckState.Checked, CheckState.Unchecked)
    End Sub

    ''' <summary>
    ''' Each End of Field Text box shows while its marker reads "Specific Text". The Primary Data
    ''' markers are lists (Mono raises no TextChanged when their choice changes); the Other Data ones
    ''' can be typed in. The e-mail box alone keeps "Attrib" in its name.
    ''' </summary>
    Private Sub AttribComboBox_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NameAttribComboBox.SelectedIndexChanged, EMailAttribComboBox.SelectedIndexChanged, Address1AttribComboBox.SelectedIndexChanged, Address2AttribComboBox.SelectedIndexChanged, CityAttribComboBox.SelectedIndexChanged, StateAttribComboBox.SelectedIndexChanged, ZipAttribComboBox.SelectedIndexChanged, PhoneAttribComboBox.SelectedIndexChanged, CommentsAttribComboBox.SelectedIndexChanged, UserFieldOutlookMap0AttribComboBox.TextChanged, UserFieldOutlookMap1AttribComboBox.TextChanged, UserFieldOutlookMap2AttribComboBox.TextChanged, UserFieldOutlookMap3AttribComboBox.TextChanged, UserFieldOutlookMap4AttribComboBox.TextChanged, UserFieldOutlookMap5AttribComboBox.TextChanged, UserFieldOutlookMap6AttribComboBox.TextChanged, UserFieldOutlookMap7AttribComboBox.TextChanged, UserFieldOutlookMap8AttribComboBox.TextChanged, UserFieldOutlookMap9AttribComboBox.TextChanged
        Dim Marker As ComboBox = sender
        Me.Controls.Find(Marker.Name.Replace("AttribComboBox", "EOSTextTextBox").Replace("EMailEOS", "EMailAttribEOS"), True)(0).Visible = (Marker.Text = "Specific Text")
        Me.ODEOSText.Visible = Me.tabOtherFields.Controls.OfType(Of ComboBox)().Any(Function(Box) Box.Name.EndsWith("AttribComboBox") AndAlso Box.Text = "Specific Text")
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        FieldMappingsBindingNavigatorSaveItem_Click(sender, e)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs before the navigator adds the row, so the new profile gets its UseSenderEmail from the
    ''' column default (LoadVars reads it as a Boolean) and the focus waits in the Profile Name box.
    ''' Mono's AddNew leaves the position where it was, so the move to the new row is queued.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem1.Click
        Me.WebMail2ContactDataSet.FieldMappings.UseSenderEmailColumn.DefaultValue = False
        Me.ProfileNameTextBox.Focus()
        Me.BeginInvoke(New MethodInvoker(AddressOf Me.FieldMappingsBindingSource1.MoveLast))
    End Sub

    Private Sub BindingNavigatorDeleteItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem1.Click
        Me.FieldMappingsBindingSource1.RemoveCurrent()
    End Sub

    Private Sub SeekToolStripTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeekToolStripTextBox1.TextChanged
        If Me.SeekToolStripTextBox1.Text = "" Then Exit Sub
        For i As Integer = 0 To Me.FieldMappingsBindingSource1.Count - 1
            If CType(Me.FieldMappingsBindingSource1(i), DataRowView)("ProfileName").ToString.StartsWith(Me.SeekToolStripTextBox1.Text, StringComparison.CurrentCultureIgnoreCase) Then
                Me.FieldMappingsBindingSource1.Position = i
                Exit For
            End If
        Next
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.SeekToolStripTextBox1.Text = ""
    End Sub

    ''' <summary>
    ''' An empty Registration Code counts as unregistered everywhere else, so it is refused here too.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.TBRegCode.Text <> "" AndAlso ValidateRegistration(Me.TBFname.Text, Me.TBMI.Text, Me.TBLName.Text, Me.TBEmail.Text, Me.TBRegCode.Text, True) Then
            MsgBox("Thank you for registering WebMail2Contact.")
        Else
            MsgBox("The registration information is not valid.")
        End If
    End Sub
End Class
