' Covers the program's start-up steps: the licence check, the status file holding user name and
' expiry, the saved UI language, and the main window's menus. These steps work on shared globals,
' so each test sets the globals it reads before calling. The language test restores the registry
' value and the thread culture in a Finally.
Imports QualaDex

''' <summary>The start: the licence check, the status file, the language, the main window.</summary>
<Collection("Program")>
Public Class StartTests

    <Fact>
    Public Sub CheckRegistrationMapsTheRefusalToAnErrorWithTheLicenceGlobalsCleared()
        ' Every licence global gets a non-default value first, which proves that a refused check
        ' clears each one and does not just return cr_Error.
        TrialPeriod = True : IsLicensed = True : UserName = "someone" : ExpireDate = "x" : Level = "y" : TrialUsedDays = 5
        Dim result = modSpyScan.CheckRegistration()
        Assert.Equal(modSpyScan.CheckReturn.cr_Error, result)
        Assert.False(TrialPeriod)
        Assert.False(IsLicensed)
        Assert.Equal("", UserName & ExpireDate & Level)
        Assert.Equal(0, TrialUsedDays)
        Assert.Equal("No licence was found.", LicMessage)
        Assert.NotNull(MyFMLicense)
    End Sub

    <Fact>
    Public Sub ReadINIFileReadsBackWhatWriteINIFileWrote()
        TrialPeriod = False : IsLicensed = False
        UserName = "Somchai ทดสอบ" : ExpireDate = "31/12/2027"
        ' WriteINIFile is private, so reflection calls it. It writes the current UserName and
        ' ExpireDate, and ReadINIFile brings them back, non-ASCII text included.
        GetType(modSpyScan).GetMethod("WriteINIFile", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Invoke(Nothing, Nothing)
        UserName = "" : ExpireDate = ""
        modSpyScan.ReadINIFile()
        Assert.Equal("Somchai ทดสอบ", UserName)
        Assert.Equal("31/12/2027", ExpireDate)

        ' Empty and Nothing values both come back as a single space, not as "".
        UserName = "" : ExpireDate = Nothing
        GetType(modSpyScan).GetMethod("WriteINIFile", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Invoke(Nothing, Nothing)
        modSpyScan.ReadINIFile()
        Assert.Equal(" ", UserName)
        Assert.Equal(" ", ExpireDate)
    End Sub

    <Fact>
    Public Sub TheChosenLanguageIsSavedAndSetUpAtTheNextStart()
        modCenter.ReadRegistryKey()
        Dim saved As String = PreferredUICulture
        Try
            PreferredUICulture = "en"
            modCenter.WriteRegistryKey()
            ' Clearing the value in memory shows that SetupMultiLingualUI reloads it from the
            ' registry.
            PreferredUICulture = ""
            modSpyScan.SetupMultiLingualUI()
            Assert.Equal("en", PreferredUICulture)
            Assert.Equal("en", Threading.Thread.CurrentThread.CurrentUICulture.Name)

            ' An unknown culture name leaves the thread on a culture whose Name is "".
            PreferredUICulture = "no-such-culture-xx"
            modCenter.WriteRegistryKey()
            modSpyScan.SetupMultiLingualUI()
            Assert.Equal("", Threading.Thread.CurrentThread.CurrentUICulture.Name)
        Finally
            PreferredUICulture = saved
            modCenter.WriteRegistryKey()
            ' Puts back the saved language and the thread culture so later tests on this thread
            ' are unaffected.
            Threading.Thread.CurrentThread.CurrentUICulture = Globalization.CultureInfo.InvariantCulture
        End Try
    End Sub

    <Fact>
    Public Sub TheMainWindowOpensTheAboutAndLicenceBoxes()
        Dim main As New frmMain
        Try
            ' Creating the main window alone shows the splash and leaves the window disabled.
            Assert.True(Splash_Screen.Visible)
            Assert.False(main.Enabled)
            main.Show()
            Application.DoEvents()
            Dim opened As New List(Of String)
            For Each item As MenuItem In {main.mnuAbout, main.mnuLicense}
                opened.Add(UiHelper.ClickAndCloseDialog(item))
            Next
            ' The About item opens the splash form, and the licence item opens frmLicense.
            Assert.Equal({"frmSplash", "frmLicense"}, opened)
        Finally
            main.Close()
        End Try
    End Sub
End Class
