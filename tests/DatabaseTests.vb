''' <summary>
''' Tests of the profiles database and the add-in's module-level helpers that read it or write
''' beside it. Rows go in through the TableAdapter's positional Insert, called by reflection, and
''' each string column holds "tag:column", so any column's expected value can be built from its
''' name. The tests then check what LoadVars, GetProfiles, Fill, Update and WriteLogFile produce
''' from those rows. xunit builds a new instance for every Fact, so the constructor empties the
''' table and the add-in's registry keys before each test; Helpers turns off parallel runs, so tests
''' never share the database at the same time.
''' </summary>
Public Class DatabaseTests
    Public Sub New()
        EmptyDatabase()
    End Sub

    <Fact>
    Public Sub LoadVarsFillsEveryGlobalArrayFromTheRows()
        CallPositional("Insert", PositionalArgs("Insert", "A"))
        Dim second = PositionalArgs("Insert", "B")
        ' The second row is tagged "B" and its UseSenderEmail is set to False, found by the
        ' parameter's position in Insert's signature, so the two rows differ in the Boolean as
        ' well.
        second(Array.IndexOf(GetType(WebMail2ContactDataSetTableAdapters.FieldMappingsTableAdapter).GetMethod("Insert").GetParameters().Select(Function(p) p.Name).ToArray(), "UseSenderEmail")) = False
        CallPositional("Insert", second)
        LoadVars()
        ' Every public array field of Module1 except Attrib and EOS must be filled; pinning the
        ' count at 88 makes an added or dropped global array fail here instead of passing
        ' unchecked.
        Dim arrays = GetType(Module1).GetFields().Where(Function(f) f.FieldType.IsArray AndAlso f.Name <> "Attrib" AndAlso f.Name <> "EOS").ToList()
        Assert.Equal(88, arrays.Count)
        For Each field In arrays.Where(Function(f) f.FieldType Is GetType(String()))
            ' Field names map to columns: emailEOS reads eMailAttribEOSText, any other name ending
            ' in EOS gains "Text" (NameEOS reads NameEOSText), and every other name is its column.
            Dim column As String = If(field.Name = "emailEOS", "eMailAttribEOSText", If(field.Name.EndsWith("EOS"), field.Name & "Text", field.Name))
            Dim values = CType(field.GetValue(Nothing), String())
            ' Compared unordered and case-insensitively, since the order the rows come back in
            ' isn't asserted here.
            Assert.Equal({"A:" & column, "B:" & column}.OrderBy(Function(s) s), values.OrderBy(Function(s) s), StringComparer.OrdinalIgnoreCase)
        Next
        ' UseSenderEmail must line up with ProfileName by index: if A's row loaded first, A's True
        ' comes first, giving {True, False}.
        Assert.Equal(If(ProfileName(0).StartsWith("A"), {True, False}, {False, True}), UseSenderEmail)
    End Sub

    <Fact>
    Public Sub GetProfilesReturnsTheNamesOrOneEmptyName()
        ' With no rows, GetProfiles gives one empty name, not an empty array.
        Assert.Equal({""}, GetProfiles())
        CallPositional("Insert", PositionalArgs("Insert", "A"))
        CallPositional("Insert", PositionalArgs("Insert", "B"))
        Assert.Equal({"A:ProfileName", "B:ProfileName"}, GetProfiles().OrderBy(Function(s) s))
    End Sub

    <Fact>
    Public Sub InsertThenFillGivesEveryColumnBack()
        Assert.Equal(1, CallPositional("Insert", PositionalArgs("Insert", "A")))
        Dim row = OnlyRow()
        For Each column As DataColumn In row.Table.Columns
            ' Every column round-trips through Insert and Fill: strings as "A:column", the only
            ' Boolean as True.
            Assert.Equal(If(column.ColumnName = "UseSenderEmail", CObj(True), "A:" & column.ColumnName), row(column))
        Next
    End Sub

    <Fact>
    Public Sub PositionalUpdateChangesTheRowOnlyWhileTheOriginalsMatch()
        CallPositional("Insert", PositionalArgs("Insert", "A"))
        ' The Original_ arguments carry tag A, matching the stored row, so exactly one row is
        ' rewritten with B's values.
        Assert.Equal(1, CallPositional("Update", PositionalArgs("Update", "B", "A")))
        Dim row = OnlyRow()
        For Each column As DataColumn In row.Table.Columns
            Assert.Equal(If(column.ColumnName = "UseSenderEmail", CObj(True), "B:" & column.ColumnName), row(column))
        Next
        ' The originals still say A while the row now holds B, so the match fails, nothing changes
        ' and 0 is returned.
        Assert.Equal(0, CallPositional("Update", PositionalArgs("Update", "C", "A")))
        Assert.Equal("B:Subject", OnlyRow().Subject)
    End Sub

    <Fact>
    Public Sub UpdateTableWritesAddedChangedAndDeletedRows()
        Dim adapter As New WebMail2ContactDataSetTableAdapters.FieldMappingsTableAdapter
        Dim table As New WebMail2ContactDataSet.FieldMappingsDataTable
        For Each profile In {"One", "Two"}
            Dim row = table.NewFieldMappingsRow()
            row.ProfileName = profile
            row.UseSenderEmail = False
            table.AddFieldMappingsRow(row)
        Next
        Assert.Equal(2, adapter.Update(table))
        table.FindByProfileName("One").City = "Springfield"
        table.FindByProfileName("Two").Delete()
        ' One changed row plus one deleted row counts as two rows written.
        Assert.Equal(2, adapter.Update(table))
        Dim stored = OnlyRow()
        Assert.Equal("One", stored.ProfileName)
        Assert.Equal("Springfield", stored.City)
    End Sub

    <Fact>
    Public Sub WriteLogFileAppendsATimestampedLineOnlyWhenAsked()
        Dim log As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WebMail2Contact.log")
        IO.File.Delete(log)
        ' With the flag False nothing is written, not even an empty file.
        WriteLogFile("first line", False)
        Assert.False(IO.File.Exists(log))
        WriteLogFile("first line", True)
        WriteLogFile("second line", True)
        Dim lines = IO.File.ReadAllLines(log)
        Assert.Equal(2, lines.Length)
        Assert.EndsWith("==>second line", lines(1))
        ' Each line is a timestamp, then "==>", then the message; the text before the marker must
        ' parse as a date.
        Assert.True(Date.TryParse(lines(0).Substring(0, lines(0).IndexOf("==>")), Nothing))
        ' A log that can't be written (here a folder stands in its place) is given up, not retried.
        IO.File.Delete(log)
        IO.Directory.CreateDirectory(log)
        Try
            ' Task.Wait throws if WriteLogFile threw, and returns False after ten seconds, so the
            ' test needs the call both to swallow the failure and to return.
            Assert.True(Threading.Tasks.Task.Run(Sub() WriteLogFile("third line", True)).Wait(10000))
        Finally
            ' The folder is removed even on failure, so the next run's File.Delete on this path
            ' works.
            IO.Directory.Delete(log)
        End Try
    End Sub
End Class
