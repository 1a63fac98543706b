''' <summary>
''' Tests the options window as a user drives it: opened from the add-in's command-bar button, with
''' profiles added, edited, deleted, searched and saved through its navigator and toolbar, then
''' checked against the stored rows and registry values. The window shows one profile at a time from
''' FieldMappingsBindingSource1, and typed values reach that profile only when the focus moves on or
''' Save is clicked. FormsTest gives each test an empty database and a fresh registry, so the trial
''' reads as day one.
''' </summary>
Public Class OptionsWindowTests
    Inherits FormsTest

    <Fact>
    Public Sub OpeningShowsTheStoredProfilesAndTheTrialDays()
        CallPositional("Insert", PositionalArgs("Insert", "A"))
        CallPositional("Insert", PositionalArgs("Insert", "B"))
        Dim frm = OpenOptions()
        Assert.Equal(2, frm.FieldMappingsBindingSource1.Count)
        Assert.Equal("of 2", frm.BindingNavigatorCountItem1.Text.Trim())
        Assert.EndsWith(":ProfileName", frm.ProfileNameTextBox.Text)
        ' A fresh registry means the trial has just started, so all 14 days are shown.
        Assert.Equal("14 Days left in the trial.", frm.lblTrialDaysLeft.Text)
        ' The help file is looked for beside the add-in, in the AppDomain's base directory.
        Assert.Equal(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WM2C.chm"), frm.HelpProvider1.HelpNamespace)
    End Sub

    <Fact>
    Public Sub AddEditAndDeleteAProfileThenSave()
        CallPositional("Insert", PositionalArgs("Insert", "Old"))
        Dim frm = OpenOptions()
        frm.BindingNavigatorAddNewItem1.PerformClick()
        Pump()
        ' Add New moves to a blank second record and puts the focus in the name box.
        Assert.Equal({"2", "of 2", ""}, {frm.BindingNavigatorPositionItem1.Text, frm.BindingNavigatorCountItem1.Text.Trim(), frm.ProfileNameTextBox.Text})
        Assert.Same(frm.ProfileNameTextBox, frm.ActiveControl)
        ' Saving while the new record is still blank stores nothing: OnlyRow also checks the old
        ' row is still the only one.
        frm.SaveToolStripButton.PerformClick()
        Assert.Equal("Old:Subject", OnlyRow().Subject)
        TypeInto(frm.ProfileNameTextBox, "Web form")
        TypeInto(frm.SubjectTextBox, "Contact request")
        frm.SaveToolStripButton.PerformClick()
        Dim row = StoredRows().FindByProfileName("Web form")
        Assert.Equal("Contact request", row.Subject)
        ' A profile added through the window starts with UseSenderEmail False.
        Assert.False(row.UseSenderEmail)
        Assert.Equal("Old:Subject", StoredRows().FindByProfileName("Old:ProfileName").Subject)
        LoadVars()
        Assert.Equal({"Old:ProfileName", "Web form"}, ProfileName)
        ' After a save, LoadVars sees both profiles and the registry's DefaultsSet reads "1".
        Assert.Equal("1", RegValue(RegistryRegKey, "DefaultsSet"))

        TypeInto(frm.CityTextBox1, "Springfield")
        ' Focusing the check box first moves the focus off the city box, so its text reaches the
        ' row before Save.
        frm.UseSenderEmailCheckBox.Focus()
        frm.UseSenderEmailCheckBox.Checked = True
        frm.SaveToolStripButton.PerformClick()
        row = StoredRows().FindByProfileName("Web form")
        Assert.Equal("Springfield", row.City)
        Assert.True(row.UseSenderEmail)

        ' Deletes the current record, "Web form", leaving only the old row once saved.
        frm.BindingNavigatorDeleteItem1.PerformClick()
        frm.SaveToolStripButton.PerformClick()
        Assert.Equal("Old:ProfileName", OnlyRow().ProfileName)
    End Sub

    <Fact>
    Public Sub EndOfFieldTextBoxesShowWhileTheirMarkerReadsSpecificText()
        CallPositional("Insert", PositionalArgs("Insert", "A"))
        Dim args = PositionalArgs("Insert", "B")
        ' Only row B marks UserFieldOutlookMap3 with "Specific Text", so its end-of-field box
        ' shows just while B is current.
        args(Array.IndexOf(args, "B:UserFieldOutlookMap3Attrib")) = "Specific Text"
        CallPositional("Insert", args)
        Dim frm = OpenOptions()
        ShowTabOf(frm.NameAttribComboBox)
        ' Row A's NameAttrib reads "A:NameAttrib", not "Specific Text", so the box starts hidden.
        Assert.False(frm.NameEOSTextTextBox.Visible)
        frm.NameAttribComboBox.Focus()
        frm.NameAttribComboBox.SelectedItem = "Specific Text"
        Assert.True(frm.NameEOSTextTextBox.Visible)
        TypeInto(frm.NameEOSTextTextBox, "Phone:")
        frm.SaveToolStripButton.PerformClick()
        Dim row = StoredRows().FindByProfileName("A:ProfileName")
        Assert.Equal({"Specific Text", "Phone:"}, {row.NameAttrib, row.NameEOSText})
        frm.NameAttribComboBox.SelectedItem = "End of Line"
        ' Visibility follows the list at once, with no save needed.
        Assert.False(frm.NameEOSTextTextBox.Visible)

        ShowTabOf(frm.UserFieldOutlookMap3EOSTextTextBox)
        Assert.False(frm.ODEOSText.Visible)
        frm.BindingNavigatorMoveNextItem1.PerformClick()
        Assert.True(frm.UserFieldOutlookMap3EOSTextTextBox.Visible)
        ' Moving to row B shows both UserFieldOutlookMap3's end-of-field box and ODEOSText.
        Assert.True(frm.ODEOSText.Visible)
    End Sub

    <Fact>
    Public Sub OkSavesAndClosesCancelDiscards()
        Dim frm = OpenOptions()
        frm.BindingNavigatorAddNewItem1.PerformClick()
        TypeInto(frm.ProfileNameTextBox, "Kept")
        ' OK saves the new profile and closes the window.
        frm.OK_Button.PerformClick()
        Assert.Null(OpenForm(Of fmConfig)())
        Assert.Equal("Kept", OnlyRow().ProfileName)

        frm = OpenOptions()
        frm.BindingNavigatorAddNewItem1.PerformClick()
        TypeInto(frm.ProfileNameTextBox, "Dropped")
        ' Cancel closes without saving, so only "Kept" remains stored.
        frm.Cancel_Button.PerformClick()
        Assert.Null(OpenForm(Of fmConfig)())
        Assert.Equal("Kept", OnlyRow().ProfileName)
    End Sub

    <Fact>
    Public Sub FindMovesToTheMatchingProfileAndClearFindEmptiesTheBox()
        For Each tag In {"Alpha", "Beta", "Gamma"}
            CallPositional("Insert", PositionalArgs("Insert", tag))
        Next
        Dim frm = OpenOptions()
        Assert.Equal(100, frm.SeekToolStripTextBox1.Bounds.Width)
        frm.SeekToolStripTextBox1.Focus()
        ' Typing "ga" selects Gamma's profile, so the search ignores case.
        frm.SeekToolStripTextBox1.Text = "ga"
        Assert.Equal("Gamma:ProfileName", frm.ProfileNameTextBox.Text)
        frm.ToolStripButton1.PerformClick()
        Assert.Equal("", frm.SeekToolStripTextBox1.Text)
    End Sub

    <Fact>
    Public Sub SubmitRegistrationRefusesAWrongCodeAndEmptyBoxes()
        Dim frm = OpenOptions()
        ' With every box empty the code is refused too.
        Assert.Contains("not valid", ClickAndReadMessageBox(frm.Button1))
        frm.TBFname.Text = "John"
        frm.TBLName.Text = "Smith"
        frm.TBEmail.Text = "john@example.com"
        frm.TBRegCode.Text = "not-a-code"
        Assert.Contains("not valid", ClickAndReadMessageBox(frm.Button1))
        ' A refused code leaves the registry without RegCode or FName.
        Assert.Null(RegValue(RegistryRegKey, "RegCode"))
        Assert.Null(RegValue(RegistryRegKey, "FName"))
    End Sub

    <Fact>
    Public Sub AfterASaveANewStartShowsTheStandardMessage()
        Dim frm = OpenOptions()
        frm.BindingNavigatorAddNewItem1.PerformClick()
        TypeInto(frm.ProfileNameTextBox, "Web form")
        frm.SaveToolStripButton.PerformClick()
        ' A save has set DefaultsSet, so the next start shows the standard message instead of the
        ' options prompt.
        StartAddin()
        Assert.Equal("To purcahse WebMail2Contact click on the link below.", OpenForm(Of SplashScreen1)().lblDaysLeft.Text)
    End Sub
End Class
