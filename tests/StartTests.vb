''' <summary>
''' Tests what starting the add-in does: it stamps the trial start in two registry keys, loads the
''' stored profiles, and shows a splash window whose text depends on the trial state and on whether
''' options were saved. Stamps are written with Crypt under ConApp, so a test can plant any start
''' date. Each test begins on an empty database and registry.
''' </summary>
Public Class StartTests
    Inherits FormsTest

    <Fact>
    Public Sub FirstStartStampsTheTrialLoadsProfilesAndAsksForOptions()
        CallPositional("Insert", PositionalArgs("Insert", "A"))
        StartAddin()
        ' The first start stamps today's date, encrypted, in both the visible and the hidden key;
        ' DateValue drops the time, so only the day is compared.
        Assert.Equal(CStr(DateValue(Now)), DeCrypt(RegValue(RegistryRegKey, "WKID"), ConApp))
        Assert.Equal(CStr(DateValue(Now)), DeCrypt(RegValue(RegistryHiddenRegKey, "WKID"), ConApp))
        Assert.Equal(14, TrialDaysLeft)
        Assert.Equal({"A:ProfileName"}, ProfileName)
        Dim splash = OpenForm(Of SplashScreen1)()
        Assert.Equal("14 Days left in the trial.", splash.lblNumDaysLeft.Text)
        Assert.Contains("options have not been set", splash.lblDaysLeft.Text)
    End Sub

    <Fact>
    Public Sub AStampTwentyDaysOldShowsTheExpiredText()
        ' Twenty days back is past the 14-day trial.
        StampWKID(RegistryRegKey, Now.AddDays(-20))
        StampWKID(RegistryHiddenRegKey, Now.AddDays(-20))
        StartAddin()
        Assert.True(SWExpired)
        Assert.StartsWith("Your trial is expired", OpenForm(Of SplashScreen1)().lblDaysLeft.Text)
    End Sub

    <Fact>
    Public Sub StampsThatDifferMeanExpired()
        ' Stamps one and two days old both fall inside the trial; the trial reads expired only
        ' because they differ.
        StampWKID(RegistryRegKey, Now.AddDays(-1))
        StampWKID(RegistryHiddenRegKey, Now.AddDays(-2))
        StartAddin()
        Assert.True(SWExpired)
        Assert.StartsWith("Your trial is expired", OpenForm(Of SplashScreen1)().lblDaysLeft.Text)
    End Sub

    <Fact>
    Public Sub TheCommandBarButtonOpensTheOptionsWindow()
        Dim addin = StartAddin()
        ' Single asserts exactly one command bar holding exactly one button.
        Dim button = addin.CommandBars().Single().Controls.Single()
        Assert.Equal("WebMail2Contact Options", button.Caption)
        button.PerformClick()
        Pump()
        Assert.NotNull(OpenForm(Of fmConfig)())
    End Sub

    <Fact>
    Public Sub ClickingTheOptionsMessageOpensOptionsAndClosesTheSplash()
        StartAddin()
        ' A Label has no PerformClick, so ClickOn raises its protected OnClick through reflection.
        ClickOn(OpenForm(Of SplashScreen1)().lblDaysLeft)
        Assert.Null(OpenForm(Of SplashScreen1)())
        Assert.NotNull(OpenForm(Of fmConfig)())
    End Sub

    <Fact>
    Public Sub TheStandardMessageClosesItselfAfterItsTimer()
        ' With DefaultsSet planted, the splash shows the standard message, which is still open
        ' after four seconds and gone by six.
        Microsoft.Win32.Registry.SetValue(RegistryRegKey, "DefaultsSet", "1")
        StartAddin()
        Assert.Equal("To purcahse WebMail2Contact click on the link below.", OpenForm(Of SplashScreen1)().lblDaysLeft.Text)
        Pump(4000)
        Assert.NotNull(OpenForm(Of SplashScreen1)())
        Pump(2000)
        Assert.Null(OpenForm(Of SplashScreen1)())
    End Sub

    <Fact>
    Public Sub ClickHereToCloseClosesTheSplash()
        StartAddin()
        ClickOn(OpenForm(Of SplashScreen1)().Label1)
        Assert.Null(OpenForm(Of SplashScreen1)())
        ' Label1 closes the splash without opening the options window.
        Assert.Null(OpenForm(Of fmConfig)())
    End Sub

    <Fact>
    Public Sub FrmUpdateStartsItsWorkerWhenShownAndIsDisposedWhenHidden()
        Dim frm As New frmUpdate()
        Dim workerRan As Boolean = False
        ' The handler is attached before Show; RunWorkerCompleted arrives through the message
        ' loop, so Pump must run before checking.
        AddHandler frm.bgwCat.RunWorkerCompleted, Sub(sender, e) workerRan = True
        frm.Show()
        Pump()
        Assert.True(workerRan)
        frm.Hide()
        Assert.True(frm.IsDisposed)
    End Sub
End Class
