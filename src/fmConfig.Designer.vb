Partial Class fmConfig
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim FromEmailLabel As System.Windows.Forms.Label
        Dim EMailFolderEntryIDLabel As System.Windows.Forms.Label
        Dim EMailFolderStoreIDLabel As System.Windows.Forms.Label
        Dim ProfileNameLabel As System.Windows.Forms.Label
        Dim FromEmailNameLabel As System.Windows.Forms.Label
        Dim ToEmailLabel As System.Windows.Forms.Label
        Dim ToEmailNameLabel As System.Windows.Forms.Label
        Dim FilterBodyLabel As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim UserFieldOutlookMap1Label As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim UserFieldName1Label As System.Windows.Forms.Label
        Dim ResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmConfig))
        Dim NameLabel As System.Windows.Forms.Label
        Dim Address1Label As System.Windows.Forms.Label
        Dim Address2Label As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim ZipLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim CommentsLabel As System.Windows.Forms.Label
        Dim EMailLabel As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim ContactFolderNameLabel As System.Windows.Forms.Label
        Dim EMailFolderNameLabel As System.Windows.Forms.Label
        Me.PDEOSText = New System.Windows.Forms.Label
        Me.ODEOSText = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabeMailSetup = New System.Windows.Forms.TabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lbContactNames = New System.Windows.Forms.ListBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.FilterBodyAttribComboBox = New System.Windows.Forms.ComboBox
        Me.FieldMappingsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.WebMail2ContactDataSet = New WebMail2Contact.WebMail2ContactDataSet
        Me.FilterBodyTextBox = New System.Windows.Forms.TextBox
        Me.ToEmailAttribComboBox = New System.Windows.Forms.ComboBox
        Me.ToEmailTextBox = New System.Windows.Forms.TextBox
        Me.FromEmailAttribComboBox = New System.Windows.Forms.ComboBox
        Me.SubjectAttribComboBox = New System.Windows.Forms.ComboBox
        Me.SubjectTextBox = New System.Windows.Forms.TextBox
        Me.FromEmailTextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToEmailNameTextBox = New System.Windows.Forms.TextBox
        Me.FromEmailNameAttribComboBox = New System.Windows.Forms.ComboBox
        Me.FromEmailNameTextBox = New System.Windows.Forms.TextBox
        Me.ToEmailNameAttribComboBox = New System.Windows.Forms.ComboBox
        Me.tabFolders = New System.Windows.Forms.TabPage
        Me.Label14 = New System.Windows.Forms.Label
        Me.TreeeMailFolderList = New System.Windows.Forms.TreeView
        Me.Label2 = New System.Windows.Forms.Label
        Me.TreeFolderList = New System.Windows.Forms.TreeView
        Me.tabMainFields = New System.Windows.Forms.TabPage
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.SubjectMappedToComboBox = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.CommentsEOSTextTextBox = New System.Windows.Forms.TextBox
        Me.PhoneEOSTextTextBox = New System.Windows.Forms.TextBox
        Me.ZipEOSTextTextBox = New System.Windows.Forms.TextBox
        Me.StateEOSTextTextBox = New System.Windows.Forms.TextBox
        Me.CityEOSTextTextBox = New System.Windows.Forms.TextBox
        Me.Address2EOSTextTextBox = New System.Windows.Forms.TextBox
        Me.Address1EOSTextTextBox = New System.Windows.Forms.TextBox
        Me.EMailAttribEOSTextTextBox = New System.Windows.Forms.TextBox
        Me.NameEOSTextTextBox = New System.Windows.Forms.TextBox
        Me.CommentsAttribComboBox = New System.Windows.Forms.ComboBox
        Me.PhoneAttribComboBox = New System.Windows.Forms.ComboBox
        Me.ZipAttribComboBox = New System.Windows.Forms.ComboBox
        Me.StateAttribComboBox = New System.Windows.Forms.ComboBox
        Me.CityAttribComboBox = New System.Windows.Forms.ComboBox
        Me.Address2AttribComboBox = New System.Windows.Forms.ComboBox
        Me.Address1AttribComboBox = New System.Windows.Forms.ComboBox
        Me.EMailAttribComboBox = New System.Windows.Forms.ComboBox
        Me.NameAttribComboBox = New System.Windows.Forms.ComboBox
        Me.UseSenderEmailCheckBox = New System.Windows.Forms.CheckBox
        Me.EMailTextBox = New System.Windows.Forms.TextBox
        Me.CommentsTextBox1 = New System.Windows.Forms.TextBox
        Me.PhoneTextBox1 = New System.Windows.Forms.TextBox
        Me.ZipTextBox1 = New System.Windows.Forms.TextBox
        Me.StateTextBox1 = New System.Windows.Forms.TextBox
        Me.CityTextBox1 = New System.Windows.Forms.TextBox
        Me.Address2TextBox1 = New System.Windows.Forms.TextBox
        Me.Address1TextBox1 = New System.Windows.Forms.TextBox
        Me.NameTextBox1 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.tabOtherFields = New System.Windows.Forms.TabPage
        Me.UserFieldOutlookMap0EOSTextTextBox = New System.Windows.Forms.TextBox
        Me.UserFieldOutlookMap9EOSTextTextBox = New System.Windows.Forms.TextBox
        Me.UserFieldOutlookMap8EOSTextTextBox = New System.Windows.Forms.TextBox
        Me.UserFieldOutlookMap7EOSTextTextBox = New System.Windows.Forms.TextBox
        Me.UserFieldOutlookMap6EOSTextTextBox = New System.Windows.Forms.TextBox
        Me.UserFieldOutlookMap5EOSTextTextBox = New System.Windows.Forms.TextBox
        Me.UserFieldOutlookMap4EOSTextTextBox = New System.Windows.Forms.TextBox
        Me.UserFieldOutlookMap3EOSTextTextBox = New System.Windows.Forms.TextBox
        Me.UserFieldOutlookMap2EOSTextTextBox = New System.Windows.Forms.TextBox
        Me.UserFieldOutlookMap1EOSTextTextBox = New System.Windows.Forms.TextBox
        Me.UserFieldOutlookMap0AttribComboBox = New System.Windows.Forms.ComboBox
        Me.UserFieldOutlookMap9AttribComboBox = New System.Windows.Forms.ComboBox
        Me.UserFieldOutlookMap8AttribComboBox = New System.Windows.Forms.ComboBox
        Me.UserFieldOutlookMap7AttribComboBox = New System.Windows.Forms.ComboBox
        Me.UserFieldOutlookMap6AttribComboBox = New System.Windows.Forms.ComboBox
        Me.UserFieldOutlookMap5AttribComboBox = New System.Windows.Forms.ComboBox
        Me.UserFieldOutlookMap4AttribComboBox = New System.Windows.Forms.ComboBox
        Me.UserFieldOutlookMap3AttribComboBox = New System.Windows.Forms.ComboBox
        Me.UserFieldOutlookMap2AttribComboBox = New System.Windows.Forms.ComboBox
        Me.UserFieldOutlookMap1AttribComboBox = New System.Windows.Forms.ComboBox
        Me.UserFieldOutlookMap0ComboBox = New System.Windows.Forms.ComboBox
        Me.UserFieldOutlookMap9ComboBox = New System.Windows.Forms.ComboBox
        Me.UserFieldOutlookMap8ComboBox = New System.Windows.Forms.ComboBox
        Me.UserFieldOutlookMap7ComboBox = New System.Windows.Forms.ComboBox
        Me.UserFieldOutlookMap6ComboBox = New System.Windows.Forms.ComboBox
        Me.UserFieldOutlookMap5ComboBox = New System.Windows.Forms.ComboBox
        Me.UserFieldOutlookMap4ComboBox = New System.Windows.Forms.ComboBox
        Me.UserFieldOutlookMap3ComboBox = New System.Windows.Forms.ComboBox
        Me.UserFieldOutlookMap2ComboBox = New System.Windows.Forms.ComboBox
        Me.UserFieldOutlookMap1ComboBox = New System.Windows.Forms.ComboBox
        Me.UserFieldName0TextBox1 = New System.Windows.Forms.TextBox
        Me.UserFieldName9TextBox1 = New System.Windows.Forms.TextBox
        Me.UserFieldName8TextBox1 = New System.Windows.Forms.TextBox
        Me.UserFieldName7TextBox1 = New System.Windows.Forms.TextBox
        Me.UserFieldName6TextBox1 = New System.Windows.Forms.TextBox
        Me.UserFieldName5TextBox1 = New System.Windows.Forms.TextBox
        Me.UserFieldName4TextBox1 = New System.Windows.Forms.TextBox
        Me.UserFieldName3TextBox1 = New System.Windows.Forms.TextBox
        Me.UserFieldName2TextBox1 = New System.Windows.Forms.TextBox
        Me.UserFieldName1TextBox1 = New System.Windows.Forms.TextBox
        Me.TabRegister = New System.Windows.Forms.TabPage
        Me.Button1 = New System.Windows.Forms.Button
        Me.lblTrialDaysLeft = New System.Windows.Forms.Label
        Me.TBMI = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TBRegCode = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TBEmail = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TBLName = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TBFname = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.ContactFolderEntryIDTextBox = New System.Windows.Forms.TextBox
        Me.ContactFolderStoreIDTextBox = New System.Windows.Forms.TextBox
        Me.lbContactStoreIDs = New System.Windows.Forms.ListBox
        Me.lbContactEntryIDs = New System.Windows.Forms.ListBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.OK_Button = New System.Windows.Forms.Button
        Me.EMailFolderEntryIDTextBox = New System.Windows.Forms.TextBox
        Me.EMailFolderStoreIDTextBox = New System.Windows.Forms.TextBox
        Me.lbeMailStoreIDs = New System.Windows.Forms.ListBox
        Me.lbeMailEntryIds = New System.Windows.Forms.ListBox
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorDeleteItem1 = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.SeekToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ProfileNameTextBox = New System.Windows.Forms.TextBox
        Me.lbeMailNames = New System.Windows.Forms.ListBox
        Me.ContactFolderNameTextBox = New System.Windows.Forms.TextBox
        Me.EMailFolderNameTextBox = New System.Windows.Forms.TextBox
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.FieldMappingsTableAdapter = New WebMail2Contact.WebMail2ContactDataSetTableAdapters.FieldMappingsTableAdapter
        Me.FieldMappingsTableAdapter1 = New WebMail2Contact.WebMail2ContactDataSetTableAdapters.FieldMappingsTableAdapter
        UserFieldName1Label = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        UserFieldOutlookMap1Label = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        FromEmailLabel = New System.Windows.Forms.Label
        EMailFolderEntryIDLabel = New System.Windows.Forms.Label
        EMailFolderStoreIDLabel = New System.Windows.Forms.Label
        ProfileNameLabel = New System.Windows.Forms.Label
        FromEmailNameLabel = New System.Windows.Forms.Label
        ToEmailLabel = New System.Windows.Forms.Label
        ToEmailNameLabel = New System.Windows.Forms.Label
        FilterBodyLabel = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        EMailLabel = New System.Windows.Forms.Label
        CommentsLabel = New System.Windows.Forms.Label
        PhoneLabel = New System.Windows.Forms.Label
        ZipLabel = New System.Windows.Forms.Label
        StateLabel = New System.Windows.Forms.Label
        CityLabel = New System.Windows.Forms.Label
        Address2Label = New System.Windows.Forms.Label
        Address1Label = New System.Windows.Forms.Label
        NameLabel = New System.Windows.Forms.Label
        Label24 = New System.Windows.Forms.Label
        ContactFolderNameLabel = New System.Windows.Forms.Label
        EMailFolderNameLabel = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.tabeMailSetup.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.FieldMappingsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WebMail2ContactDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabFolders.SuspendLayout()
        Me.tabMainFields.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.tabOtherFields.SuspendLayout()
        Me.TabRegister.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UserFieldName1Label
        '
        UserFieldName1Label.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(UserFieldName1Label, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(UserFieldName1Label, System.Windows.Forms.HelpNavigator.Topic)
        UserFieldName1Label.Location = New System.Drawing.Point(113, 26)
        UserFieldName1Label.Name = "UserFieldName1Label"
        Me.HelpProvider1.SetShowHelp(UserFieldName1Label, True)
        UserFieldName1Label.Size = New System.Drawing.Size(83, 13)
        UserFieldName1Label.TabIndex = 0
        UserFieldName1Label.Text = "User Field Label"
        '
        'Label3
        '
        Label3.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(Label3, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Label3, System.Windows.Forms.HelpNavigator.Topic)
        Label3.Location = New System.Drawing.Point(35, 45)
        Label3.Name = "Label3"
        Me.HelpProvider1.SetShowHelp(Label3, True)
        Label3.Size = New System.Drawing.Size(66, 13)
        Label3.TabIndex = 20
        Label3.Text = "User Field 1:"
        '
        'UserFieldOutlookMap1Label
        '
        UserFieldOutlookMap1Label.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(UserFieldOutlookMap1Label, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(UserFieldOutlookMap1Label, System.Windows.Forms.HelpNavigator.Topic)
        UserFieldOutlookMap1Label.Location = New System.Drawing.Point(224, 25)
        UserFieldOutlookMap1Label.Name = "UserFieldOutlookMap1Label"
        Me.HelpProvider1.SetShowHelp(UserFieldOutlookMap1Label, True)
        UserFieldOutlookMap1Label.Size = New System.Drawing.Size(105, 13)
        UserFieldOutlookMap1Label.TabIndex = 21
        UserFieldOutlookMap1Label.Text = "Map to Outlook Field"
        '
        'Label4
        '
        Label4.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(Label4, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Label4, System.Windows.Forms.HelpNavigator.Topic)
        Label4.Location = New System.Drawing.Point(35, 73)
        Label4.Name = "Label4"
        Me.HelpProvider1.SetShowHelp(Label4, True)
        Label4.Size = New System.Drawing.Size(66, 13)
        Label4.TabIndex = 41
        Label4.Text = "User Field 2:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(Label5, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Label5, System.Windows.Forms.HelpNavigator.Topic)
        Label5.Location = New System.Drawing.Point(35, 101)
        Label5.Name = "Label5"
        Me.HelpProvider1.SetShowHelp(Label5, True)
        Label5.Size = New System.Drawing.Size(66, 13)
        Label5.TabIndex = 42
        Label5.Text = "User Field 3:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(Label6, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Label6, System.Windows.Forms.HelpNavigator.Topic)
        Label6.Location = New System.Drawing.Point(35, 128)
        Label6.Name = "Label6"
        Me.HelpProvider1.SetShowHelp(Label6, True)
        Label6.Size = New System.Drawing.Size(66, 13)
        Label6.TabIndex = 43
        Label6.Text = "User Field 4:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(Label7, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Label7, System.Windows.Forms.HelpNavigator.Topic)
        Label7.Location = New System.Drawing.Point(35, 157)
        Label7.Name = "Label7"
        Me.HelpProvider1.SetShowHelp(Label7, True)
        Label7.Size = New System.Drawing.Size(66, 13)
        Label7.TabIndex = 44
        Label7.Text = "User Field 5:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(Label9, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Label9, System.Windows.Forms.HelpNavigator.Topic)
        Label9.Location = New System.Drawing.Point(35, 185)
        Label9.Name = "Label9"
        Me.HelpProvider1.SetShowHelp(Label9, True)
        Label9.Size = New System.Drawing.Size(66, 13)
        Label9.TabIndex = 45
        Label9.Text = "User Field 6:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(Label10, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Label10, System.Windows.Forms.HelpNavigator.Topic)
        Label10.Location = New System.Drawing.Point(35, 213)
        Label10.Name = "Label10"
        Me.HelpProvider1.SetShowHelp(Label10, True)
        Label10.Size = New System.Drawing.Size(66, 13)
        Label10.TabIndex = 46
        Label10.Text = "User Field 7:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(Label11, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Label11, System.Windows.Forms.HelpNavigator.Topic)
        Label11.Location = New System.Drawing.Point(35, 241)
        Label11.Name = "Label11"
        Me.HelpProvider1.SetShowHelp(Label11, True)
        Label11.Size = New System.Drawing.Size(66, 13)
        Label11.TabIndex = 47
        Label11.Text = "User Field 8:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(Label12, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Label12, System.Windows.Forms.HelpNavigator.Topic)
        Label12.Location = New System.Drawing.Point(35, 269)
        Label12.Name = "Label12"
        Me.HelpProvider1.SetShowHelp(Label12, True)
        Label12.Size = New System.Drawing.Size(66, 13)
        Label12.TabIndex = 48
        Label12.Text = "User Field 9:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(Label13, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Label13, System.Windows.Forms.HelpNavigator.Topic)
        Label13.Location = New System.Drawing.Point(29, 297)
        Label13.Name = "Label13"
        Me.HelpProvider1.SetShowHelp(Label13, True)
        Label13.Size = New System.Drawing.Size(72, 13)
        Label13.TabIndex = 49
        Label13.Text = "User Field 10:"
        '
        'FromEmailLabel
        '
        FromEmailLabel.AutoSize = True
        FromEmailLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpKeyword(FromEmailLabel, "Settingupthefilter.htm")
        Me.HelpProvider1.SetHelpNavigator(FromEmailLabel, System.Windows.Forms.HelpNavigator.Topic)
        FromEmailLabel.Location = New System.Drawing.Point(66, 87)
        FromEmailLabel.Name = "FromEmailLabel"
        Me.HelpProvider1.SetShowHelp(FromEmailLabel, True)
        FromEmailLabel.Size = New System.Drawing.Size(33, 13)
        FromEmailLabel.TabIndex = 18
        FromEmailLabel.Text = "From:"
        '
        'EMailFolderEntryIDLabel
        '
        EMailFolderEntryIDLabel.AutoSize = True
        EMailFolderEntryIDLabel.Location = New System.Drawing.Point(44, 514)
        EMailFolderEntryIDLabel.Name = "EMailFolderEntryIDLabel"
        EMailFolderEntryIDLabel.Size = New System.Drawing.Size(111, 13)
        EMailFolderEntryIDLabel.TabIndex = 27
        EMailFolderEntryIDLabel.Text = "e Mail Folder Entry ID:"
        '
        'EMailFolderStoreIDLabel
        '
        EMailFolderStoreIDLabel.AutoSize = True
        EMailFolderStoreIDLabel.Location = New System.Drawing.Point(43, 494)
        EMailFolderStoreIDLabel.Name = "EMailFolderStoreIDLabel"
        EMailFolderStoreIDLabel.Size = New System.Drawing.Size(112, 13)
        EMailFolderStoreIDLabel.TabIndex = 28
        EMailFolderStoreIDLabel.Text = "e Mail Folder Store ID:"
        '
        'ProfileNameLabel
        '
        ProfileNameLabel.AutoSize = True
        ProfileNameLabel.Location = New System.Drawing.Point(329, 36)
        ProfileNameLabel.Name = "ProfileNameLabel"
        ProfileNameLabel.Size = New System.Drawing.Size(70, 13)
        ProfileNameLabel.TabIndex = 31
        ProfileNameLabel.Text = "Profile Name:"
        '
        'FromEmailNameLabel
        '
        FromEmailNameLabel.AutoSize = True
        FromEmailNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FromEmailNameLabel.Location = New System.Drawing.Point(4, 255)
        FromEmailNameLabel.Name = "FromEmailNameLabel"
        FromEmailNameLabel.Size = New System.Drawing.Size(100, 13)
        FromEmailNameLabel.TabIndex = 31
        FromEmailNameLabel.Text = "FROM eMail Name:"
        FromEmailNameLabel.Visible = False
        '
        'ToEmailLabel
        '
        ToEmailLabel.AutoSize = True
        ToEmailLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpKeyword(ToEmailLabel, "Settingupthefilter.htm")
        Me.HelpProvider1.SetHelpNavigator(ToEmailLabel, System.Windows.Forms.HelpNavigator.Topic)
        ToEmailLabel.Location = New System.Drawing.Point(76, 114)
        ToEmailLabel.Name = "ToEmailLabel"
        Me.HelpProvider1.SetShowHelp(ToEmailLabel, True)
        ToEmailLabel.Size = New System.Drawing.Size(23, 13)
        ToEmailLabel.TabIndex = 33
        ToEmailLabel.Text = "To:"
        '
        'ToEmailNameLabel
        '
        ToEmailNameLabel.AutoSize = True
        ToEmailNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ToEmailNameLabel.Location = New System.Drawing.Point(12, 296)
        ToEmailNameLabel.Name = "ToEmailNameLabel"
        ToEmailNameLabel.Size = New System.Drawing.Size(83, 13)
        ToEmailNameLabel.TabIndex = 35
        ToEmailNameLabel.Text = "TO email Name:"
        ToEmailNameLabel.Visible = False
        '
        'FilterBodyLabel
        '
        FilterBodyLabel.AutoSize = True
        FilterBodyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpKeyword(FilterBodyLabel, "Settingupthefilter.htm")
        Me.HelpProvider1.SetHelpNavigator(FilterBodyLabel, System.Windows.Forms.HelpNavigator.Topic)
        FilterBodyLabel.Location = New System.Drawing.Point(37, 141)
        FilterBodyLabel.Name = "FilterBodyLabel"
        Me.HelpProvider1.SetShowHelp(FilterBodyLabel, True)
        FilterBodyLabel.Size = New System.Drawing.Size(62, 13)
        FilterBodyLabel.TabIndex = 37
        FilterBodyLabel.Text = "eMail Body:"
        '
        'Label21
        '
        Label21.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(Label21, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Label21, System.Windows.Forms.HelpNavigator.Topic)
        Label21.Location = New System.Drawing.Point(121, 23)
        Label21.Name = "Label21"
        Me.HelpProvider1.SetShowHelp(Label21, True)
        Label21.Size = New System.Drawing.Size(98, 13)
        Label21.TabIndex = 104
        Label21.Text = "String to Search for"
        '
        'Label20
        '
        Label20.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(Label20, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Label20, System.Windows.Forms.HelpNavigator.Topic)
        Label20.Location = New System.Drawing.Point(299, 23)
        Label20.Name = "Label20"
        Me.HelpProvider1.SetShowHelp(Label20, True)
        Label20.Size = New System.Drawing.Size(104, 13)
        Label20.TabIndex = 103
        Label20.Text = "End of String Marker"
        '
        'EMailLabel
        '
        EMailLabel.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(EMailLabel, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(EMailLabel, System.Windows.Forms.HelpNavigator.Topic)
        EMailLabel.Location = New System.Drawing.Point(29, 242)
        EMailLabel.Name = "EMailLabel"
        Me.HelpProvider1.SetShowHelp(EMailLabel, True)
        EMailLabel.Size = New System.Drawing.Size(38, 13)
        EMailLabel.TabIndex = 91
        EMailLabel.Text = "e Mail:"
        '
        'CommentsLabel
        '
        CommentsLabel.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(CommentsLabel, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(CommentsLabel, System.Windows.Forms.HelpNavigator.Topic)
        CommentsLabel.Location = New System.Drawing.Point(8, 217)
        CommentsLabel.Name = "CommentsLabel"
        Me.HelpProvider1.SetShowHelp(CommentsLabel, True)
        CommentsLabel.Size = New System.Drawing.Size(59, 13)
        CommentsLabel.TabIndex = 82
        CommentsLabel.Text = "Comments:"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(PhoneLabel, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(PhoneLabel, System.Windows.Forms.HelpNavigator.Topic)
        PhoneLabel.Location = New System.Drawing.Point(26, 192)
        PhoneLabel.Name = "PhoneLabel"
        Me.HelpProvider1.SetShowHelp(PhoneLabel, True)
        PhoneLabel.Size = New System.Drawing.Size(41, 13)
        PhoneLabel.TabIndex = 81
        PhoneLabel.Text = "Phone:"
        '
        'ZipLabel
        '
        ZipLabel.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(ZipLabel, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(ZipLabel, System.Windows.Forms.HelpNavigator.Topic)
        ZipLabel.Location = New System.Drawing.Point(42, 167)
        ZipLabel.Name = "ZipLabel"
        Me.HelpProvider1.SetShowHelp(ZipLabel, True)
        ZipLabel.Size = New System.Drawing.Size(25, 13)
        ZipLabel.TabIndex = 80
        ZipLabel.Text = "Zip:"
        '
        'StateLabel
        '
        StateLabel.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(StateLabel, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(StateLabel, System.Windows.Forms.HelpNavigator.Topic)
        StateLabel.Location = New System.Drawing.Point(32, 142)
        StateLabel.Name = "StateLabel"
        Me.HelpProvider1.SetShowHelp(StateLabel, True)
        StateLabel.Size = New System.Drawing.Size(35, 13)
        StateLabel.TabIndex = 79
        StateLabel.Text = "State:"
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(CityLabel, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(CityLabel, System.Windows.Forms.HelpNavigator.Topic)
        CityLabel.Location = New System.Drawing.Point(40, 117)
        CityLabel.Name = "CityLabel"
        Me.HelpProvider1.SetShowHelp(CityLabel, True)
        CityLabel.Size = New System.Drawing.Size(27, 13)
        CityLabel.TabIndex = 78
        CityLabel.Text = "City:"
        '
        'Address2Label
        '
        Address2Label.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(Address2Label, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Address2Label, System.Windows.Forms.HelpNavigator.Topic)
        Address2Label.Location = New System.Drawing.Point(13, 92)
        Address2Label.Name = "Address2Label"
        Me.HelpProvider1.SetShowHelp(Address2Label, True)
        Address2Label.Size = New System.Drawing.Size(54, 13)
        Address2Label.TabIndex = 77
        Address2Label.Text = "Address2:"
        '
        'Address1Label
        '
        Address1Label.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(Address1Label, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Address1Label, System.Windows.Forms.HelpNavigator.Topic)
        Address1Label.Location = New System.Drawing.Point(13, 67)
        Address1Label.Name = "Address1Label"
        Me.HelpProvider1.SetShowHelp(Address1Label, True)
        Address1Label.Size = New System.Drawing.Size(54, 13)
        Address1Label.TabIndex = 76
        Address1Label.Text = "Address1:"
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(NameLabel, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(NameLabel, System.Windows.Forms.HelpNavigator.Topic)
        NameLabel.Location = New System.Drawing.Point(29, 42)
        NameLabel.Name = "NameLabel"
        Me.HelpProvider1.SetShowHelp(NameLabel, True)
        NameLabel.Size = New System.Drawing.Size(38, 13)
        NameLabel.TabIndex = 74
        NameLabel.Text = "Name:"
        '
        'Label24
        '
        Label24.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(Label24, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Label24, System.Windows.Forms.HelpNavigator.Topic)
        Label24.Location = New System.Drawing.Point(361, 26)
        Label24.Name = "Label24"
        Me.HelpProvider1.SetShowHelp(Label24, True)
        Label24.Size = New System.Drawing.Size(104, 13)
        Label24.TabIndex = 115
        Label24.Text = "End of String Marker"
        '
        'ContactFolderNameLabel
        '
        ContactFolderNameLabel.AutoSize = True
        ContactFolderNameLabel.Location = New System.Drawing.Point(103, 463)
        ContactFolderNameLabel.Name = "ContactFolderNameLabel"
        ContactFolderNameLabel.Size = New System.Drawing.Size(110, 13)
        ContactFolderNameLabel.TabIndex = 46
        ContactFolderNameLabel.Text = "Contact Folder Name:"
        '
        'EMailFolderNameLabel
        '
        EMailFolderNameLabel.AutoSize = True
        EMailFolderNameLabel.Location = New System.Drawing.Point(28, 471)
        EMailFolderNameLabel.Name = "EMailFolderNameLabel"
        EMailFolderNameLabel.Size = New System.Drawing.Size(101, 13)
        EMailFolderNameLabel.TabIndex = 47
        EMailFolderNameLabel.Text = "e Mail Folder Name:"
        '
        'PDEOSText
        '
        Me.PDEOSText.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(Me.PDEOSText, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.PDEOSText, System.Windows.Forms.HelpNavigator.Topic)
        Me.PDEOSText.Location = New System.Drawing.Point(424, 23)
        Me.PDEOSText.Name = "PDEOSText"
        Me.HelpProvider1.SetShowHelp(Me.PDEOSText, True)
        Me.PDEOSText.Size = New System.Drawing.Size(87, 13)
        Me.PDEOSText.TabIndex = 114
        Me.PDEOSText.Text = "End of Field Text"
        '
        'ODEOSText
        '
        Me.ODEOSText.AutoSize = True
        Me.HelpProvider1.SetHelpKeyword(Me.ODEOSText, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.ODEOSText, System.Windows.Forms.HelpNavigator.Topic)
        Me.ODEOSText.Location = New System.Drawing.Point(486, 26)
        Me.ODEOSText.Name = "ODEOSText"
        Me.HelpProvider1.SetShowHelp(Me.ODEOSText, True)
        Me.ODEOSText.Size = New System.Drawing.Size(87, 13)
        Me.ODEOSText.TabIndex = 116
        Me.ODEOSText.Text = "End of Field Text"
        Me.ODEOSText.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabeMailSetup)
        Me.TabControl1.Controls.Add(Me.tabFolders)
        Me.TabControl1.Controls.Add(Me.tabMainFields)
        Me.TabControl1.Controls.Add(Me.tabOtherFields)
        Me.TabControl1.Controls.Add(Me.TabRegister)
        Me.HelpProvider1.SetHelpKeyword(Me.TabControl1, "")
        Me.HelpProvider1.SetHelpNavigator(Me.TabControl1, System.Windows.Forms.HelpNavigator.TableOfContents)
        Me.TabControl1.Location = New System.Drawing.Point(18, 35)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.HelpProvider1.SetShowHelp(Me.TabControl1, True)
        Me.TabControl1.Size = New System.Drawing.Size(597, 370)
        Me.TabControl1.TabIndex = 25
        '
        'tabeMailSetup
        '
        Me.tabeMailSetup.AutoScroll = True
        Me.tabeMailSetup.Controls.Add(Me.Panel2)
        Me.tabeMailSetup.Controls.Add(Me.ToEmailNameTextBox)
        Me.tabeMailSetup.Controls.Add(Me.FromEmailNameAttribComboBox)
        Me.tabeMailSetup.Controls.Add(ToEmailNameLabel)
        Me.tabeMailSetup.Controls.Add(FromEmailNameLabel)
        Me.tabeMailSetup.Controls.Add(Me.FromEmailNameTextBox)
        Me.tabeMailSetup.Controls.Add(Me.ToEmailNameAttribComboBox)
        Me.HelpProvider1.SetHelpKeyword(Me.tabeMailSetup, "Settingupthefilter.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.tabeMailSetup, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider1.SetHelpString(Me.tabeMailSetup, "1")
        Me.tabeMailSetup.Location = New System.Drawing.Point(4, 22)
        Me.tabeMailSetup.Name = "tabeMailSetup"
        Me.tabeMailSetup.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpProvider1.SetShowHelp(Me.tabeMailSetup, True)
        Me.tabeMailSetup.Size = New System.Drawing.Size(589, 344)
        Me.tabeMailSetup.TabIndex = 0
        Me.tabeMailSetup.Text = "Filter"
        Me.tabeMailSetup.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lbContactNames)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.FilterBodyAttribComboBox)
        Me.Panel2.Controls.Add(FilterBodyLabel)
        Me.Panel2.Controls.Add(Me.FilterBodyTextBox)
        Me.Panel2.Controls.Add(Me.ToEmailAttribComboBox)
        Me.Panel2.Controls.Add(ToEmailLabel)
        Me.Panel2.Controls.Add(Me.ToEmailTextBox)
        Me.Panel2.Controls.Add(Me.FromEmailAttribComboBox)
        Me.Panel2.Controls.Add(Me.SubjectAttribComboBox)
        Me.Panel2.Controls.Add(Me.SubjectTextBox)
        Me.Panel2.Controls.Add(Me.FromEmailTextBox1)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(FromEmailLabel)
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpNavigator(Me.Panel2, System.Windows.Forms.HelpNavigator.TopicId)
        Me.HelpProvider1.SetHelpString(Me.Panel2, "1")
        Me.Panel2.Location = New System.Drawing.Point(0, 3)
        Me.Panel2.Name = "Panel2"
        Me.HelpProvider1.SetShowHelp(Me.Panel2, True)
        Me.Panel2.Size = New System.Drawing.Size(514, 243)
        Me.Panel2.TabIndex = 26
        '
        'lbContactNames
        '
        Me.lbContactNames.FormattingEnabled = True
        Me.lbContactNames.Location = New System.Drawing.Point(238, 345)
        Me.lbContactNames.Name = "lbContactNames"
        Me.lbContactNames.Size = New System.Drawing.Size(117, 17)
        Me.lbContactNames.TabIndex = 37
        Me.lbContactNames.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpKeyword(Me.Label18, "Settingupthefilter.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.Label18, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label18.Location = New System.Drawing.Point(21, 166)
        Me.Label18.Name = "Label18"
        Me.HelpProvider1.SetShowHelp(Me.Label18, True)
        Me.Label18.Size = New System.Drawing.Size(408, 13)
        Me.Label18.TabIndex = 42
        Me.Label18.Text = "If left blank the field will not be used to identify emails for this profile.  "
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpKeyword(Me.Label17, "Settingupthefilter.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.Label17, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label17.Location = New System.Drawing.Point(385, 31)
        Me.Label17.Name = "Label17"
        Me.HelpProvider1.SetShowHelp(Me.Label17, True)
        Me.Label17.Size = New System.Drawing.Size(60, 13)
        Me.Label17.TabIndex = 41
        Me.Label17.Text = "Condition"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpKeyword(Me.Label16, "Settingupthefilter.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.Label16, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label16.Location = New System.Drawing.Point(188, 32)
        Me.Label16.Name = "Label16"
        Me.HelpProvider1.SetShowHelp(Me.Label16, True)
        Me.Label16.Size = New System.Drawing.Size(87, 13)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "Field Contains"
        '
        'FilterBodyAttribComboBox
        '
        Me.FilterBodyAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "FilterBodyAttrib", True))
        Me.FilterBodyAttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.FilterBodyAttribComboBox, "Settingupthefilter.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.FilterBodyAttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.FilterBodyAttribComboBox.Items.AddRange(New Object() {"Match entire String", "Begining of Line", "Anywhere in string"})
        Me.FilterBodyAttribComboBox.Location = New System.Drawing.Point(361, 138)
        Me.FilterBodyAttribComboBox.Name = "FilterBodyAttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.FilterBodyAttribComboBox, True)
        Me.FilterBodyAttribComboBox.Size = New System.Drawing.Size(126, 21)
        Me.FilterBodyAttribComboBox.TabIndex = 39
        '
        'FieldMappingsBindingSource1
        '
        Me.FieldMappingsBindingSource1.DataMember = "FieldMappings"
        Me.FieldMappingsBindingSource1.DataSource = Me.WebMail2ContactDataSet
        '
        'WebMail2ContactDataSet
        '
        Me.WebMail2ContactDataSet.DataSetName = "WebMail2ContactDataSet"
        Me.WebMail2ContactDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FilterBodyTextBox
        '
        Me.FilterBodyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "FilterBody", True))
        Me.HelpProvider1.SetHelpKeyword(Me.FilterBodyTextBox, "Settingupthefilter.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.FilterBodyTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.FilterBodyTextBox.Location = New System.Drawing.Point(109, 138)
        Me.FilterBodyTextBox.Name = "FilterBodyTextBox"
        Me.HelpProvider1.SetShowHelp(Me.FilterBodyTextBox, True)
        Me.FilterBodyTextBox.Size = New System.Drawing.Size(246, 20)
        Me.FilterBodyTextBox.TabIndex = 38
        '
        'ToEmailAttribComboBox
        '
        Me.ToEmailAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "ToEmailAttrib", True))
        Me.ToEmailAttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.ToEmailAttribComboBox, "Settingupthefilter.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.ToEmailAttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.ToEmailAttribComboBox.Items.AddRange(New Object() {"Match entire String", "Begining of Line", "Anywhere in string"})
        Me.ToEmailAttribComboBox.Location = New System.Drawing.Point(361, 111)
        Me.ToEmailAttribComboBox.Name = "ToEmailAttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.ToEmailAttribComboBox, True)
        Me.ToEmailAttribComboBox.Size = New System.Drawing.Size(126, 21)
        Me.ToEmailAttribComboBox.TabIndex = 35
        '
        'ToEmailTextBox
        '
        Me.ToEmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "ToEmail", True))
        Me.HelpProvider1.SetHelpKeyword(Me.ToEmailTextBox, "Settingupthefilter.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.ToEmailTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.ToEmailTextBox.Location = New System.Drawing.Point(109, 111)
        Me.ToEmailTextBox.Name = "ToEmailTextBox"
        Me.HelpProvider1.SetShowHelp(Me.ToEmailTextBox, True)
        Me.ToEmailTextBox.Size = New System.Drawing.Size(246, 20)
        Me.ToEmailTextBox.TabIndex = 34
        '
        'FromEmailAttribComboBox
        '
        Me.FromEmailAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "FromEmailAttrib", True))
        Me.FromEmailAttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.FromEmailAttribComboBox, "Settingupthefilter.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.FromEmailAttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.FromEmailAttribComboBox.Items.AddRange(New Object() {"Match entire String", "Begining of Line", "Anywhere in string"})
        Me.FromEmailAttribComboBox.Location = New System.Drawing.Point(361, 84)
        Me.FromEmailAttribComboBox.Name = "FromEmailAttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.FromEmailAttribComboBox, True)
        Me.FromEmailAttribComboBox.Size = New System.Drawing.Size(126, 21)
        Me.FromEmailAttribComboBox.TabIndex = 31
        '
        'SubjectAttribComboBox
        '
        Me.SubjectAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "SubjectAttrib", True))
        Me.SubjectAttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.SubjectAttribComboBox, "Settingupthefilter.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.SubjectAttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.SubjectAttribComboBox.Items.AddRange(New Object() {"Match entire String", "Begining of Line", "Anywhere in string"})
        Me.SubjectAttribComboBox.Location = New System.Drawing.Point(361, 55)
        Me.SubjectAttribComboBox.Name = "SubjectAttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.SubjectAttribComboBox, True)
        Me.SubjectAttribComboBox.Size = New System.Drawing.Size(126, 21)
        Me.SubjectAttribComboBox.TabIndex = 30
        '
        'SubjectTextBox
        '
        Me.SubjectTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "Subject", True))
        Me.HelpProvider1.SetHelpKeyword(Me.SubjectTextBox, "Settingupthefilter.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.SubjectTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider1.SetHelpString(Me.SubjectTextBox, "")
        Me.SubjectTextBox.Location = New System.Drawing.Point(109, 56)
        Me.SubjectTextBox.Name = "SubjectTextBox"
        Me.HelpProvider1.SetShowHelp(Me.SubjectTextBox, True)
        Me.SubjectTextBox.Size = New System.Drawing.Size(246, 20)
        Me.SubjectTextBox.TabIndex = 23
        '
        'FromEmailTextBox1
        '
        Me.FromEmailTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "FromEmail", True))
        Me.HelpProvider1.SetHelpKeyword(Me.FromEmailTextBox1, "Settingupthefilter.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.FromEmailTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.FromEmailTextBox1.Location = New System.Drawing.Point(109, 84)
        Me.FromEmailTextBox1.Name = "FromEmailTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.FromEmailTextBox1, True)
        Me.FromEmailTextBox1.Size = New System.Drawing.Size(246, 20)
        Me.FromEmailTextBox1.TabIndex = 22
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpKeyword(Me.Label1, "Settingupthefilter.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(25, 59)
        Me.Label1.Name = "Label1"
        Me.HelpProvider1.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Email Subject:"
        '
        'ToEmailNameTextBox
        '
        Me.ToEmailNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "ToEmailName", True))
        Me.ToEmailNameTextBox.Location = New System.Drawing.Point(100, 293)
        Me.ToEmailNameTextBox.Name = "ToEmailNameTextBox"
        Me.ToEmailNameTextBox.Size = New System.Drawing.Size(246, 20)
        Me.ToEmailNameTextBox.TabIndex = 36
        Me.ToEmailNameTextBox.Visible = False
        '
        'FromEmailNameAttribComboBox
        '
        Me.FromEmailNameAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "FromEmailNameAttrib", True))
        Me.FromEmailNameAttribComboBox.FormattingEnabled = True
        Me.FromEmailNameAttribComboBox.Items.AddRange(New Object() {"Match entire String", "Begining of Line", "Anywhere in string"})
        Me.FromEmailNameAttribComboBox.Location = New System.Drawing.Point(361, 252)
        Me.FromEmailNameAttribComboBox.Name = "FromEmailNameAttribComboBox"
        Me.FromEmailNameAttribComboBox.Size = New System.Drawing.Size(126, 21)
        Me.FromEmailNameAttribComboBox.TabIndex = 33
        Me.FromEmailNameAttribComboBox.Visible = False
        '
        'FromEmailNameTextBox
        '
        Me.FromEmailNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "FromEmailName", True))
        Me.FromEmailNameTextBox.Location = New System.Drawing.Point(109, 252)
        Me.FromEmailNameTextBox.Name = "FromEmailNameTextBox"
        Me.FromEmailNameTextBox.Size = New System.Drawing.Size(246, 20)
        Me.FromEmailNameTextBox.TabIndex = 32
        Me.FromEmailNameTextBox.Visible = False
        '
        'ToEmailNameAttribComboBox
        '
        Me.ToEmailNameAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "ToEmailNameAttrib", True))
        Me.ToEmailNameAttribComboBox.FormattingEnabled = True
        Me.ToEmailNameAttribComboBox.Items.AddRange(New Object() {"Match entire String", "Begining of Line", "Anywhere in string"})
        Me.ToEmailNameAttribComboBox.Location = New System.Drawing.Point(352, 293)
        Me.ToEmailNameAttribComboBox.Name = "ToEmailNameAttribComboBox"
        Me.ToEmailNameAttribComboBox.Size = New System.Drawing.Size(126, 21)
        Me.ToEmailNameAttribComboBox.TabIndex = 37
        Me.ToEmailNameAttribComboBox.Visible = False
        '
        'tabFolders
        '
        Me.tabFolders.AutoScroll = True
        Me.tabFolders.Controls.Add(Me.Label14)
        Me.tabFolders.Controls.Add(Me.TreeeMailFolderList)
        Me.tabFolders.Controls.Add(Me.Label2)
        Me.tabFolders.Controls.Add(Me.TreeFolderList)
        Me.HelpProvider1.SetHelpKeyword(Me.tabFolders, "Selectingfolders.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.tabFolders, System.Windows.Forms.HelpNavigator.Topic)
        Me.tabFolders.Location = New System.Drawing.Point(4, 22)
        Me.tabFolders.Name = "tabFolders"
        Me.HelpProvider1.SetShowHelp(Me.tabFolders, True)
        Me.tabFolders.Size = New System.Drawing.Size(589, 344)
        Me.tabFolders.TabIndex = 3
        Me.tabFolders.Text = "Folders"
        Me.tabFolders.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(11, 173)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(196, 13)
        Me.Label14.TabIndex = 44
        Me.Label14.Text = "Folder to move processed emails "
        '
        'TreeeMailFolderList
        '
        Me.TreeeMailFolderList.FullRowSelect = True
        Me.TreeeMailFolderList.HideSelection = False
        Me.TreeeMailFolderList.Location = New System.Drawing.Point(14, 189)
        Me.TreeeMailFolderList.Name = "TreeeMailFolderList"
        Me.TreeeMailFolderList.Size = New System.Drawing.Size(436, 145)
        Me.TreeeMailFolderList.TabIndex = 43
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 13)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Folder to save contacts "
        '
        'TreeFolderList
        '
        Me.TreeFolderList.FullRowSelect = True
        Me.TreeFolderList.HideSelection = False
        Me.TreeFolderList.Location = New System.Drawing.Point(14, 26)
        Me.TreeFolderList.Name = "TreeFolderList"
        Me.TreeFolderList.Size = New System.Drawing.Size(436, 132)
        Me.TreeFolderList.TabIndex = 39
        '
        'tabMainFields
        '
        Me.tabMainFields.AutoScroll = True
        Me.tabMainFields.Controls.Add(Me.Panel5)
        Me.tabMainFields.Controls.Add(Me.Panel4)
        Me.HelpProvider1.SetHelpKeyword(Me.tabMainFields, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.tabMainFields, System.Windows.Forms.HelpNavigator.Topic)
        Me.tabMainFields.Location = New System.Drawing.Point(4, 22)
        Me.tabMainFields.Name = "tabMainFields"
        Me.tabMainFields.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpProvider1.SetShowHelp(Me.tabMainFields, True)
        Me.tabMainFields.Size = New System.Drawing.Size(589, 344)
        Me.tabMainFields.TabIndex = 1
        Me.tabMainFields.Text = "Primary Data"
        Me.tabMainFields.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.SubjectMappedToComboBox)
        Me.Panel5.Controls.Add(Me.Label19)
        Me.HelpProvider1.SetHelpKeyword(Me.Panel5, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.Panel5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Panel5.Location = New System.Drawing.Point(23, 299)
        Me.Panel5.Name = "Panel5"
        Me.HelpProvider1.SetShowHelp(Me.Panel5, True)
        Me.Panel5.Size = New System.Drawing.Size(533, 40)
        Me.Panel5.TabIndex = 3
        '
        'SubjectMappedToComboBox
        '
        Me.SubjectMappedToComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "SubjectMappedTo", True))
        Me.SubjectMappedToComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SubjectMappedToComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.SubjectMappedToComboBox, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.SubjectMappedToComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.SubjectMappedToComboBox.Location = New System.Drawing.Point(157, 9)
        Me.SubjectMappedToComboBox.Name = "SubjectMappedToComboBox"
        Me.HelpProvider1.SetShowHelp(Me.SubjectMappedToComboBox, True)
        Me.SubjectMappedToComboBox.Size = New System.Drawing.Size(121, 21)
        Me.SubjectMappedToComboBox.TabIndex = 77
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpKeyword(Me.Label19, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.Label19, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label19.Location = New System.Drawing.Point(6, 12)
        Me.Label19.Name = "Label19"
        Me.HelpProvider1.SetShowHelp(Me.Label19, True)
        Me.Label19.Size = New System.Drawing.Size(145, 13)
        Me.Label19.TabIndex = 76
        Me.Label19.Text = "Map Subject of email to:"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.PDEOSText)
        Me.Panel4.Controls.Add(Me.CommentsEOSTextTextBox)
        Me.Panel4.Controls.Add(Me.PhoneEOSTextTextBox)
        Me.Panel4.Controls.Add(Me.ZipEOSTextTextBox)
        Me.Panel4.Controls.Add(Me.StateEOSTextTextBox)
        Me.Panel4.Controls.Add(Me.CityEOSTextTextBox)
        Me.Panel4.Controls.Add(Me.Address2EOSTextTextBox)
        Me.Panel4.Controls.Add(Me.Address1EOSTextTextBox)
        Me.Panel4.Controls.Add(Me.EMailAttribEOSTextTextBox)
        Me.Panel4.Controls.Add(Me.NameEOSTextTextBox)
        Me.Panel4.Controls.Add(Label21)
        Me.Panel4.Controls.Add(Label20)
        Me.Panel4.Controls.Add(Me.CommentsAttribComboBox)
        Me.Panel4.Controls.Add(Me.PhoneAttribComboBox)
        Me.Panel4.Controls.Add(Me.ZipAttribComboBox)
        Me.Panel4.Controls.Add(Me.StateAttribComboBox)
        Me.Panel4.Controls.Add(Me.CityAttribComboBox)
        Me.Panel4.Controls.Add(Me.Address2AttribComboBox)
        Me.Panel4.Controls.Add(Me.Address1AttribComboBox)
        Me.Panel4.Controls.Add(Me.EMailAttribComboBox)
        Me.Panel4.Controls.Add(Me.NameAttribComboBox)
        Me.Panel4.Controls.Add(Me.UseSenderEmailCheckBox)
        Me.Panel4.Controls.Add(EMailLabel)
        Me.Panel4.Controls.Add(Me.EMailTextBox)
        Me.Panel4.Controls.Add(Me.CommentsTextBox1)
        Me.Panel4.Controls.Add(Me.PhoneTextBox1)
        Me.Panel4.Controls.Add(Me.ZipTextBox1)
        Me.Panel4.Controls.Add(Me.StateTextBox1)
        Me.Panel4.Controls.Add(Me.CityTextBox1)
        Me.Panel4.Controls.Add(Me.Address2TextBox1)
        Me.Panel4.Controls.Add(Me.Address1TextBox1)
        Me.Panel4.Controls.Add(Me.NameTextBox1)
        Me.Panel4.Controls.Add(CommentsLabel)
        Me.Panel4.Controls.Add(PhoneLabel)
        Me.Panel4.Controls.Add(ZipLabel)
        Me.Panel4.Controls.Add(StateLabel)
        Me.Panel4.Controls.Add(CityLabel)
        Me.Panel4.Controls.Add(Address2Label)
        Me.Panel4.Controls.Add(Address1Label)
        Me.Panel4.Controls.Add(NameLabel)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.HelpProvider1.SetHelpKeyword(Me.Panel4, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.Panel4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Panel4.Location = New System.Drawing.Point(23, 3)
        Me.Panel4.Name = "Panel4"
        Me.HelpProvider1.SetShowHelp(Me.Panel4, True)
        Me.Panel4.Size = New System.Drawing.Size(533, 290)
        Me.Panel4.TabIndex = 2
        '
        'CommentsEOSTextTextBox
        '
        Me.CommentsEOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "CommentsEOSText", True))
        Me.HelpProvider1.SetHelpKeyword(Me.CommentsEOSTextTextBox, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.CommentsEOSTextTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.CommentsEOSTextTextBox.Location = New System.Drawing.Point(419, 213)
        Me.CommentsEOSTextTextBox.Name = "CommentsEOSTextTextBox"
        Me.HelpProvider1.SetShowHelp(Me.CommentsEOSTextTextBox, True)
        Me.CommentsEOSTextTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CommentsEOSTextTextBox.TabIndex = 113
        Me.CommentsEOSTextTextBox.Visible = False
        '
        'PhoneEOSTextTextBox
        '
        Me.PhoneEOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "PhoneEOSText", True))
        Me.HelpProvider1.SetHelpKeyword(Me.PhoneEOSTextTextBox, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.PhoneEOSTextTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.PhoneEOSTextTextBox.Location = New System.Drawing.Point(419, 189)
        Me.PhoneEOSTextTextBox.Name = "PhoneEOSTextTextBox"
        Me.HelpProvider1.SetShowHelp(Me.PhoneEOSTextTextBox, True)
        Me.PhoneEOSTextTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PhoneEOSTextTextBox.TabIndex = 112
        Me.PhoneEOSTextTextBox.Visible = False
        '
        'ZipEOSTextTextBox
        '
        Me.ZipEOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "ZipEOSText", True))
        Me.HelpProvider1.SetHelpKeyword(Me.ZipEOSTextTextBox, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.ZipEOSTextTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.ZipEOSTextTextBox.Location = New System.Drawing.Point(419, 165)
        Me.ZipEOSTextTextBox.Name = "ZipEOSTextTextBox"
        Me.HelpProvider1.SetShowHelp(Me.ZipEOSTextTextBox, True)
        Me.ZipEOSTextTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ZipEOSTextTextBox.TabIndex = 111
        Me.ZipEOSTextTextBox.Visible = False
        '
        'StateEOSTextTextBox
        '
        Me.StateEOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "StateEOSText", True))
        Me.HelpProvider1.SetHelpKeyword(Me.StateEOSTextTextBox, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.StateEOSTextTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.StateEOSTextTextBox.Location = New System.Drawing.Point(419, 139)
        Me.StateEOSTextTextBox.Name = "StateEOSTextTextBox"
        Me.HelpProvider1.SetShowHelp(Me.StateEOSTextTextBox, True)
        Me.StateEOSTextTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StateEOSTextTextBox.TabIndex = 110
        Me.StateEOSTextTextBox.Visible = False
        '
        'CityEOSTextTextBox
        '
        Me.CityEOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "CityEOSText", True))
        Me.HelpProvider1.SetHelpKeyword(Me.CityEOSTextTextBox, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.CityEOSTextTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.CityEOSTextTextBox.Location = New System.Drawing.Point(419, 116)
        Me.CityEOSTextTextBox.Name = "CityEOSTextTextBox"
        Me.HelpProvider1.SetShowHelp(Me.CityEOSTextTextBox, True)
        Me.CityEOSTextTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CityEOSTextTextBox.TabIndex = 109
        Me.CityEOSTextTextBox.Visible = False
        '
        'Address2EOSTextTextBox
        '
        Me.Address2EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "Address2EOSText", True))
        Me.HelpProvider1.SetHelpKeyword(Me.Address2EOSTextTextBox, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.Address2EOSTextTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Address2EOSTextTextBox.Location = New System.Drawing.Point(419, 89)
        Me.Address2EOSTextTextBox.Name = "Address2EOSTextTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Address2EOSTextTextBox, True)
        Me.Address2EOSTextTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Address2EOSTextTextBox.TabIndex = 108
        Me.Address2EOSTextTextBox.Visible = False
        '
        'Address1EOSTextTextBox
        '
        Me.Address1EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "Address1EOSText", True))
        Me.HelpProvider1.SetHelpKeyword(Me.Address1EOSTextTextBox, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.Address1EOSTextTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Address1EOSTextTextBox.Location = New System.Drawing.Point(419, 64)
        Me.Address1EOSTextTextBox.Name = "Address1EOSTextTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Address1EOSTextTextBox, True)
        Me.Address1EOSTextTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Address1EOSTextTextBox.TabIndex = 107
        Me.Address1EOSTextTextBox.Visible = False
        '
        'EMailAttribEOSTextTextBox
        '
        Me.EMailAttribEOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "eMailAttribEOSText", True))
        Me.HelpProvider1.SetHelpKeyword(Me.EMailAttribEOSTextTextBox, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.EMailAttribEOSTextTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.EMailAttribEOSTextTextBox.Location = New System.Drawing.Point(419, 239)
        Me.EMailAttribEOSTextTextBox.Name = "EMailAttribEOSTextTextBox"
        Me.HelpProvider1.SetShowHelp(Me.EMailAttribEOSTextTextBox, True)
        Me.EMailAttribEOSTextTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EMailAttribEOSTextTextBox.TabIndex = 106
        Me.EMailAttribEOSTextTextBox.Visible = False
        '
        'NameEOSTextTextBox
        '
        Me.NameEOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "NameEOSText", True))
        Me.HelpProvider1.SetHelpKeyword(Me.NameEOSTextTextBox, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.NameEOSTextTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.NameEOSTextTextBox.Location = New System.Drawing.Point(419, 39)
        Me.NameEOSTextTextBox.Name = "NameEOSTextTextBox"
        Me.HelpProvider1.SetShowHelp(Me.NameEOSTextTextBox, True)
        Me.NameEOSTextTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NameEOSTextTextBox.TabIndex = 105
        Me.NameEOSTextTextBox.Visible = False
        '
        'CommentsAttribComboBox
        '
        Me.CommentsAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "CommentsAttrib", True))
        Me.CommentsAttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CommentsAttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.CommentsAttribComboBox, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.CommentsAttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.CommentsAttribComboBox.Items.AddRange(New Object() {"End of Line", "Specific Text", "End of data"})
        Me.CommentsAttribComboBox.Location = New System.Drawing.Point(295, 213)
        Me.CommentsAttribComboBox.Name = "CommentsAttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.CommentsAttribComboBox, True)
        Me.CommentsAttribComboBox.Size = New System.Drawing.Size(121, 21)
        Me.CommentsAttribComboBox.TabIndex = 102
        '
        'PhoneAttribComboBox
        '
        Me.PhoneAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "PhoneAttrib", True))
        Me.PhoneAttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PhoneAttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.PhoneAttribComboBox, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.PhoneAttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.PhoneAttribComboBox.Items.AddRange(New Object() {"End of Line", "Specific Text", "End of data"})
        Me.PhoneAttribComboBox.Location = New System.Drawing.Point(295, 189)
        Me.PhoneAttribComboBox.Name = "PhoneAttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.PhoneAttribComboBox, True)
        Me.PhoneAttribComboBox.Size = New System.Drawing.Size(121, 21)
        Me.PhoneAttribComboBox.TabIndex = 101
        '
        'ZipAttribComboBox
        '
        Me.ZipAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "ZipAttrib", True))
        Me.ZipAttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ZipAttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.ZipAttribComboBox, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.ZipAttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.ZipAttribComboBox.Items.AddRange(New Object() {"End of Line", "Specific Text", "End of data"})
        Me.ZipAttribComboBox.Location = New System.Drawing.Point(295, 164)
        Me.ZipAttribComboBox.Name = "ZipAttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.ZipAttribComboBox, True)
        Me.ZipAttribComboBox.Size = New System.Drawing.Size(121, 21)
        Me.ZipAttribComboBox.TabIndex = 100
        '
        'StateAttribComboBox
        '
        Me.StateAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "StateAttrib", True))
        Me.StateAttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StateAttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.StateAttribComboBox, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.StateAttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.StateAttribComboBox.Items.AddRange(New Object() {"End of Line", "Specific Text", "End of data"})
        Me.StateAttribComboBox.Location = New System.Drawing.Point(295, 138)
        Me.StateAttribComboBox.Name = "StateAttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.StateAttribComboBox, True)
        Me.StateAttribComboBox.Size = New System.Drawing.Size(121, 21)
        Me.StateAttribComboBox.TabIndex = 99
        '
        'CityAttribComboBox
        '
        Me.CityAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "CityAttrib", True))
        Me.CityAttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CityAttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.CityAttribComboBox, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.CityAttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.CityAttribComboBox.Items.AddRange(New Object() {"End of Line", "Specific Text", "End of data"})
        Me.CityAttribComboBox.Location = New System.Drawing.Point(295, 113)
        Me.CityAttribComboBox.Name = "CityAttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.CityAttribComboBox, True)
        Me.CityAttribComboBox.Size = New System.Drawing.Size(121, 21)
        Me.CityAttribComboBox.TabIndex = 98
        '
        'Address2AttribComboBox
        '
        Me.Address2AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "Address2Attrib", True))
        Me.Address2AttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Address2AttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.Address2AttribComboBox, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.Address2AttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Address2AttribComboBox.Items.AddRange(New Object() {"End of Line", "Specific Text", "End of data"})
        Me.Address2AttribComboBox.Location = New System.Drawing.Point(295, 88)
        Me.Address2AttribComboBox.Name = "Address2AttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.Address2AttribComboBox, True)
        Me.Address2AttribComboBox.Size = New System.Drawing.Size(121, 21)
        Me.Address2AttribComboBox.TabIndex = 97
        '
        'Address1AttribComboBox
        '
        Me.Address1AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "Address1Attrib", True))
        Me.Address1AttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Address1AttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.Address1AttribComboBox, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.Address1AttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.Address1AttribComboBox.Items.AddRange(New Object() {"End of Line", "Specific Text", "End of data"})
        Me.Address1AttribComboBox.Location = New System.Drawing.Point(295, 64)
        Me.Address1AttribComboBox.Name = "Address1AttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.Address1AttribComboBox, True)
        Me.Address1AttribComboBox.Size = New System.Drawing.Size(121, 21)
        Me.Address1AttribComboBox.TabIndex = 96
        '
        'EMailAttribComboBox
        '
        Me.EMailAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "eMailAttrib", True))
        Me.EMailAttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EMailAttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.EMailAttribComboBox, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.EMailAttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.EMailAttribComboBox.Items.AddRange(New Object() {"End of Line", "Specific Text", "End of data"})
        Me.EMailAttribComboBox.Location = New System.Drawing.Point(295, 239)
        Me.EMailAttribComboBox.Name = "EMailAttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.EMailAttribComboBox, True)
        Me.EMailAttribComboBox.Size = New System.Drawing.Size(121, 21)
        Me.EMailAttribComboBox.TabIndex = 95
        '
        'NameAttribComboBox
        '
        Me.NameAttribComboBox.AutoCompleteCustomSource.AddRange(New String() {"End of Line", "End of Data", "Custom Text"})
        Me.NameAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "NameAttrib", True))
        Me.NameAttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NameAttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.NameAttribComboBox, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.NameAttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.NameAttribComboBox.Items.AddRange(New Object() {"End of Line", "Specific Text", "End of data"})
        Me.NameAttribComboBox.Location = New System.Drawing.Point(295, 39)
        Me.NameAttribComboBox.Name = "NameAttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.NameAttribComboBox, True)
        Me.NameAttribComboBox.Size = New System.Drawing.Size(121, 21)
        Me.NameAttribComboBox.TabIndex = 94
        '
        'UseSenderEmailCheckBox
        '
        Me.UseSenderEmailCheckBox.AutoSize = True
        Me.UseSenderEmailCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.FieldMappingsBindingSource1, "UseSenderEmail", True))
        Me.HelpProvider1.SetHelpKeyword(Me.UseSenderEmailCheckBox, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UseSenderEmailCheckBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider1.SetHelpString(Me.UseSenderEmailCheckBox, "")
        Me.UseSenderEmailCheckBox.Location = New System.Drawing.Point(73, 265)
        Me.UseSenderEmailCheckBox.Name = "UseSenderEmailCheckBox"
        Me.HelpProvider1.SetShowHelp(Me.UseSenderEmailCheckBox, True)
        Me.UseSenderEmailCheckBox.Size = New System.Drawing.Size(191, 17)
        Me.UseSenderEmailCheckBox.TabIndex = 93
        Me.UseSenderEmailCheckBox.Text = "Use Sender Email as email address"
        '
        'EMailTextBox
        '
        Me.EMailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "eMail", True))
        Me.HelpProvider1.SetHelpKeyword(Me.EMailTextBox, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.EMailTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.EMailTextBox.Location = New System.Drawing.Point(73, 239)
        Me.EMailTextBox.Name = "EMailTextBox"
        Me.HelpProvider1.SetShowHelp(Me.EMailTextBox, True)
        Me.EMailTextBox.Size = New System.Drawing.Size(216, 20)
        Me.EMailTextBox.TabIndex = 92
        '
        'CommentsTextBox1
        '
        Me.CommentsTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "Comments", True))
        Me.HelpProvider1.SetHelpKeyword(Me.CommentsTextBox1, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.CommentsTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CommentsTextBox1.Location = New System.Drawing.Point(73, 214)
        Me.CommentsTextBox1.Name = "CommentsTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.CommentsTextBox1, True)
        Me.CommentsTextBox1.Size = New System.Drawing.Size(216, 20)
        Me.CommentsTextBox1.TabIndex = 90
        '
        'PhoneTextBox1
        '
        Me.PhoneTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "Phone", True))
        Me.HelpProvider1.SetHelpKeyword(Me.PhoneTextBox1, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.PhoneTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.PhoneTextBox1.Location = New System.Drawing.Point(73, 189)
        Me.PhoneTextBox1.Name = "PhoneTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.PhoneTextBox1, True)
        Me.PhoneTextBox1.Size = New System.Drawing.Size(216, 20)
        Me.PhoneTextBox1.TabIndex = 89
        '
        'ZipTextBox1
        '
        Me.ZipTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "Zip", True))
        Me.HelpProvider1.SetHelpKeyword(Me.ZipTextBox1, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.ZipTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.ZipTextBox1.Location = New System.Drawing.Point(73, 164)
        Me.ZipTextBox1.Name = "ZipTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.ZipTextBox1, True)
        Me.ZipTextBox1.Size = New System.Drawing.Size(216, 20)
        Me.ZipTextBox1.TabIndex = 88
        '
        'StateTextBox1
        '
        Me.StateTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "State", True))
        Me.HelpProvider1.SetHelpKeyword(Me.StateTextBox1, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.StateTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.StateTextBox1.Location = New System.Drawing.Point(73, 139)
        Me.StateTextBox1.Name = "StateTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.StateTextBox1, True)
        Me.StateTextBox1.Size = New System.Drawing.Size(216, 20)
        Me.StateTextBox1.TabIndex = 87
        '
        'CityTextBox1
        '
        Me.CityTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "City", True))
        Me.HelpProvider1.SetHelpKeyword(Me.CityTextBox1, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.CityTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.CityTextBox1.Location = New System.Drawing.Point(73, 114)
        Me.CityTextBox1.Name = "CityTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.CityTextBox1, True)
        Me.CityTextBox1.Size = New System.Drawing.Size(216, 20)
        Me.CityTextBox1.TabIndex = 86
        '
        'Address2TextBox1
        '
        Me.Address2TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "Address2", True))
        Me.HelpProvider1.SetHelpKeyword(Me.Address2TextBox1, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.Address2TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Address2TextBox1.Location = New System.Drawing.Point(73, 89)
        Me.Address2TextBox1.Name = "Address2TextBox1"
        Me.HelpProvider1.SetShowHelp(Me.Address2TextBox1, True)
        Me.Address2TextBox1.Size = New System.Drawing.Size(216, 20)
        Me.Address2TextBox1.TabIndex = 85
        '
        'Address1TextBox1
        '
        Me.Address1TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "Address1", True))
        Me.HelpProvider1.SetHelpKeyword(Me.Address1TextBox1, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.Address1TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Address1TextBox1.Location = New System.Drawing.Point(73, 64)
        Me.Address1TextBox1.Name = "Address1TextBox1"
        Me.HelpProvider1.SetShowHelp(Me.Address1TextBox1, True)
        Me.Address1TextBox1.Size = New System.Drawing.Size(216, 20)
        Me.Address1TextBox1.TabIndex = 84
        '
        'NameTextBox1
        '
        Me.NameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "Name", True))
        Me.HelpProvider1.SetHelpKeyword(Me.NameTextBox1, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.NameTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider1.SetHelpString(Me.NameTextBox1, "")
        Me.NameTextBox1.Location = New System.Drawing.Point(73, 39)
        Me.NameTextBox1.Name = "NameTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.NameTextBox1, True)
        Me.NameTextBox1.Size = New System.Drawing.Size(216, 20)
        Me.NameTextBox1.TabIndex = 83
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpKeyword(Me.Label8, "Mapping_the_Fields_Primary.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.Label8, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label8.Location = New System.Drawing.Point(6, 5)
        Me.Label8.Name = "Label8"
        Me.HelpProvider1.SetShowHelp(Me.Label8, True)
        Me.Label8.Size = New System.Drawing.Size(191, 13)
        Me.Label8.TabIndex = 75
        Me.Label8.Text = "Address Fields in Email Message"
        '
        'tabOtherFields
        '
        Me.tabOtherFields.AutoScroll = True
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap0EOSTextTextBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap9EOSTextTextBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap8EOSTextTextBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap7EOSTextTextBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap6EOSTextTextBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap5EOSTextTextBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap4EOSTextTextBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap3EOSTextTextBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap2EOSTextTextBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap1EOSTextTextBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap0AttribComboBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap9AttribComboBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap8AttribComboBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap7AttribComboBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap6AttribComboBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap5AttribComboBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap4AttribComboBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap3AttribComboBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap2AttribComboBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap1AttribComboBox)
        Me.tabOtherFields.Controls.Add(Me.ODEOSText)
        Me.tabOtherFields.Controls.Add(Label24)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap0ComboBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap9ComboBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap8ComboBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap7ComboBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap6ComboBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap5ComboBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap4ComboBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap3ComboBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap2ComboBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldOutlookMap1ComboBox)
        Me.tabOtherFields.Controls.Add(Me.UserFieldName0TextBox1)
        Me.tabOtherFields.Controls.Add(Me.UserFieldName9TextBox1)
        Me.tabOtherFields.Controls.Add(Me.UserFieldName8TextBox1)
        Me.tabOtherFields.Controls.Add(Me.UserFieldName7TextBox1)
        Me.tabOtherFields.Controls.Add(Me.UserFieldName6TextBox1)
        Me.tabOtherFields.Controls.Add(Me.UserFieldName5TextBox1)
        Me.tabOtherFields.Controls.Add(Me.UserFieldName4TextBox1)
        Me.tabOtherFields.Controls.Add(Me.UserFieldName3TextBox1)
        Me.tabOtherFields.Controls.Add(Me.UserFieldName2TextBox1)
        Me.tabOtherFields.Controls.Add(Me.UserFieldName1TextBox1)
        Me.tabOtherFields.Controls.Add(Label13)
        Me.tabOtherFields.Controls.Add(Label12)
        Me.tabOtherFields.Controls.Add(Label11)
        Me.tabOtherFields.Controls.Add(Label10)
        Me.tabOtherFields.Controls.Add(Label9)
        Me.tabOtherFields.Controls.Add(Label7)
        Me.tabOtherFields.Controls.Add(Label6)
        Me.tabOtherFields.Controls.Add(Label5)
        Me.tabOtherFields.Controls.Add(Label4)
        Me.tabOtherFields.Controls.Add(UserFieldOutlookMap1Label)
        Me.tabOtherFields.Controls.Add(Label3)
        Me.tabOtherFields.Controls.Add(UserFieldName1Label)
        Me.HelpProvider1.SetHelpKeyword(Me.tabOtherFields, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.tabOtherFields, System.Windows.Forms.HelpNavigator.Topic)
        Me.tabOtherFields.Location = New System.Drawing.Point(4, 22)
        Me.tabOtherFields.Name = "tabOtherFields"
        Me.tabOtherFields.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpProvider1.SetShowHelp(Me.tabOtherFields, True)
        Me.tabOtherFields.Size = New System.Drawing.Size(589, 344)
        Me.tabOtherFields.TabIndex = 2
        Me.tabOtherFields.Text = "Other Data"
        Me.tabOtherFields.UseVisualStyleBackColor = True
        '
        'UserFieldOutlookMap0EOSTextTextBox
        '
        Me.UserFieldOutlookMap0EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap0EOSText", True))
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap0EOSTextTextBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap0EOSTextTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap0EOSTextTextBox.Location = New System.Drawing.Point(483, 295)
        Me.UserFieldOutlookMap0EOSTextTextBox.Name = "UserFieldOutlookMap0EOSTextTextBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap0EOSTextTextBox, True)
        Me.UserFieldOutlookMap0EOSTextTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UserFieldOutlookMap0EOSTextTextBox.TabIndex = 136
        Me.UserFieldOutlookMap0EOSTextTextBox.Visible = False
        '
        'UserFieldOutlookMap9EOSTextTextBox
        '
        Me.UserFieldOutlookMap9EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap9EOSText", True))
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap9EOSTextTextBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap9EOSTextTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap9EOSTextTextBox.Location = New System.Drawing.Point(483, 265)
        Me.UserFieldOutlookMap9EOSTextTextBox.Name = "UserFieldOutlookMap9EOSTextTextBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap9EOSTextTextBox, True)
        Me.UserFieldOutlookMap9EOSTextTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UserFieldOutlookMap9EOSTextTextBox.TabIndex = 135
        Me.UserFieldOutlookMap9EOSTextTextBox.Visible = False
        '
        'UserFieldOutlookMap8EOSTextTextBox
        '
        Me.UserFieldOutlookMap8EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap8EOSText", True))
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap8EOSTextTextBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap8EOSTextTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap8EOSTextTextBox.Location = New System.Drawing.Point(483, 239)
        Me.UserFieldOutlookMap8EOSTextTextBox.Name = "UserFieldOutlookMap8EOSTextTextBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap8EOSTextTextBox, True)
        Me.UserFieldOutlookMap8EOSTextTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UserFieldOutlookMap8EOSTextTextBox.TabIndex = 134
        Me.UserFieldOutlookMap8EOSTextTextBox.Visible = False
        '
        'UserFieldOutlookMap7EOSTextTextBox
        '
        Me.UserFieldOutlookMap7EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap7EOSText", True))
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap7EOSTextTextBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap7EOSTextTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap7EOSTextTextBox.Location = New System.Drawing.Point(483, 209)
        Me.UserFieldOutlookMap7EOSTextTextBox.Name = "UserFieldOutlookMap7EOSTextTextBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap7EOSTextTextBox, True)
        Me.UserFieldOutlookMap7EOSTextTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UserFieldOutlookMap7EOSTextTextBox.TabIndex = 133
        Me.UserFieldOutlookMap7EOSTextTextBox.Visible = False
        '
        'UserFieldOutlookMap6EOSTextTextBox
        '
        Me.UserFieldOutlookMap6EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap6EOSText", True))
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap6EOSTextTextBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap6EOSTextTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap6EOSTextTextBox.Location = New System.Drawing.Point(483, 180)
        Me.UserFieldOutlookMap6EOSTextTextBox.Name = "UserFieldOutlookMap6EOSTextTextBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap6EOSTextTextBox, True)
        Me.UserFieldOutlookMap6EOSTextTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UserFieldOutlookMap6EOSTextTextBox.TabIndex = 132
        Me.UserFieldOutlookMap6EOSTextTextBox.Visible = False
        '
        'UserFieldOutlookMap5EOSTextTextBox
        '
        Me.UserFieldOutlookMap5EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap5EOSText", True))
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap5EOSTextTextBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap5EOSTextTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap5EOSTextTextBox.Location = New System.Drawing.Point(483, 154)
        Me.UserFieldOutlookMap5EOSTextTextBox.Name = "UserFieldOutlookMap5EOSTextTextBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap5EOSTextTextBox, True)
        Me.UserFieldOutlookMap5EOSTextTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UserFieldOutlookMap5EOSTextTextBox.TabIndex = 131
        Me.UserFieldOutlookMap5EOSTextTextBox.Visible = False
        '
        'UserFieldOutlookMap4EOSTextTextBox
        '
        Me.UserFieldOutlookMap4EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap4EOSText", True))
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap4EOSTextTextBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap4EOSTextTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap4EOSTextTextBox.Location = New System.Drawing.Point(483, 126)
        Me.UserFieldOutlookMap4EOSTextTextBox.Name = "UserFieldOutlookMap4EOSTextTextBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap4EOSTextTextBox, True)
        Me.UserFieldOutlookMap4EOSTextTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UserFieldOutlookMap4EOSTextTextBox.TabIndex = 130
        Me.UserFieldOutlookMap4EOSTextTextBox.Visible = False
        '
        'UserFieldOutlookMap3EOSTextTextBox
        '
        Me.UserFieldOutlookMap3EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap3EOSText", True))
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap3EOSTextTextBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap3EOSTextTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap3EOSTextTextBox.Location = New System.Drawing.Point(483, 97)
        Me.UserFieldOutlookMap3EOSTextTextBox.Name = "UserFieldOutlookMap3EOSTextTextBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap3EOSTextTextBox, True)
        Me.UserFieldOutlookMap3EOSTextTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UserFieldOutlookMap3EOSTextTextBox.TabIndex = 129
        Me.UserFieldOutlookMap3EOSTextTextBox.Visible = False
        '
        'UserFieldOutlookMap2EOSTextTextBox
        '
        Me.UserFieldOutlookMap2EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap2EOSText", True))
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap2EOSTextTextBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap2EOSTextTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap2EOSTextTextBox.Location = New System.Drawing.Point(483, 69)
        Me.UserFieldOutlookMap2EOSTextTextBox.Name = "UserFieldOutlookMap2EOSTextTextBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap2EOSTextTextBox, True)
        Me.UserFieldOutlookMap2EOSTextTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UserFieldOutlookMap2EOSTextTextBox.TabIndex = 128
        Me.UserFieldOutlookMap2EOSTextTextBox.Visible = False
        '
        'UserFieldOutlookMap1EOSTextTextBox
        '
        Me.UserFieldOutlookMap1EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap1EOSText", True))
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap1EOSTextTextBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap1EOSTextTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap1EOSTextTextBox.Location = New System.Drawing.Point(483, 41)
        Me.UserFieldOutlookMap1EOSTextTextBox.Name = "UserFieldOutlookMap1EOSTextTextBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap1EOSTextTextBox, True)
        Me.UserFieldOutlookMap1EOSTextTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UserFieldOutlookMap1EOSTextTextBox.TabIndex = 127
        Me.UserFieldOutlookMap1EOSTextTextBox.Visible = False
        '
        'UserFieldOutlookMap0AttribComboBox
        '
        Me.UserFieldOutlookMap0AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap0Attrib", True))
        Me.UserFieldOutlookMap0AttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap0AttribComboBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap0AttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap0AttribComboBox.Items.AddRange(New Object() {"End of Line", "Specific Text", "End of data"})
        Me.UserFieldOutlookMap0AttribComboBox.Location = New System.Drawing.Point(356, 294)
        Me.UserFieldOutlookMap0AttribComboBox.Name = "UserFieldOutlookMap0AttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap0AttribComboBox, True)
        Me.UserFieldOutlookMap0AttribComboBox.Size = New System.Drawing.Size(121, 21)
        Me.UserFieldOutlookMap0AttribComboBox.TabIndex = 126
        '
        'UserFieldOutlookMap9AttribComboBox
        '
        Me.UserFieldOutlookMap9AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap9Attrib", True))
        Me.UserFieldOutlookMap9AttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap9AttribComboBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap9AttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap9AttribComboBox.Items.AddRange(New Object() {"End of Line", "Specific Text", "End of data"})
        Me.UserFieldOutlookMap9AttribComboBox.Location = New System.Drawing.Point(356, 266)
        Me.UserFieldOutlookMap9AttribComboBox.Name = "UserFieldOutlookMap9AttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap9AttribComboBox, True)
        Me.UserFieldOutlookMap9AttribComboBox.Size = New System.Drawing.Size(121, 21)
        Me.UserFieldOutlookMap9AttribComboBox.TabIndex = 125
        '
        'UserFieldOutlookMap8AttribComboBox
        '
        Me.UserFieldOutlookMap8AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap8Attrib", True))
        Me.UserFieldOutlookMap8AttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap8AttribComboBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap8AttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap8AttribComboBox.Items.AddRange(New Object() {"End of Line", "Specific Text", "End of data"})
        Me.UserFieldOutlookMap8AttribComboBox.Location = New System.Drawing.Point(356, 238)
        Me.UserFieldOutlookMap8AttribComboBox.Name = "UserFieldOutlookMap8AttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap8AttribComboBox, True)
        Me.UserFieldOutlookMap8AttribComboBox.Size = New System.Drawing.Size(121, 21)
        Me.UserFieldOutlookMap8AttribComboBox.TabIndex = 124
        '
        'UserFieldOutlookMap7AttribComboBox
        '
        Me.UserFieldOutlookMap7AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap7Attrib", True))
        Me.UserFieldOutlookMap7AttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap7AttribComboBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap7AttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap7AttribComboBox.Items.AddRange(New Object() {"End of Line", "Specific Text", "End of data"})
        Me.UserFieldOutlookMap7AttribComboBox.Location = New System.Drawing.Point(356, 209)
        Me.UserFieldOutlookMap7AttribComboBox.Name = "UserFieldOutlookMap7AttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap7AttribComboBox, True)
        Me.UserFieldOutlookMap7AttribComboBox.Size = New System.Drawing.Size(121, 21)
        Me.UserFieldOutlookMap7AttribComboBox.TabIndex = 123
        '
        'UserFieldOutlookMap6AttribComboBox
        '
        Me.UserFieldOutlookMap6AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap6Attrib", True))
        Me.UserFieldOutlookMap6AttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap6AttribComboBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap6AttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap6AttribComboBox.Items.AddRange(New Object() {"End of Line", "Specific Text", "End of data"})
        Me.UserFieldOutlookMap6AttribComboBox.Location = New System.Drawing.Point(356, 182)
        Me.UserFieldOutlookMap6AttribComboBox.Name = "UserFieldOutlookMap6AttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap6AttribComboBox, True)
        Me.UserFieldOutlookMap6AttribComboBox.Size = New System.Drawing.Size(121, 21)
        Me.UserFieldOutlookMap6AttribComboBox.TabIndex = 122
        '
        'UserFieldOutlookMap5AttribComboBox
        '
        Me.UserFieldOutlookMap5AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap5Attrib", True))
        Me.UserFieldOutlookMap5AttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap5AttribComboBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap5AttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap5AttribComboBox.Items.AddRange(New Object() {"End of Line", "Specific Text", "End of data"})
        Me.UserFieldOutlookMap5AttribComboBox.Location = New System.Drawing.Point(356, 153)
        Me.UserFieldOutlookMap5AttribComboBox.Name = "UserFieldOutlookMap5AttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap5AttribComboBox, True)
        Me.UserFieldOutlookMap5AttribComboBox.Size = New System.Drawing.Size(121, 21)
        Me.UserFieldOutlookMap5AttribComboBox.TabIndex = 121
        '
        'UserFieldOutlookMap4AttribComboBox
        '
        Me.UserFieldOutlookMap4AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap4Attrib", True))
        Me.UserFieldOutlookMap4AttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap4AttribComboBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap4AttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap4AttribComboBox.Items.AddRange(New Object() {"End of Line", "Specific Text", "End of data"})
        Me.UserFieldOutlookMap4AttribComboBox.Location = New System.Drawing.Point(356, 125)
        Me.UserFieldOutlookMap4AttribComboBox.Name = "UserFieldOutlookMap4AttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap4AttribComboBox, True)
        Me.UserFieldOutlookMap4AttribComboBox.Size = New System.Drawing.Size(121, 21)
        Me.UserFieldOutlookMap4AttribComboBox.TabIndex = 120
        '
        'UserFieldOutlookMap3AttribComboBox
        '
        Me.UserFieldOutlookMap3AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap3Attrib", True))
        Me.UserFieldOutlookMap3AttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap3AttribComboBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap3AttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap3AttribComboBox.Items.AddRange(New Object() {"End of Line", "Specific Text", "End of data"})
        Me.UserFieldOutlookMap3AttribComboBox.Location = New System.Drawing.Point(356, 97)
        Me.UserFieldOutlookMap3AttribComboBox.Name = "UserFieldOutlookMap3AttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap3AttribComboBox, True)
        Me.UserFieldOutlookMap3AttribComboBox.Size = New System.Drawing.Size(121, 21)
        Me.UserFieldOutlookMap3AttribComboBox.TabIndex = 119
        '
        'UserFieldOutlookMap2AttribComboBox
        '
        Me.UserFieldOutlookMap2AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap2Attrib", True))
        Me.UserFieldOutlookMap2AttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap2AttribComboBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap2AttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap2AttribComboBox.Items.AddRange(New Object() {"End of Line", "Specific Text", "End of data"})
        Me.UserFieldOutlookMap2AttribComboBox.Location = New System.Drawing.Point(356, 70)
        Me.UserFieldOutlookMap2AttribComboBox.Name = "UserFieldOutlookMap2AttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap2AttribComboBox, True)
        Me.UserFieldOutlookMap2AttribComboBox.Size = New System.Drawing.Size(121, 21)
        Me.UserFieldOutlookMap2AttribComboBox.TabIndex = 118
        '
        'UserFieldOutlookMap1AttribComboBox
        '
        Me.UserFieldOutlookMap1AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap1Attrib", True))
        Me.UserFieldOutlookMap1AttribComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap1AttribComboBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap1AttribComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap1AttribComboBox.Items.AddRange(New Object() {"End of Line", "Specific Text", "End of data"})
        Me.UserFieldOutlookMap1AttribComboBox.Location = New System.Drawing.Point(356, 41)
        Me.UserFieldOutlookMap1AttribComboBox.Name = "UserFieldOutlookMap1AttribComboBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap1AttribComboBox, True)
        Me.UserFieldOutlookMap1AttribComboBox.Size = New System.Drawing.Size(121, 21)
        Me.UserFieldOutlookMap1AttribComboBox.TabIndex = 117
        '
        'UserFieldOutlookMap0ComboBox
        '
        Me.UserFieldOutlookMap0ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap0", True))
        Me.UserFieldOutlookMap0ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap0ComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap0ComboBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap0ComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap0ComboBox.Location = New System.Drawing.Point(224, 293)
        Me.UserFieldOutlookMap0ComboBox.Name = "UserFieldOutlookMap0ComboBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap0ComboBox, True)
        Me.UserFieldOutlookMap0ComboBox.Size = New System.Drawing.Size(121, 21)
        Me.UserFieldOutlookMap0ComboBox.TabIndex = 69
        '
        'UserFieldOutlookMap9ComboBox
        '
        Me.UserFieldOutlookMap9ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap9", True))
        Me.UserFieldOutlookMap9ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap9ComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap9ComboBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap9ComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap9ComboBox.Location = New System.Drawing.Point(224, 265)
        Me.UserFieldOutlookMap9ComboBox.Name = "UserFieldOutlookMap9ComboBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap9ComboBox, True)
        Me.UserFieldOutlookMap9ComboBox.Size = New System.Drawing.Size(121, 21)
        Me.UserFieldOutlookMap9ComboBox.TabIndex = 68
        '
        'UserFieldOutlookMap8ComboBox
        '
        Me.UserFieldOutlookMap8ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap8", True))
        Me.UserFieldOutlookMap8ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap8ComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap8ComboBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap8ComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap8ComboBox.Location = New System.Drawing.Point(224, 238)
        Me.UserFieldOutlookMap8ComboBox.Name = "UserFieldOutlookMap8ComboBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap8ComboBox, True)
        Me.UserFieldOutlookMap8ComboBox.Size = New System.Drawing.Size(121, 21)
        Me.UserFieldOutlookMap8ComboBox.TabIndex = 67
        '
        'UserFieldOutlookMap7ComboBox
        '
        Me.UserFieldOutlookMap7ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap7", True))
        Me.UserFieldOutlookMap7ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap7ComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap7ComboBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap7ComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap7ComboBox.Location = New System.Drawing.Point(224, 209)
        Me.UserFieldOutlookMap7ComboBox.Name = "UserFieldOutlookMap7ComboBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap7ComboBox, True)
        Me.UserFieldOutlookMap7ComboBox.Size = New System.Drawing.Size(121, 21)
        Me.UserFieldOutlookMap7ComboBox.TabIndex = 66
        '
        'UserFieldOutlookMap6ComboBox
        '
        Me.UserFieldOutlookMap6ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap6", True))
        Me.UserFieldOutlookMap6ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap6ComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap6ComboBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap6ComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap6ComboBox.Location = New System.Drawing.Point(224, 182)
        Me.UserFieldOutlookMap6ComboBox.Name = "UserFieldOutlookMap6ComboBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap6ComboBox, True)
        Me.UserFieldOutlookMap6ComboBox.Size = New System.Drawing.Size(121, 21)
        Me.UserFieldOutlookMap6ComboBox.TabIndex = 65
        '
        'UserFieldOutlookMap5ComboBox
        '
        Me.UserFieldOutlookMap5ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap5", True))
        Me.UserFieldOutlookMap5ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap5ComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap5ComboBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap5ComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap5ComboBox.Location = New System.Drawing.Point(224, 153)
        Me.UserFieldOutlookMap5ComboBox.Name = "UserFieldOutlookMap5ComboBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap5ComboBox, True)
        Me.UserFieldOutlookMap5ComboBox.Size = New System.Drawing.Size(121, 21)
        Me.UserFieldOutlookMap5ComboBox.TabIndex = 64
        '
        'UserFieldOutlookMap4ComboBox
        '
        Me.UserFieldOutlookMap4ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap4", True))
        Me.UserFieldOutlookMap4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap4ComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap4ComboBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap4ComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap4ComboBox.Location = New System.Drawing.Point(224, 125)
        Me.UserFieldOutlookMap4ComboBox.Name = "UserFieldOutlookMap4ComboBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap4ComboBox, True)
        Me.UserFieldOutlookMap4ComboBox.Size = New System.Drawing.Size(121, 21)
        Me.UserFieldOutlookMap4ComboBox.TabIndex = 63
        '
        'UserFieldOutlookMap3ComboBox
        '
        Me.UserFieldOutlookMap3ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap3", True))
        Me.UserFieldOutlookMap3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap3ComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap3ComboBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap3ComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap3ComboBox.Location = New System.Drawing.Point(224, 97)
        Me.UserFieldOutlookMap3ComboBox.Name = "UserFieldOutlookMap3ComboBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap3ComboBox, True)
        Me.UserFieldOutlookMap3ComboBox.Size = New System.Drawing.Size(121, 21)
        Me.UserFieldOutlookMap3ComboBox.TabIndex = 62
        '
        'UserFieldOutlookMap2ComboBox
        '
        Me.UserFieldOutlookMap2ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap2", True))
        Me.UserFieldOutlookMap2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap2ComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap2ComboBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap2ComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap2ComboBox.Location = New System.Drawing.Point(224, 69)
        Me.UserFieldOutlookMap2ComboBox.Name = "UserFieldOutlookMap2ComboBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap2ComboBox, True)
        Me.UserFieldOutlookMap2ComboBox.Size = New System.Drawing.Size(121, 21)
        Me.UserFieldOutlookMap2ComboBox.TabIndex = 61
        '
        'UserFieldOutlookMap1ComboBox
        '
        Me.UserFieldOutlookMap1ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap1", True))
        Me.UserFieldOutlookMap1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap1ComboBox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldOutlookMap1ComboBox, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldOutlookMap1ComboBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldOutlookMap1ComboBox.Location = New System.Drawing.Point(224, 42)
        Me.UserFieldOutlookMap1ComboBox.Name = "UserFieldOutlookMap1ComboBox"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldOutlookMap1ComboBox, True)
        Me.UserFieldOutlookMap1ComboBox.Size = New System.Drawing.Size(121, 21)
        Me.UserFieldOutlookMap1ComboBox.TabIndex = 60
        '
        'UserFieldName0TextBox1
        '
        Me.UserFieldName0TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldName0", True))
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldName0TextBox1, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldName0TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldName0TextBox1.Location = New System.Drawing.Point(107, 294)
        Me.UserFieldName0TextBox1.Name = "UserFieldName0TextBox1"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldName0TextBox1, True)
        Me.UserFieldName0TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.UserFieldName0TextBox1.TabIndex = 59
        '
        'UserFieldName9TextBox1
        '
        Me.UserFieldName9TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldName9", True))
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldName9TextBox1, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldName9TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldName9TextBox1.Location = New System.Drawing.Point(107, 266)
        Me.UserFieldName9TextBox1.Name = "UserFieldName9TextBox1"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldName9TextBox1, True)
        Me.UserFieldName9TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.UserFieldName9TextBox1.TabIndex = 58
        '
        'UserFieldName8TextBox1
        '
        Me.UserFieldName8TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldName8", True))
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldName8TextBox1, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldName8TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldName8TextBox1.Location = New System.Drawing.Point(107, 238)
        Me.UserFieldName8TextBox1.Name = "UserFieldName8TextBox1"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldName8TextBox1, True)
        Me.UserFieldName8TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.UserFieldName8TextBox1.TabIndex = 57
        '
        'UserFieldName7TextBox1
        '
        Me.UserFieldName7TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldName7", True))
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldName7TextBox1, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldName7TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldName7TextBox1.Location = New System.Drawing.Point(107, 210)
        Me.UserFieldName7TextBox1.Name = "UserFieldName7TextBox1"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldName7TextBox1, True)
        Me.UserFieldName7TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.UserFieldName7TextBox1.TabIndex = 56
        '
        'UserFieldName6TextBox1
        '
        Me.UserFieldName6TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldName6", True))
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldName6TextBox1, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldName6TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldName6TextBox1.Location = New System.Drawing.Point(107, 182)
        Me.UserFieldName6TextBox1.Name = "UserFieldName6TextBox1"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldName6TextBox1, True)
        Me.UserFieldName6TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.UserFieldName6TextBox1.TabIndex = 55
        '
        'UserFieldName5TextBox1
        '
        Me.UserFieldName5TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldName5", True))
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldName5TextBox1, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldName5TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldName5TextBox1.Location = New System.Drawing.Point(107, 154)
        Me.UserFieldName5TextBox1.Name = "UserFieldName5TextBox1"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldName5TextBox1, True)
        Me.UserFieldName5TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.UserFieldName5TextBox1.TabIndex = 54
        '
        'UserFieldName4TextBox1
        '
        Me.UserFieldName4TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldName4", True))
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldName4TextBox1, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldName4TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldName4TextBox1.Location = New System.Drawing.Point(107, 126)
        Me.UserFieldName4TextBox1.Name = "UserFieldName4TextBox1"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldName4TextBox1, True)
        Me.UserFieldName4TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.UserFieldName4TextBox1.TabIndex = 53
        '
        'UserFieldName3TextBox1
        '
        Me.UserFieldName3TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldName3", True))
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldName3TextBox1, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldName3TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldName3TextBox1.Location = New System.Drawing.Point(107, 98)
        Me.UserFieldName3TextBox1.Name = "UserFieldName3TextBox1"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldName3TextBox1, True)
        Me.UserFieldName3TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.UserFieldName3TextBox1.TabIndex = 52
        '
        'UserFieldName2TextBox1
        '
        Me.UserFieldName2TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldName2", True))
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldName2TextBox1, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldName2TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldName2TextBox1.Location = New System.Drawing.Point(107, 70)
        Me.UserFieldName2TextBox1.Name = "UserFieldName2TextBox1"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldName2TextBox1, True)
        Me.UserFieldName2TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.UserFieldName2TextBox1.TabIndex = 51
        '
        'UserFieldName1TextBox1
        '
        Me.UserFieldName1TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldName1", True))
        Me.HelpProvider1.SetHelpKeyword(Me.UserFieldName1TextBox1, "Mapping_the_Fields_Other.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.UserFieldName1TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.UserFieldName1TextBox1.Location = New System.Drawing.Point(107, 42)
        Me.UserFieldName1TextBox1.Name = "UserFieldName1TextBox1"
        Me.HelpProvider1.SetShowHelp(Me.UserFieldName1TextBox1, True)
        Me.UserFieldName1TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.UserFieldName1TextBox1.TabIndex = 50
        '
        'TabRegister
        '
        Me.TabRegister.Controls.Add(Me.Button1)
        Me.TabRegister.Controls.Add(Me.lblTrialDaysLeft)
        Me.TabRegister.Controls.Add(Me.TBMI)
        Me.TabRegister.Controls.Add(Me.Label15)
        Me.TabRegister.Controls.Add(Me.TBRegCode)
        Me.TabRegister.Controls.Add(Me.Label22)
        Me.TabRegister.Controls.Add(Me.TBEmail)
        Me.TabRegister.Controls.Add(Me.Label23)
        Me.TabRegister.Controls.Add(Me.TBLName)
        Me.TabRegister.Controls.Add(Me.Label25)
        Me.TabRegister.Controls.Add(Me.TBFname)
        Me.TabRegister.Controls.Add(Me.Label26)
        Me.TabRegister.Location = New System.Drawing.Point(4, 22)
        Me.TabRegister.Name = "TabRegister"
        Me.TabRegister.Padding = New System.Windows.Forms.Padding(3)
        Me.TabRegister.Size = New System.Drawing.Size(589, 344)
        Me.TabRegister.TabIndex = 4
        Me.TabRegister.Text = "Registration"
        Me.TabRegister.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.Location = New System.Drawing.Point(270, 186)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(114, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Submit Registration "
        '
        'lblTrialDaysLeft
        '
        Me.lblTrialDaysLeft.AutoSize = True
        Me.lblTrialDaysLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrialDaysLeft.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblTrialDaysLeft.Location = New System.Drawing.Point(104, 13)
        Me.lblTrialDaysLeft.Name = "lblTrialDaysLeft"
        Me.lblTrialDaysLeft.Size = New System.Drawing.Size(0, 20)
        Me.lblTrialDaysLeft.TabIndex = 25
        '
        'TBMI
        '
        Me.TBMI.Location = New System.Drawing.Point(108, 75)
        Me.TBMI.Name = "TBMI"
        Me.TBMI.Size = New System.Drawing.Size(286, 20)
        Me.TBMI.TabIndex = 24
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(34, 78)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(68, 13)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "Middle Initial:"
        '
        'TBRegCode
        '
        Me.TBRegCode.Location = New System.Drawing.Point(108, 150)
        Me.TBRegCode.Name = "TBRegCode"
        Me.TBRegCode.Size = New System.Drawing.Size(286, 20)
        Me.TBRegCode.TabIndex = 22
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(8, 153)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(94, 13)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "Registration Code:"
        '
        'TBEmail
        '
        Me.TBEmail.Location = New System.Drawing.Point(108, 124)
        Me.TBEmail.Name = "TBEmail"
        Me.TBEmail.Size = New System.Drawing.Size(286, 20)
        Me.TBEmail.TabIndex = 20
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(67, 127)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(35, 13)
        Me.Label23.TabIndex = 19
        Me.Label23.Text = "Email:"
        '
        'TBLName
        '
        Me.TBLName.Location = New System.Drawing.Point(108, 98)
        Me.TBLName.Name = "TBLName"
        Me.TBLName.Size = New System.Drawing.Size(286, 20)
        Me.TBLName.TabIndex = 18
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(44, 101)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(58, 13)
        Me.Label25.TabIndex = 17
        Me.Label25.Text = "Last Name"
        '
        'TBFname
        '
        Me.TBFname.Location = New System.Drawing.Point(108, 49)
        Me.TBFname.Name = "TBFname"
        Me.TBFname.Size = New System.Drawing.Size(286, 20)
        Me.TBFname.TabIndex = 16
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(42, 52)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(60, 13)
        Me.Label26.TabIndex = 15
        Me.Label26.Text = "First Name:"
        '
        'ContactFolderEntryIDTextBox
        '
        Me.ContactFolderEntryIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "ContactFolderEntryID", True))
        Me.ContactFolderEntryIDTextBox.Location = New System.Drawing.Point(678, 24)
        Me.ContactFolderEntryIDTextBox.Name = "ContactFolderEntryIDTextBox"
        Me.ContactFolderEntryIDTextBox.Size = New System.Drawing.Size(126, 20)
        Me.ContactFolderEntryIDTextBox.TabIndex = 23
        '
        'ContactFolderStoreIDTextBox
        '
        Me.ContactFolderStoreIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "ContactFolderStoreID", True))
        Me.ContactFolderStoreIDTextBox.Location = New System.Drawing.Point(255, 486)
        Me.ContactFolderStoreIDTextBox.Name = "ContactFolderStoreIDTextBox"
        Me.ContactFolderStoreIDTextBox.Size = New System.Drawing.Size(110, 20)
        Me.ContactFolderStoreIDTextBox.TabIndex = 24
        '
        'lbContactStoreIDs
        '
        Me.lbContactStoreIDs.FormattingEnabled = True
        Me.lbContactStoreIDs.Location = New System.Drawing.Point(755, 99)
        Me.lbContactStoreIDs.Name = "lbContactStoreIDs"
        Me.lbContactStoreIDs.Size = New System.Drawing.Size(143, 329)
        Me.lbContactStoreIDs.TabIndex = 18
        '
        'lbContactEntryIDs
        '
        Me.lbContactEntryIDs.FormattingEnabled = True
        Me.lbContactEntryIDs.Location = New System.Drawing.Point(678, 102)
        Me.lbContactEntryIDs.Name = "lbContactEntryIDs"
        Me.lbContactEntryIDs.Size = New System.Drawing.Size(169, 329)
        Me.lbContactEntryIDs.TabIndex = 17
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(475, 404)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 24
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'EMailFolderEntryIDTextBox
        '
        Me.EMailFolderEntryIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "eMailFolderEntryID", True))
        Me.EMailFolderEntryIDTextBox.Location = New System.Drawing.Point(696, 3)
        Me.EMailFolderEntryIDTextBox.Name = "EMailFolderEntryIDTextBox"
        Me.EMailFolderEntryIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EMailFolderEntryIDTextBox.TabIndex = 28
        '
        'EMailFolderStoreIDTextBox
        '
        Me.EMailFolderStoreIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "eMailFolderStoreID", True))
        Me.EMailFolderStoreIDTextBox.Location = New System.Drawing.Point(161, 486)
        Me.EMailFolderStoreIDTextBox.Name = "EMailFolderStoreIDTextBox"
        Me.EMailFolderStoreIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EMailFolderStoreIDTextBox.TabIndex = 29
        '
        'lbeMailStoreIDs
        '
        Me.lbeMailStoreIDs.FormattingEnabled = True
        Me.lbeMailStoreIDs.Location = New System.Drawing.Point(-3, 494)
        Me.lbeMailStoreIDs.Name = "lbeMailStoreIDs"
        Me.lbeMailStoreIDs.Size = New System.Drawing.Size(34, 17)
        Me.lbeMailStoreIDs.TabIndex = 31
        '
        'lbeMailEntryIds
        '
        Me.lbeMailEntryIds.FormattingEnabled = True
        Me.lbeMailEntryIds.Location = New System.Drawing.Point(-3, 515)
        Me.lbeMailEntryIds.Name = "lbeMailEntryIds"
        Me.lbeMailEntryIds.Size = New System.Drawing.Size(34, 17)
        Me.lbeMailEntryIds.TabIndex = 30
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.BindingNavigatorAddNewItem1
        Me.BindingNavigator1.BindingSource = Me.FieldMappingsBindingSource1
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.None
        Me.HelpProvider1.SetHelpKeyword(Me.BindingNavigator1, "Navigation.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.BindingNavigator1, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider1.SetHelpString(Me.BindingNavigator1, "5")
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.BindingNavigatorAddNewItem1, Me.BindingNavigatorDeleteItem1, Me.SaveToolStripButton, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.SeekToolStripTextBox1, Me.ToolStripButton1})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 2)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem1
        Me.HelpProvider1.SetShowHelp(Me.BindingNavigator1, True)
        Me.BindingNavigator1.Size = New System.Drawing.Size(626, 25)
        Me.BindingNavigator1.TabIndex = 34
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem1
        '
        Me.BindingNavigatorAddNewItem1.Image = CType(ResourceManager.GetObject("BindingNavigatorAddNewItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        Me.BindingNavigatorAddNewItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem1.Size = New System.Drawing.Size(79, 22)
        Me.BindingNavigatorAddNewItem1.Text = "Add Profile"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem1.Text = "of {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Image = CType(ResourceManager.GetObject("BindingNavigatorMoveFirstItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem1.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Image = CType(ResourceManager.GetObject("BindingNavigatorMovePreviousItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem1.Text = "Move previous"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Image = CType(ResourceManager.GetObject("BindingNavigatorMoveNextItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem1.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Image = CType(ResourceManager.GetObject("BindingNavigatorMoveLastItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem1.Text = "Move last"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorDeleteItem1
        '
        Me.BindingNavigatorDeleteItem1.Image = CType(ResourceManager.GetObject("BindingNavigatorDeleteItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        Me.BindingNavigatorDeleteItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem1.Size = New System.Drawing.Size(91, 22)
        Me.BindingNavigatorDeleteItem1.Text = "Delete Profile"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.Image = CType(ResourceManager.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(51, 22)
        Me.SaveToolStripButton.Text = "&Save"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(64, 22)
        Me.ToolStripLabel1.Text = "Find Profile:"
        '
        'SeekToolStripTextBox1
        '
        Me.SeekToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeekToolStripTextBox1.Name = "SeekToolStripTextBox1"
        Me.SeekToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.Edit_UndoHS
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Tag = ""
        Me.ToolStripButton1.Text = "Clear Find"
        '
        'ProfileNameTextBox
        '
        Me.ProfileNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "ProfileName", True))
        Me.ProfileNameTextBox.Location = New System.Drawing.Point(405, 33)
        Me.ProfileNameTextBox.Name = "ProfileNameTextBox"
        Me.ProfileNameTextBox.Size = New System.Drawing.Size(203, 20)
        Me.ProfileNameTextBox.TabIndex = 35
        '
        'lbeMailNames
        '
        Me.lbeMailNames.FormattingEnabled = True
        Me.lbeMailNames.Location = New System.Drawing.Point(678, 40)
        Me.lbeMailNames.Name = "lbeMailNames"
        Me.lbeMailNames.Size = New System.Drawing.Size(88, 43)
        Me.lbeMailNames.TabIndex = 36
        '
        'ContactFolderNameTextBox
        '
        Me.ContactFolderNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "ContactFolderName", True))
        Me.ContactFolderNameTextBox.Location = New System.Drawing.Point(219, 460)
        Me.ContactFolderNameTextBox.Name = "ContactFolderNameTextBox"
        Me.ContactFolderNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ContactFolderNameTextBox.TabIndex = 47
        '
        'EMailFolderNameTextBox
        '
        Me.EMailFolderNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "eMailFolderName", True))
        Me.EMailFolderNameTextBox.Location = New System.Drawing.Point(135, 468)
        Me.EMailFolderNameTextBox.Name = "EMailFolderNameTextBox"
        Me.EMailFolderNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EMailFolderNameTextBox.TabIndex = 48
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "WM2C.chm")
        '
        'FieldMappingsTableAdapter
        '
        Me.FieldMappingsTableAdapter.ClearBeforeFill = True
        '
        'FieldMappingsTableAdapter1
        '
        Me.FieldMappingsTableAdapter1.ClearBeforeFill = True
        '
        'fmConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(627, 436)
        Me.Controls.Add(EMailFolderNameLabel)
        Me.Controls.Add(Me.EMailFolderNameTextBox)
        Me.Controls.Add(ContactFolderNameLabel)
        Me.Controls.Add(Me.ContactFolderNameTextBox)
        Me.Controls.Add(Me.lbeMailNames)
        Me.Controls.Add(Me.ProfileNameTextBox)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(ProfileNameLabel)
        Me.Controls.Add(Me.lbeMailStoreIDs)
        Me.Controls.Add(Me.ContactFolderEntryIDTextBox)
        Me.Controls.Add(Me.lbeMailEntryIds)
        Me.Controls.Add(Me.EMailFolderEntryIDTextBox)
        Me.Controls.Add(EMailFolderStoreIDLabel)
        Me.Controls.Add(Me.EMailFolderStoreIDTextBox)
        Me.Controls.Add(EMailFolderEntryIDLabel)
        Me.Controls.Add(Me.ContactFolderStoreIDTextBox)
        Me.Controls.Add(Me.lbContactStoreIDs)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.lbContactEntryIDs)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.HelpButton = True
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TableOfContents)
        Me.Icon = CType(ResourceManager.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fmConfig"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "WebMail2Contact Configuration"
        Me.TabControl1.ResumeLayout(False)
        Me.tabeMailSetup.ResumeLayout(False)
        Me.tabeMailSetup.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.FieldMappingsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WebMail2ContactDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabFolders.ResumeLayout(False)
        Me.tabFolders.PerformLayout()
        Me.tabMainFields.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.tabOtherFields.ResumeLayout(False)
        Me.tabOtherFields.PerformLayout()
        Me.TabRegister.ResumeLayout(False)
        Me.TabRegister.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
