Imports System.Security.Cryptography
Imports System.IO
Imports System.Management
''' <summary>
''' Wraps the license check for this installation: it asks a web service to confirm or issue a GUID
''' tied to the registration number and the disk signature, and stores that GUID in the registry. If
''' the service cannot be used, it checks the stored registry value instead.
''' </summary>
Public Class JK_ClassSyManager
#Region "Function & Procedure"
    ''' <summary>
    ''' Holds the server message taken from the service after a successful check code of 1 or 2.
    ''' </summary>
    Public ServerMsg As String
    ''' <summary>
    ''' Holds the service's error text, set whenever the service call returns, even when it
    ''' succeeds.
    ''' </summary>
    Public ServerErrorMsg As String
    Private Structure GUID
        Dim Data1 As String
    End Structure
    ''' <summary>
    ''' Builds a padding string of ExpectedLen minus ActualLen zeros, so 6 and 4 give "00". If
    ''' ActualLen is larger, the count is negative and the String constructor throws.
    ''' </summary>
    Public Function LeadingZeros(ByRef ExpectedLen As Short, ByRef ActualLen As Short) As String
        Return New String("0"c, ExpectedLen - ActualLen)
    End Function
    ''' <summary>
    ''' Returns the GUID and reports the outcome through check. An empty RegNo gives -1, a failed
    ''' key read gives 0, a service result gives 1 or 2 and passes on the GUID, and an unreachable
    ''' service gives 6 in online-only mode. Otherwise an offline check runs, which gives 2 when
    ''' valid, 4 when expired and 5 when more operators are logged in than the limit allows.
    ''' </summary>
    Public Function JK_LoadWebserviceForGuidCreation(ByVal RegNo As String, ByVal MobNo As String, ByVal EmailID As String, ByVal Gstno As String, ByRef check As String, ByVal CreatGid As Boolean, Optional ByVal CheckOnlineOnly As Boolean = False, Optional ByVal info As String = "") As String
        Dim cid As String 'to store the guid of the user
        Dim a 'to store the splitted values of the register key value
        Dim n As Integer 'to store the splitted value
        Dim cn As Integer 'to store the active node
        Dim str As String 'to store the message
        Dim ip() As String 'to store the ip of the system
        Dim rek As String 'to read the register key
        On Error GoTo L1
        ' A time-only value kept as a marker for "no last-login date found". The comparison after
        ' the offline date lookup tests against the same text.
        Dim dD As DateTime = "12:00:00 AM " '21/08/2019    
        Dim J As New JK_ClassSyManager
        Dim En As New Encrypt
        Dim jkkeyR As New JK_KeyRegistration
        Dim strip As String
        Dim gid As String
        Dim rs As New ADODB.Recordset

        ' Lower-cases info and maps ".accdb" to ".mdb", so both database file types give the same
        ' info value for the registry calls.
        If info <> "" Then info = Replace(LCase(info), ".accdb", ".mdb")
        ' Takes RegNo from the first "::" field of the decrypted stored key. It tries the
        ' info-specific key first and then the default key. If neither splits into at least two
        ' fields, the function leaves with check 0 and no return value set.
        If CreatGid = False Or RegNo = "" Then
            rek = jkkeyR.JK_ReadRegKeys("RegistrySetValueForMyOperator", info)
            rek = En.decryption(rek)
            a = Split(rek, "::") 'splitint the retrieved values by register key
            If UBound(a) <= 0 Then
                rek = jkkeyR.JK_ReadRegKeys("RegistrySetValueForMyOperator", "")
                rek = En.decryption(rek)
                a = Split(rek, "::") 'splitint the retrieved values by register key
                If UBound(a) <= 0 Then
                    check = 0
                    Exit Function
                Else
                    RegNo = a(0)
                End If
            Else
                RegNo = a(0)
            End If
        End If
        If LTrim(RTrim(RegNo)) = "" Then
            MsgBox("Please Enter RegNo ???", 64 + 0, "License Verification")
            check = -1
            Exit Function
        End If
        check = 0
        strip = J.JKGetHDSignature()
        JK_ApplicationLogWritterText("HDSignature= " & strip)
        ' Counts operators whose ActiveLogin is -1 (True), but only when the connection is open
        ' (State 1). Otherwise cn stays 0 and is sent to the service as the active node count.
        If Not IsNothing(G_con) Then
            If G_con.State = 1 Then
                rs.Open("select count(ActiveLogin) as Total from Operator Where ActiveLogin = -1", G_con, 3, -1)
                cn = rs.Fields("Total").Value
                rs.Close()
            End If
        End If
        JK_ApplicationLogWritterText("Cnode= " & cn.ToString)
        JK_ApplicationLogWritterText("RegNo, HDSignature, MobNo, EmailID, check, Cnode, CreatGid =" & RegNo & "," & strip & "," & MobNo & "," & EmailID & "," & check & "," & cn.ToString & "," & CreatGid.ToString)
        ' From here on, an error in creating or calling the service jumps to L0 rather than L1.
        On Error GoTo L0
        Dim ASC1 As New pmswebservice.Service
        cid = ASC1.CheckAndSetGuidMultiUserWithGstno(RegNo, strip, MobNo, EmailID, Gstno, check, cn, CreatGid, True)
        ' An empty GUID from the service ends the function with an empty result and the service's
        ' error text.
        If cid = "" Then JK_LoadWebserviceForGuidCreation = "" : ServerErrorMsg = ASC1.GateServerError : Exit Function
        ServerErrorMsg = ASC1.GateServerError
        JK_ApplicationLogWritterText("cid= " & cid)
        JK_ApplicationLogWritterText("check= " & check)
        ' After a successful call, registry, file and detail-upload errors are ignored, so the
        ' GUID is still returned.
        On Error Resume Next
        Dim jkkeyreg As New JK_KeyRegistration
        ' Codes 1 and 2 take the same steps. They replace the stored key with the new GUID, write
        ' an empty SerGKey.TXT unless running from a node, save the server message and send
        ' machine details back to the service.
        If Val(check) = 1 Then
            jkkeyreg.JK_DeleteRegKeyName("RegistrySetValueForMyOperator", info)
            jkkeyreg.JK_CreateAndSetKeys(cid, "RegistrySetValueForMyOperator", info)
            If RunFromNode = False Then jkWriteKeyFiles("SerGKey.TXT", "")
            ServerMsg = ASC1.GateServerMsg()
            Dim param() As String = GatherInformation(RegNo, cid, ExeVersion)
            ASC1.AcceptGuidDetail(param)
        ElseIf Val(check) = 2 Then
            jkkeyreg.JK_DeleteRegKeyName("RegistrySetValueForMyOperator", info)
            jkkeyreg.JK_CreateAndSetKeys(cid, "RegistrySetValueForMyOperator", info)
            If RunFromNode = False Then jkWriteKeyFiles("SerGKey.TXT", "")
            ServerMsg = ASC1.GateServerMsg()
            Dim param1() As String = GatherInformation(RegNo, cid, ExeVersion)
            ASC1.AcceptGuidDetail(param1)
        End If
        JK_LoadWebserviceForGuidCreation = cid
        Exit Function
' Service failures land here. In online-only mode they return empty with check 6; otherwise
' control falls through into the offline check below.
L0:
        On Error GoTo L2
        If CheckOnlineOnly = True Then JK_LoadWebserviceForGuidCreation = "" : check = 6 : ServerErrorMsg = ASC1.GateServerError : Exit Function
' Errors raised before the service call arrive here directly, through the handler set at the top.
L1:
        JK_ApplicationLogWritterText("xx1: =" & Err.GetException?.ToString)
        ' From now on each error is logged and execution resumes at the next statement, so a
        ' failing step does not stop the offline check.
        On Error GoTo L2
        If CheckOnlineOnly = True Then
            JK_LoadWebserviceForGuidCreation = "" : check = 0
        Else
            check = 0
            ' Recomputes the expected encrypted text from RegNo and the disk signature. The stored
            ' key passes only if it contains that text.
            gid = JK_CreateGuid.CreateGuidNo(RegNo, strip)
            rek = jkkeyR.JK_ReadRegKeys("RegistrySetValueForMyOperator", info)
            If InStr(rek, gid) > 0 Then
                check = 2 : JK_LoadWebserviceForGuidCreation = rek

                If Not IsNothing(G_con) Then
                    If G_con.State = 1 Then
                        rs.Open("select count(ActiveLogin) as Total from Operator Where ActiveLogin = -1", G_con, 3, -1)

                        cn = rs.Fields("Total").Value
                        rs.Close()


                        ' Reads the last login date of the current operator, doubling quotes so a
                        ' name containing an apostrophe stays valid SQL.
                        rs.Open("select LastLoginDate from Operator Where UserName ='" & Replace(LoginOperator, "'", "''") & "'", G_con, 3, -1)
                        If rs.RecordCount > 0 Then
                            If Not IsDBNull(rs.Fields(0).Value) Then
                                dD = rs.Fields(0).Value
                            End If
                        End If
                        rs.Close()
                    End If

                    ' Decrypts the stored key into "::" fields. a(2) is used as the operator limit
                    ' and a(3) as an expiry date in slash form.
                    rek = En.decryption(rek)
                    a = Split(rek, "::") 'splitint the retrieved values by register key
                    If UBound(a) <= 0 Then
                        check = 0 : Exit Function
                    End If
                    ' Compares the last login date with the expiry when one was found, or today's
                    ' date when none was. The first two slash parts of a(3) are swapped before
                    ' CDate, so "p/q/r" is parsed as "q/p/r".
                    If dD <> ("12:00:00 AM ") Then
                        '19/08/2019    
                        If CDate(Format(dD, "dd/MM/yyyy")) > CDate(Split(a(3), "/")(1) & "/" & Split(a(3), "/")(0) & "/" & Split(a(3), "/")(2)) Then
                            check = 4
                            Exit Function
                        End If
                    Else
                        If CDate(Format(Today, "dd/MM/yyyy")) > CDate(Split(a(3), "/")(1) & "/" & Split(a(3), "/")(0) & "/" & Split(a(3), "/")(2)) Then
                            check = 4
                            Exit Function
                        End If
                    End If
                    ' A limit of zero or a non-numeric limit means no cap. With a limit of 3 and 4
                    ' active logins, check becomes 5.
                    If Val(a(2)) > 0 Then
                        If Val(a(2)) < Val(cn) Then
                            check = 5
                            Exit Function
                        End If
                    End If
                    ' Without a database connection, the date and limit checks are skipped and
                    ' check stays at the 2 set earlier.
                    check = 2
                End If
            End If
        End If
        JK_LoadWebserviceForGuidCreation = rek
        Exit Function
' Shared error sink for the fallback path: it logs the error and continues after the failing line.
L2:
        JK_ApplicationLogWritter(Err.GetException)
        Resume Next
    End Function
    ''' <summary>
    ''' Tries three sources in order and keeps the first non-empty one. First, fixed drives through
    ''' a WMI scope on this machine; second, every Win32_DiskDrive instance; third, the registry
    ''' mount data for C:. Colons are removed, and the result is empty if all three fail.
    ''' </summary>
    Public Function JKGetHDSignature() As String
        Dim sHdSignature As String = String.Empty
        Dim sHDSerialNumber As String = String.Empty
        Try
            Dim osScope As New System.Management.ManagementScope("\\" & System.Environment.MachineName & "\root\cimv2")
            Dim osQuery As New SelectQuery("SELECT * FROM Win32_DiskDrive WHERE MediaType LIKE 'Fixed%'")
            Dim osSearcher As New ManagementObjectSearcher(osScope, osQuery)
            For Each wmi_HD As ManagementObject In osSearcher.Get()
                For Each property_d As PropertyData In wmi_HD.Properties
                    If Not property_d.Value Is Nothing Then
                        If LCase(property_d.Name) = "signature" Then
                            sHDSerialNumber = property_d.Value.ToString
                            ' Leaves only the property loop. The check after it stops the drive
                            ' loop at the first drive that has a signature.
                            Exit For
                        End If
                    End If
                Next
                If Not sHDSerialNumber.Equals(String.Empty) Then
                    Exit For
                End If
            Next
            If Not sHDSerialNumber.Equals(String.Empty) Then
                sHdSignature = Replace(sHDSerialNumber, ":", "").ToString()
            End If
        Catch ex As Exception
            JK_ApplicationLogWritter(ex)
        End Try
        Try
            If sHdSignature.Equals(String.Empty) Then
                Dim mbmtScope As Management.ManagementClass = New Management.ManagementClass("Win32_DiskDrive")
                Dim mbInstances As ManagementObjectCollection = mbmtScope.GetInstances()
                For Each hardDrive As ManagementObject In mbInstances
                    ' A drive with no signature gives Nothing here. ToString then throws, and the
                    ' catch ends this second attempt.
                    sHDSerialNumber = hardDrive("signature").ToString()
                    If Not sHDSerialNumber.Equals(String.Empty) Then
                        Exit For
                    End If
                Next
                If Not sHDSerialNumber.Equals(String.Empty) Then
                    sHdSignature = Replace(sHDSerialNumber, ":", "").ToString()
                End If
            End If
        Catch ex As Exception
            JK_ApplicationLogWritter(ex)
        End Try

        Try
            If sHdSignature.Equals(String.Empty) Then
                sHDSerialNumber = JKGetHDSignatureNew()
                If Not sHDSerialNumber.Equals(String.Empty) Then
                    sHdSignature = Replace(sHDSerialNumber, ":", "").ToString()
                End If
            End If
        Catch ex As Exception
            JK_ApplicationLogWritter(ex)
        End Try
        Return sHdSignature
    End Function

    ''' <summary>
    ''' Reads the binary mount entry for C: and turns its first four bytes into an Int32 string, so
    ''' bytes 01 00 00 00 give "1". A missing value or one shorter than four bytes is logged and
    ''' gives "".
    ''' </summary>
    Public Function JKGetHDSignatureNew() As String
        On Error GoTo L0
        Dim FromReg() As Byte
        FromReg = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\MountedDevices", "\DosDevices\C:", String.Empty)
        Dim Signature(0 To 3) As Byte
        For i = 0 To 3
            Signature(i) = FromReg(i)
        Next
        Dim stt As String = BitConverter.ToInt32(Signature, 0).ToString
        Return stt
L0:
        JK_ApplicationLogWritter(Err.GetException)
        Return ""
    End Function

    ''' <summary>
    ''' Writes KeyVALjk to RegKeySet\KeyFileName under the application folder. It creates the folder
    ''' if needed and replaces any existing file; errors are logged and skipped.
    ''' </summary>
    Private Sub jkWriteKeyFiles(Optional ByVal KeyFileName As String = "KEY.TXT", Optional ByVal KeyVALjk As String = "")
        On Error GoTo L0


        Dim str As String
        Dim str1 As String = ""
        Dim str_head As String
        Dim pf As String
        str_head = My.Application.Info.DirectoryPath
        str1 = str_head & "\RegKeySet"
        If Directory.Exists(str1) = False Then
            Directory.CreateDirectory(str1)
        End If

        Dim strgf As String = KeyVALjk
        pf = str1 & "\" & KeyFileName
        If IO.File.Exists(pf) = False Then
        Else
            IO.File.Delete(pf)
        End If
        Dim sw As New StreamWriter(pf, False)
        sw.Write(strgf)
        sw.Close()
        Exit Sub
L0:
        JK_ApplicationLogWritter(Err.GetException)
        Resume Next
    End Sub
#End Region
End Class
Public Module JK_CreateGuid
#Region "Function & Procedure"
    ''' <summary>
    ''' One Encrypt instance shared by every call in this module.
    ''' </summary>
    Dim En As New Encrypt
    ''' <summary>
    ''' Encrypts "RegNo::signature" with the colons removed from the signature. The offline check
    ''' matches the stored registry key against this result, so both must be made from the same
    ''' inputs.
    ''' </summary>
    Public Function CreateGuidNo(ByVal strText As String, ByVal Hdsign As String) As String
        On Error GoTo L0
        Dim gid As String
        Dim Hdsign1 As String
        Hdsign1 = Replace(Hdsign, ":", "")
        Hdsign1 = strText & "::" & Hdsign1
        Dim s As String = En.encryption(Hdsign1)
        CreateGuidNo = s
        JK_ApplicationLogWritterText("sys GuidNo : " & CreateGuidNo)
        Exit Function
L0:
        JK_ApplicationLogWritter(Err.GetException)
        Resume Next
    End Function
#End Region
End Module
