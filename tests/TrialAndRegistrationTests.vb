''' <summary>
''' Tests the registration helpers on their own, with no window or add-in start: Crypt and DeCrypt
''' round-trip under CryptKey, and ValidateRegistration refuses a wrong code without writing to the
''' registry.
''' </summary>
Public Class TrialAndRegistrationTests
    <Fact>
    Public Sub CryptThenDeCryptGivesTheTextBack()
        Dim encrypted As String = Crypt("JOHNSMITHJOHN@EXAMPLE.COM", CryptKey)
        Assert.NotEqual("JOHNSMITHJOHN@EXAMPLE.COM", encrypted)
        Assert.Equal("JOHNSMITHJOHN@EXAMPLE.COM", DeCrypt(encrypted, CryptKey))
    End Sub

    <Fact>
    Public Sub ValidateRegistrationRefusesAWrongCodeAndWritesNothing()
        ' This class doesn't derive from FormsTest, so it clears the registry itself.
        FreshRegistry()
        Assert.False(ValidateRegistration("John", "Q", "Smith", "john@example.com", "not-a-code", True))
        Assert.Null(RegValue(RegistryRegKey, "RegCode"))
        Assert.Null(RegValue(RegistryRegKey, "FName"))
    End Sub
End Class
