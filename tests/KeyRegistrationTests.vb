''' <summary>The registry key store, JK_KeyRegistration, on Mono's registry.</summary>
Public Class KeyRegistrationTests
    Inherits HostTest

    Const Name = "PmsGuidSourceNet4Tests"
    ReadOnly Keys As New JK_KeyRegistration
    ReadOnly En As New Encrypt

    Private Shared Function Stored(ByVal key As String) As Object
        ' Reads the registry directly, to check what the library wrote without going through its
        ' own read.
        Return Registry.GetValue("HKEY_LOCAL_MACHINE\" & key, "MyOperatorUser", Nothing)
    End Function

    <Fact>
    Public Sub StoresReadsAndDeletesAKey()
        ' The key name is expected trimmed: " A1 " lands under TestKey\A1, and creating a new key
        ' returns 2.
        Assert.Equal(2S, Keys.JK_CreateAndSetKeys("value-1", Name, " A1 "))
        Assert.Equal("value-1", Stored(TestKey & "\A1"))
        Assert.Equal("value-1", Keys.JK_ReadRegKeys(Name, "A1"))
        Assert.Equal(1S, Keys.JK_DeleteRegKeyName(Name, "A1"))
        Assert.Equal("", Keys.JK_ReadRegKeys(Name, "A1"))
    End Sub

    <Fact>
    Public Sub AnEmptyKeyNameTakesTheDefaultKey()
        ' An empty key name is expected to fall back to the LicenceKey path.
        Keys.JK_CreateAndSetKeysOld("value-1", "", "child")
        Assert.Equal("value-1", Stored(LicenceKey & "\child"))
        Assert.Equal("value-1", Keys.JK_ReadRegKeys("", "child"))
    End Sub

    <Fact>
    Public Sub ReadFallsBackFromTheInfoChildToTheParent()
        Keys.JK_CreateAndSetKeysOld("parent-value", Name)
        Assert.Equal("parent-value", Keys.JK_ReadRegKeys(Name, "no-such-child"))
        Keys.JK_CreateAndSetKeysOld("child-value", Name, "child")
        Assert.Equal("child-value", Keys.JK_ReadRegKeys(Name, "child"))
    End Sub

    <Fact>
    Public Sub AStoredKeyIsReplacedOnlyByTheSameHolder()
        Dim first As String = En.encryption("HOLDER::one")
        Dim second As String = En.encryption("holder::two")
        ' The holder is the text before "::" once decrypted: storing the same value again returns
        ' 2, the same holder in other case returns 1 and replaces it, and another holder returns 0
        ' and changes nothing.
        Assert.Equal(2S, Keys.JK_CreateAndSetKeysOld(first, Name))
        Assert.Equal(2S, Keys.JK_CreateAndSetKeysOld(first, Name))
        Assert.Equal(1S, Keys.JK_CreateAndSetKeysOld(second, Name))
        Assert.Equal(0S, Keys.JK_CreateAndSetKeysOld(En.encryption("OTHER::three"), Name))
        Assert.Equal(second, Stored(TestKey))
    End Sub

    <Fact>
    Public Sub DeletingAMissingKeyFails()
        Assert.Equal(0S, Keys.JK_DeleteRegKeyName(Name, "missing"))
        ' A failed delete returns 0 and is expected to be logged, not thrown.
        Assert.Contains("Exception", LogText())
    End Sub
End Class
