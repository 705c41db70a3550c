''' <summary>JK_ClassSyManager and JK_CreateGuid: the hard disk signature, the licence check's paths, GUID text.</summary>
Public Class ClassSyManagerTests
    Inherits HostTest

    <Fact>
    Public Sub HardDiscSignatureFallsBackToTheMountedDevicesOfDriveC()
        Dim manager As New JK_ClassSyManager
        ' With no MountedDevices value for drive C the signature is empty; once one is written,
        ' the same manager returns it, and an exception is expected in the log along the way.
        Assert.Equal("", manager.JKGetHDSignature())
        Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\MountedDevices", "\DosDevices\C:", New Byte() {&H78, &H56, &H34, &H12, 0, &H7E, 0, 0, 0, 0, 0, 0})
        Assert.Equal("305419896", manager.JKGetHDSignature())
        Assert.Contains("Exception", LogText())
    End Sub

    <Fact>
    Public Sub GuidTextIsTheEncryptedLicenceNoAndSignatureWithoutColons()
        ' The expected GUID text is the cipher of the licence no, two colons and the signature
        ' with its colons removed: "REG" and "12:34" give the cipher of "REG::1234".
        Assert.Equal(New Encrypt().encryption("REG::1234"), JK_CreateGuid.CreateGuidNo("REG", "12:34"))
    End Sub

    <Fact>
    Public Sub LeadingZerosFillTheDifference()
        ' Five wanted minus two present gives three zeros.
        Assert.Equal("000", New JK_ClassSyManager().LeadingZeros(5, 2))
    End Sub

    <Fact>
    Public Sub WithTheServerDownTheCheckTakesItsOfflinePath()
        Dim manager As New JK_ClassSyManager
        Dim check As String = ""
        Assert.Equal("", manager.JK_LoadWebserviceForGuidCreation("TEST-0001", "9876543210", "", "", check, True, False, "data\none.mdb"))
        Assert.Equal("0", check)
    End Sub

    <Fact>
    Public Sub RegisteringWithNoLicenceNoAsksForIt()
        Dim check As String = ""
        ' A blank licence number makes the call ask for it in one message and leave check at "-1".
        Assert.Equal({"License Verification: Please Enter RegNo ???"}, Messages(Sub() Call New JK_ClassSyManager().JK_LoadWebserviceForGuidCreation(" ", "", "", "", check, True)))
        Assert.Equal("-1", check)
    End Sub
End Class
