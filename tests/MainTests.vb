''' <summary>What the main class offers a host, called as a host calls it.</summary>
Public Class MainTests
    Inherits HostTest

    Const Title = "License Verification"
    Const Refusal = "Registration refused: this licence server accepts no licence."
    ''' <summary>
    ''' Its length is not a multiple of four, so it decrypts to ""; it serves as a GUID that is
    ''' stored and read back unchanged.
    ''' </summary>
    Const KeyFileValue = "NOT-A-LICENCE-KEY"
    ''' <summary>A stored key that decrypts to fields with no licence number in them.</summary>
    ReadOnly NoLicenceNo As String = New Encrypt().encryption("::")

    <Fact>
    Public Sub LoadsTheLicenceHeldForADataFile()
        Dim file As String = MakeDataFile("held")
        Dim con As ADODB.Connection = Connect(file)
        Dim host As New main(con, "admin")
        Assert.Equal(file, host.Proinfo)
        ' Nothing is installed yet, so every licence getter is empty.
        Assert.True({host.getLicenceNo, host.getHardDiscSign, host.getTillValid, host.getGUID, host.getUseNsystem}.All(Function(v) String.IsNullOrEmpty(v)))

        host.jkWriteKeyFiles("KEY.TXT", KeyFileValue)
        host.jkCreateGuidByKeyFile("KEY.TXT", True)
        ' The key file's value is installed under this data file; getGUID sees it only after the
        ' licence is loaded again.
        host.LoadLicenceInformation(con, "admin")
        Assert.Equal(KeyFileValue, host.getGUID)
    End Sub

    <Fact>
    Public Sub LoadsTheLicenceWithNoDataFile()
        Dim host As New main()
        Assert.True(String.IsNullOrEmpty(host.getGUID))
        host.jkWriteKeyFiles("KEY.TXT", KeyFileValue)
        host.jkCreateGuidByKeyFile("KEY.TXT", True)
        ' With no connection the key goes under LicenceKey itself, and a new host reads it when
        ' constructed.
        Assert.Equal(KeyFileValue, Registry.GetValue("HKEY_LOCAL_MACHINE\" & LicenceKey, "MyOperatorUser", Nothing))
        Assert.Equal(KeyFileValue, New main().getGUID)
    End Sub

    <Fact>
    Public Sub GivesTheCloudLicenceOfADataFileStoredUnderItsMdbName()
        Dim keys As New JK_KeyRegistration
        keys.JK_CreateAndSetKeysOld(NoLicenceNo, "RegistrySetValueForMyOperator", "data\cloud.mdb")
        Dim guid As String = ""
        ' The key was stored under "data\cloud.mdb"; looking up other case and an .ACCDB extension
        ' still finds it, giving the stored GUID and an empty licence number.
        Assert.Equal("", New main().GetLicNoForCloud("DATA\Cloud.ACCDB", guid))
        Assert.Equal(NoLicenceNo, guid)
    End Sub

    <Fact>
    Public Sub StartUpOpensTheDataFileAndFindsNoLicence()
        MakeDataFile("startup")
        Dim host As New main()
        ' The data file name is passed without .mdb; the host opens it with the given password,
        ' finds no licence, says so once and shows the registration form.
        Assert.Equal({Title & ": you are invalid user"}, Messages(Sub() host.JK_LoadMain("admin", Nothing, True, "pwd", "data\startup")))
        Assert.True(OpenForm("JK_FrmRegistration").Visible)
        Assert.DoesNotContain("Exception", LogText())
    End Sub

    <Fact>
    Public Sub StartUpLogsAMissingDataFileAndTakesTheConnectionItIsGiven()
        Dim host As New main()
        ' With no data file named, start-up reaches for data\pms1.mdb, absent here, and logs the
        ' FileNotFoundException without showing a message.
        Assert.Empty(Messages(Sub() host.JK_LoadMain("admin", Nothing, False)))
        Assert.Contains("pms1.mdb", LogText())
        Assert.Contains("FileNotFoundException", LogText())

        Dim file As String = MakeDataFile("given")
        ' A connection passed in is used, so Proinfo then names its file.
        host.JK_LoadMain("admin", Connect(file), False)
        Assert.Equal(file, host.Proinfo)
    End Sub

    <Fact>
    Public Sub RegistrationScreenIsFilledFromTheCompany()
        ' An MDI container, to check that the form opens as its child.
        Dim parent As New Form With {.IsMdiContainer = True}
        parent.Show()
        Call New main().ShowRegistrationForm(Connect(MakeDataFile("screen")), "admin", parent)
        Dim form As Form = OpenForm("JK_FrmRegistration")
        Assert.Same(parent, form.MdiParent)
        Assert.Equal("Acme Traders", Field(Of TextBox)(form, "txtName").Text)
        Assert.Equal("919876543210", Field(Of TextBox)(form, "txtMobileNo").Text)
        Assert.False(Field(Of Label)(form, "Label6").Visible)
        Assert.False(Field(Of Label)(form, "Label7").Visible)
    End Sub

    <Fact>
    Public Sub RegistrationScreenFallsBackToShortNameAndPhone2()
        ' A NULL name and phone1, then blank ones.
        For Each none As Object In {Nothing, " "}
            ' Len(none) is 0 for Nothing and 1 for " ", so each pass gets its own data file.
            Call New main().ShowRegistrationForm(Connect(MakeDataFile("fallback" & Len(none), none, "Acme", none, "044-1111, 2222")))
            Dim form As Form = OpenForm("JK_FrmRegistration")
            Assert.Null(form.MdiParent)
            Assert.Equal("Acme", Field(Of TextBox)(form, "txtName").Text)
            ' Phone2 "044-1111, 2222" gives "0441111": only the digits before the first comma are
            ' kept.
            Assert.Equal("0441111", Field(Of TextBox)(form, "txtMobileNo").Text)
            ' Closed so OpenForm finds only the next pass's form.
            form.Close()
        Next
    End Sub

    <Fact>
    Public Sub ShowsTheRegistrationWithMobileNoAndEmail()
        Call New main().ShowAutoRegistrationForm(Connect(MakeDataFile("auto")), "admin")
        Assert.True(OpenForm("JK_FrmRegistrationWithMnEid").Visible)
    End Sub

    <Fact>
    Public Sub RegisterFromEitherFormShowsTheServersRefusal()
        StartServer()
        Dim host As New main()
        Dim con As ADODB.Connection = Connect(MakeDataFile("register"))
        host.ShowRegistrationForm(con, "admin")
        host.ShowAutoRegistrationForm(con, "admin")
        Field(Of TextBox)(OpenForm("JK_FrmRegistrationWithMnEid"), "txtEmail").Text = "owner@example.com"
        For Each form As Form In {OpenForm("JK_FrmRegistration"), OpenForm("JK_FrmRegistrationWithMnEid")}
            Field(Of TextBox)(form, "txtLicenseNo").Text = "TEST-0001"
            ' The server refuses every licence, so each form shows just that refusal.
            Assert.Equal({Title & ": " & Refusal}, Messages(Sub() Field(Of Button)(form, "btnRegister").PerformClick()))
        Next
        ' Licence no, hard disk signature (none here), mobile, e-mail, check, active operators, CreatGid.
        Assert.Contains("=TEST-0001,,919876543210,,0,1,True", LogText())
        ' The auto form sends the e-mail and an empty mobile box, where the plain form sent the
        ' company's mobile number.
        Assert.Contains("=TEST-0001,,,owner@example.com,0,1,True", LogText())
    End Sub

    <Fact>
    Public Sub VerifyingWithNothingStoredGivesZeroWithoutAskingTheServer()
        Assert.Equal(0, New main().JK_LicenceVerify("", "", True, "", "", Connect(MakeDataFile("verify"))))
    End Sub

    <Fact>
    Public Sub WritesAKeyFileBesideTheProgram()
        Dim host As New main()
        Dim keyFile As String = Path.Combine(Beside, "RegKeySet", "KEY.TXT")
        host.jkWriteKeyFiles("KEY.TXT", "first")
        ' A second write replaces the text, and writing with no value leaves the file empty.
        host.jkWriteKeyFiles("KEY.TXT", "second")
        Assert.Equal("second", File.ReadAllText(keyFile))
        host.jkWriteKeyFiles("KEY.TXT")
        Assert.Equal("", File.ReadAllText(keyFile))
    End Sub

    <Fact>
    Public Sub InstallsTheLastLineOfAKeyFileUnderTheDataFile()
        Dim host As New main(Connect(MakeDataFile("keyfile")))
        Directory.CreateDirectory(Path.Combine(Beside, "RegKeySet"))
        ' The trailing CrLf must not make an empty last line win.
        File.WriteAllText(Path.Combine(Beside, "RegKeySet", "KEY.TXT"), "an old line" & vbCrLf & KeyFileValue & vbCrLf)
        Assert.Equal(KeyFileValue, host.jkCreateGuidByKeyFile("KEY.TXT", True))
        ' Installed under LicenceKey plus the data file's path, and the RegKeySet folder is
        ' removed once used.
        Assert.Equal(KeyFileValue, Registry.GetValue("HKEY_LOCAL_MACHINE\" & LicenceKey & "\data\keyfile.mdb", "MyOperatorUser", Nothing))
        Assert.False(Directory.Exists(Path.Combine(Beside, "RegKeySet")))
    End Sub

    <Fact>
    Public Sub AMissingOrEmptyKeyFileGivesZero()
        Dim host As New main()
        Assert.Equal("0", host.jkCreateGuidByKeyFile("KEY.TXT", True))
        host.jkWriteKeyFiles("EMPTY.TXT", " ")
        ' jkWriteKeyFiles makes the folder; emptying the file then tests the empty case, which
        ' keeps the folder and installs no key.
        File.WriteAllText(Path.Combine(Beside, "RegKeySet", "EMPTY.TXT"), "")
        Assert.Equal("0", host.jkCreateGuidByKeyFile("EMPTY.TXT", True))
        Assert.True(Directory.Exists(Path.Combine(Beside, "RegKeySet")))
        Assert.Null(Registry.LocalMachine.OpenSubKey(LicenceKey))
    End Sub

    <Fact>
    Public Sub LogsAnError()
        Call New main().JK_AppLogWritter(New InvalidOperationException("logged by a test"))
        ' One entry: a newline, then the exception's type and message.
        Assert.Equal(Environment.NewLine & "System.InvalidOperationException: logged by a test", LogText())
    End Sub

    <Fact>
    Public Sub NoPaidServiceIsActive()
        StartServer()
        Assert.Equal("0", New main().jkWSCheckServices(1, "TEST-0001", "15/12/2026", True))
    End Sub

    <Fact>
    Public Sub NoSoftwareUpdateIsOffered()
        StartServer()
        Assert.Equal("", New main().jkVerifySoftwareUpdate())
    End Sub

    <Fact>
    Public Sub ListsTheCloudBackupsOfARegistration()
        StartServer()
        Directory.CreateDirectory(Path.Combine(Storage, "TEST-0001"))
        ' Written out of order with one non-matching name, so the result shows both the prefix
        ' filter and the name sort.
        For Each name As String In {"pms_2.zip", "other.zip", "pms_1.zip"}
            File.WriteAllText(Path.Combine(Storage, "TEST-0001", name), "")
        Next
        Assert.Equal("pms_1.zip,pms_2.zip", New main().jkReturnListOfFileToRestore_MultiReg("TEST-0001", "pms_"))
    End Sub
End Class
