' Stores, reads and deletes a value named MyOperatorUser under a subkey of
' HKEY_LOCAL_MACHINE\SOFTWARE, built from an optional key name and an optional trimmed info
' suffix. Each public method first rebuilds that path into the shared field RegReadVal.
' JK_CreateAndSetKeys runs JK_CreateAndSetKeysOld and then writes unconditionally. The older
' routine writes only when no value exists, or when the existing one has the same decrypted
' prefix. Registry errors are logged and turned into status codes or empty strings rather than
' thrown.
Imports Microsoft.Win32
Imports System.Management
Imports System.Math
Imports System.Convert
Imports System.Array
Imports System.Random
Public Class JK_KeyRegistration

    ''' <summary>
    ''' Overwritten by every call, so after a method returns it holds the path that method last
    ''' used.
    ''' </summary>
    Dim RegReadVal As String
    Const KeyName = "RegistrySetValueForMyOperator"
    Const SubKey = "SOFTWARE\RegistrySetValueForMyOperator"
    Const ValueName = "MyOperatorUser"
    Public Function JK_CreateAndSetKeys(ByVal keyVal As String, Optional ByVal RegKeyname As String = "RegistrySetValueForMyOperator", Optional ByVal info As String = "")

        ' Read Keys
        ' INSERT REG KEY
        Dim RegValue As String = String.Empty

        JK_CreateAndSetKeysOld(keyVal)
        ' An empty RegKeyname falls back to the default subkey, and a non-empty info is trimmed
        ' and appended as a child. For example, RegKeyname "Foo" with info " A " gives
        ' SOFTWARE\Foo\A.
        If RegKeyname = "" Then
            If info = "" Then
                RegReadVal = (SubKey)
            Else
                RegReadVal = ("SOFTWARE\RegistrySetValueForMyOperator\" + info.Trim())
            End If
        Else
            If info = "" Then
                RegReadVal = ("SOFTWARE\" + RegKeyname)
            Else
                RegReadVal = ("SOFTWARE\" + RegKeyname + "\" + info.Trim())
            End If
        End If

        Dim REG_STATUS As Short
        Try
            ' REG_STATUS is reset to 1 before each attempt, so after both blocks it shows only
            ' whether the SetValue write threw (0) or not (1).
            REG_STATUS = 1
            My.Computer.Registry.LocalMachine.CreateSubKey(RegReadVal, RegistryKeyPermissionCheck.ReadWriteSubTree)
        Catch ex As Exception
            REG_STATUS = 0
            pms.JK_ApplicationLogWritter(ex)
        End Try
        Try
            REG_STATUS = 1
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\" + RegReadVal, ValueName, keyVal)
        Catch ex As Exception
            REG_STATUS = 0
            pms.JK_ApplicationLogWritter(ex)
        End Try
        Try
            RegValue = (My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\" + RegReadVal, ValueName, String.Empty))
            If (IsNothing(RegValue)) Then
                RegValue = ""
            End If
        Catch ex As Exception
            RegValue = ""
            pms.JK_ApplicationLogWritter(ex)
        End Try
        ' A read-back equal to keyVal overrides 0 or 1 with 2. The function has no declared type,
        ' so the Short is returned as Object.
        If (keyVal = RegValue) Then
            REG_STATUS = 2
        End If
        Return REG_STATUS
    End Function

    Public Function JK_DeleteRegKeyName(Optional ByVal RegKeyname As String = "RegistrySetValueForMyOperator", Optional ByVal info As String = "") As Short
        If RegKeyname = "" Then
            If info = "" Then
                RegReadVal = (SubKey)
            Else
                RegReadVal = ("SOFTWARE\RegistrySetValueForMyOperator\" + info.Trim())
            End If
        Else
            If info = "" Then
                RegReadVal = ("SOFTWARE\" + RegKeyname)
            Else
                RegReadVal = ("SOFTWARE\" + RegKeyname + "\" + info.Trim())
            End If
        End If


        Try
            ' DeleteSubKey raises if the key is missing or still has child keys. Any such error is
            ' logged and reported as 0.
            My.Computer.Registry.LocalMachine.DeleteSubKey(RegReadVal)
            Return 1
        Catch ex As Exception
            pms.JK_ApplicationLogWritter(ex)
            Return 0
        End Try

    End Function
    Public Function JK_ReadRegKeys(Optional ByVal RegKeyname As String = "RegistrySetValueForMyOperator", Optional ByVal info As String = "") As String
        Dim RegValue As String = String.Empty
        If RegKeyname = "" Then
            If info = "" Then
                RegReadVal = SubKey
            Else
                RegReadVal = ("SOFTWARE\RegistrySetValueForMyOperator\" + info.Trim())
            End If
        Else
            If info = "" Then
                RegReadVal = ("SOFTWARE\" + RegKeyname)
            Else
                RegReadVal = ("SOFTWARE\" + RegKeyname + "\" + info.Trim())
            End If
        End If

        Try
            RegValue = (My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\" + RegReadVal, ValueName, String.Empty))

            If (IsNothing(RegValue)) Then
                RegValue = ""
            End If
        Catch ex As Exception
            pms.JK_ApplicationLogWritter(ex)
            RegValue = String.Empty
        End Try

        If (IsNothing(RegValue)) Then
            RegValue = String.Empty
        End If

        ' When the info-specific value is empty or unreadable, the read falls back to the parent
        ' subkey without info. A value stored at the key-name level then answers for every info
        ' suffix.
        If (RegValue.Equals(String.Empty)) Then
            If (RegKeyname = "") Then
                RegReadVal = SubKey
            Else
                RegReadVal = "SOFTWARE\" + RegKeyname
            End If
            Try
                RegValue = (My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\" + RegReadVal, ValueName, String.Empty))

                If (IsNothing(RegValue)) Then
                    RegValue = ""
                End If
            Catch ex As Exception
                pms.JK_ApplicationLogWritter(ex)
                RegValue = String.Empty
            End Try
        End If
        Return RegValue
    End Function
    ''' <summary>
    ''' Returns 1 or 0 for write success and 2 when the stored value equals keyVal. It returns 0
    ''' when an existing value with a different decrypted prefix is left untouched.
    ''' </summary>
    Public Function JK_CreateAndSetKeysOld(ByVal keyVal As String, Optional ByVal RegKeyname As String = "RegistrySetValueForMyOperator", Optional ByVal info As String = "")

        ' Read Keys
        ' INSERT REG KEY
        Dim RegValue As String = String.Empty
        If RegKeyname = "" Then
            If info = "" Then
                RegReadVal = SubKey
            Else
                RegReadVal = ("SOFTWARE\RegistrySetValueForMyOperator\" + info.Trim())
            End If
        Else
            If info = "" Then
                RegReadVal = ("SOFTWARE\" + RegKeyname)
            Else
                RegReadVal = ("SOFTWARE\" + RegKeyname + "\" + info.Trim())
            End If
        End If

        Dim REG_STATUS As Short
        Try
            RegValue = (My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\" + RegReadVal, ValueName, String.Empty))
            If (IsNothing(RegValue)) Then
                RegValue = ""
            End If
        Catch ex As Exception
            RegValue = ""
            pms.JK_ApplicationLogWritter(ex)
        End Try
        ' With no existing value, it creates the subkey, writes keyVal and reads it back, so 2
        ' confirms the write.
        If (RegValue.Equals(String.Empty)) Then
            Try
                My.Computer.Registry.LocalMachine.CreateSubKey(RegReadVal, RegistryKeyPermissionCheck.ReadWriteSubTree)
                REG_STATUS = 1
            Catch ex As Exception
                REG_STATUS = 0
                pms.JK_ApplicationLogWritter(ex)
            End Try
            Try
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\" + RegReadVal, ValueName, keyVal)
                REG_STATUS = 1
            Catch ex As Exception
                REG_STATUS = 0
                pms.JK_ApplicationLogWritter(ex)
            End Try
            Try
                RegValue = (My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\" + RegReadVal, ValueName, String.Empty))
                If (IsNothing(RegValue)) Then
                    RegValue = ""
                End If
            Catch ex As Exception
                RegValue = ""
                pms.JK_ApplicationLogWritter(ex)
            End Try
        Else
            ' An existing value is replaced only when it and keyVal, after decryption, share the
            ' same text before the first "::", compared case-insensitively. For example, "ABC::1"
            ' and "abc::2" match on "ABC".
            Dim RegKeyInstance As New PmsGuidSourceNet4.Encrypt
            Dim tempKey As String = String.Empty
            Dim SplitKey As String = String.Empty
            Dim SplitRegKey As String = String.Empty
            tempKey = RegKeyInstance.decryption(keyVal)
            SplitKey = Split(tempKey, "::")(0)
            tempKey = String.Empty
            tempKey = RegKeyInstance.decryption(RegValue)
            SplitRegKey = Split(tempKey, "::")(0)
            ' If the prefixes differ, nothing is written and REG_STATUS keeps its default 0.
            If (SplitKey.ToUpper().Equals(SplitRegKey.ToUpper())) Then
                Try
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\" + RegReadVal, ValueName, keyVal)
                    REG_STATUS = 1
                Catch ex As Exception
                    REG_STATUS = 0
                    pms.JK_ApplicationLogWritter(ex)
                End Try
            End If
        End If
        ' In the existing-value branch RegValue is not re-read after the write, so 2 here means
        ' the stored value already equalled keyVal before this call.
        If (keyVal.Equals(RegValue)) Then
            REG_STATUS = 2
        End If
        Return REG_STATUS
    End Function
End Class
