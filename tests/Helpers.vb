<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Points Mono's registry at a temporary folder and empties the add-in's keys.</summary>
Public Module Helpers
    ''' <summary>Under Mono, xunit's AppDomain has an ApplicationBase without the trailing separator
    ''' that .NET (and so Outlook) gives it; the add-in's code cuts its folder at that separator.
    ''' Mono keeps the user's registry under $HOME/.mono/registry; the tests keep theirs in a
    ''' temporary folder instead.</summary>
    Sub New()
        Dim setup = CType(GetType(AppDomain).GetProperty("SetupInformationNoCopy", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(AppDomain.CurrentDomain), AppDomainSetup)
        If Not setup.ApplicationBase.EndsWith("/") Then setup.ApplicationBase &= "/"
        Dim keyHandler = GetType(Microsoft.Win32.Registry).Assembly.GetType("Microsoft.Win32.KeyHandler")
        keyHandler.GetField("user_store", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, IO.Path.Combine(IO.Path.GetTempPath(), "wm2c-registry-" & Process.GetCurrentProcess().Id))
    End Sub

    Public Sub FreshRegistry()
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Software\VelvoraEnterprises", False)
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("SWSecurityKeys", False)
    End Sub

    Public Function RegValue(ByVal key As String, ByVal name As String) As Object
        Return Microsoft.Win32.Registry.GetValue(key, name, Nothing)
    End Function
End Module

''' <summary>The profiles database beside the add-in, reached through the add-in's own TableAdapter.</summary>
Public Module Database
    Public Sub EmptyDatabase()
        FreshRegistry()
        Dim adapter As New WebMail2ContactDataSetTableAdapters.FieldMappingsTableAdapter
        Dim table As New WebMail2ContactDataSet.FieldMappingsDataTable
        adapter.Fill(table)
        For Each row As DataRow In table.Rows
            row.Delete()
        Next
        adapter.Update(table)
    End Sub

    ''' <summary>Arguments for a positional Insert/Update: each column's value is tag & ":" & column
    ''' (UseSenderEmail True); the Original_ ones take the originals' tag.</summary>
    Public Function PositionalArgs(ByVal method As String, ByVal tag As String, Optional ByVal originalTag As String = "") As Object()
        Dim parameters = GetType(WebMail2ContactDataSetTableAdapters.FieldMappingsTableAdapter).GetMethods().First(Function(m) m.Name = method AndAlso m.GetParameters().Length > 1).GetParameters()
        Return parameters.Select(Function(p) As Object
                                     Dim useTag As String = If(p.Name.StartsWith("Original_"), originalTag, tag)
                                     If p.ParameterType Is GetType(Boolean) Then Return True
                                     Return useTag & ":" & p.Name.Replace("Original_", "")
                                 End Function).ToArray()
    End Function

    Public Function CallPositional(ByVal method As String, ByVal args As Object()) As Integer
        Dim adapter As New WebMail2ContactDataSetTableAdapters.FieldMappingsTableAdapter
        Dim info = GetType(WebMail2ContactDataSetTableAdapters.FieldMappingsTableAdapter).GetMethods().First(Function(m) m.Name = method AndAlso m.GetParameters().Length > 1)
        Return CInt(info.Invoke(adapter, args))
    End Function

    Public Function OnlyRow() As WebMail2ContactDataSet.FieldMappingsRow
        Dim table = StoredRows()
        Assert.Equal(1, table.Count)
        Return table(0)
    End Function

    Public Function StoredRows() As WebMail2ContactDataSet.FieldMappingsDataTable
        Dim table As New WebMail2ContactDataSet.FieldMappingsDataTable
        Dim adapter As New WebMail2ContactDataSetTableAdapters.FieldMappingsTableAdapter
        adapter.ClearBeforeFill = True
        adapter.Fill(table)
        Return table
    End Function
End Module

''' <summary>Starts the add-in as the host example does, and finds and closes its windows.</summary>
Public Module Host
    Public Function StartAddin() As AddinModule
        CloseAllForms()
        Dim addin As New AddinModule()
        addin.Startup(SampleOutlook())
        Pump()
        Return addin
    End Function

    ''' <summary>The host example's Outlook: a store with Inbox and Contacts, a subfolder in each.</summary>
    Public Function SampleOutlook() As Interop.Outlook.Application
        Dim outlook As New Interop.Outlook.Application()
        Dim store = outlook.GetNamespace("MAPI").Folders.Add("Personal Folders")
        store.Folders.Add("Inbox").Folders.Add("Web Forms")
        store.Folders.Add("Contacts").Folders.Add("Customers")
        Return outlook
    End Function

    Public Sub Pump(Optional ByVal milliseconds As Integer = 200)
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        Do
            Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Date.Now < until
    End Sub

    Public Function OpenForm(Of T As Windows.Forms.Form)() As T
        Return Windows.Forms.Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    Public Sub CloseAllForms()
        For Each form In Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form)().ToList()
            form.Close()
        Next
        Pump(50)
    End Sub

    Public Sub ClickOn(ByVal control As Windows.Forms.Control)
        GetType(Windows.Forms.Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
        Pump()
    End Sub

    Public Sub StampWKID(ByVal key As String, ByVal day As Date)
        Microsoft.Win32.Registry.SetValue(key, "WKID", Crypt(CStr(DateValue(day)), ConApp))
    End Sub
End Module

''' <summary>Drives the options window as a user does.</summary>
Public Module Options
    Public Function OpenOptions() As fmConfig
        StartAddin().CommandBars()(0).Controls(0).PerformClick()
        Pump()
        Return OpenForm(Of fmConfig)()
    End Function

    ''' <summary>Clicks into a box and types, as a user does: the value reaches the profile when the
    ''' focus moves on or Save is clicked.</summary>
    Public Sub TypeInto(ByVal box As Windows.Forms.Control, ByVal text As String)
        ShowTabOf(box)
        box.Focus()
        box.Text = text
    End Sub

    Public Sub ShowTabOf(ByVal control As Windows.Forms.Control)
        Dim parent = control.Parent
        Do While parent IsNot Nothing
            If TypeOf parent Is Windows.Forms.TabPage Then CType(parent.Parent, Windows.Forms.TabControl).SelectedTab = CType(parent, Windows.Forms.TabPage)
            parent = parent.Parent
        Loop
    End Sub

    ''' <summary>Clicks, answers the message box that follows and returns its text.</summary>
    Public Function ClickAndReadMessageBox(ByVal button As Windows.Forms.Button) As String
        Dim message As String = Nothing
        Dim timer As New Windows.Forms.Timer() With {.Interval = 200}
        AddHandler timer.Tick, Sub(sender, e)
                                   Dim box = Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form)().FirstOrDefault(Function(f) f.GetType().Name.Contains("MessageBox"))
                                   If box Is Nothing Then Exit Sub
                                   timer.Stop()
                                   message = String.Join("|", box.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) CStr(f.GetValue(box))))
                                   box.Close()
                               End Sub
        timer.Start()
        ShowTabOf(button)
        button.PerformClick()
        Pump()
        Return message
    End Function
End Module

''' <summary>Each test starts on an empty database and a fresh registry, and closes its windows.</summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Public Sub New()
        EmptyDatabase()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAllForms()
    End Sub
End Class
