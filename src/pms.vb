' Reads and decrypts this installation's registration record, builds an array describing the
' company, user and machine, and supplies small shared helpers for form key handling, error
' logging, one-time codes and a network check. The registration value is fetched through
' JK_KeyRegistration, decrypted by Encrypt and split on "::" into its fields. GatherInformation
' depends on the shared G_con connection being open and on LoginOperator already being set.
' Failures in the registration and information code are logged to RegLog.txt through
' JK_ApplicationLogWritter or skipped by On Error Resume Next, so callers get partly filled
' results rather than exceptions.
Imports System
Imports System.Management
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.ApplicationServices.ApplicationBase
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports ADODB
Imports system.Environment
Imports Microsoft.Win32
Imports System.IO
Imports System.Data.Odbc
Imports System.Data.OleDb
Module pms
    Public WArea As String
    Public FILE As String
    ''' <summary>
    ''' Shared ADODB connection that GatherInformation queries and reads a connection property from;
    ''' it must be open before that call.
    ''' </summary>
    Public G_con As ADODB.Connection
    Public RunFromNode As Boolean = True
    Public ExeVersion As String = "1.0"
    Public ADOStrcnn As String
    Public P_MasterStr As String
    Public TMP_IntSNo As Integer
    Public TMP_StrNo As Integer
    ''' <summary>
    ''' Stored by GatherInformation in slot 9 of its result.
    ''' </summary>
    Public LoginOperator As String
    Public JK_FrmRegistraionWithMnEidJK As JK_FrmRegistrationWithMnEid
    Public JK_FrmRegistraionJK As JK_FrmRegistration
    Public D_pwd As String
    Public Declare Function SendMessage Lib "user32" Alias _
"SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, _
ByVal wParam As Integer, ByRef lParam As Integer) As Integer
    Public Declare Function SetParent Lib "user32" _
                       (ByVal hWndChild As Integer, _
                        ByVal hWndNewParent As Integer) As Integer

    Public Declare Function GetWindowRect Lib _
                       "user32" (ByVal hwnd As Integer, _
                                 ByRef lpRect As RECT) As Integer
    ''' <summary>
    ''' Field order Left, Top, Right, bottom follows the Win32 RECT layout, which GetWindowRect
    ''' fills by reference.
    ''' </summary>
    Public Structure RECT
        Public Left As Integer
        Public Top As Integer
        Public Right As Integer
        Public bottom As Integer
    End Structure
    ''' <summary>
    ''' Outputs are set only when the decrypted value has "::" separators; Guid receives the raw
    ''' stored string before decryption. Fields 0 to 3 become RegNo, HDSignature, Nsystem and the
    ''' date text.
    ''' </summary>
    Public Sub JK_LoadGuidInformation(ByRef RegNo As String, ByRef HDSignature As String, ByRef Guid As String, ByRef Vdate As String, ByRef Nsystem As String, Optional ByVal info As String = "")
        Try
            Dim RegKeyByte As String = String.Empty
            Dim Regkeystr2 As String = String.Empty
            Dim RegkeyStr1 As Object
            Dim SecurityClass As New JK_ClassSyManager
            Dim Encrypt As New Encrypt
            Dim regKey As New JK_KeyRegistration

            ' Lowercasing and mapping ".accdb" to ".mdb" makes both database extensions look up
            ' the same key.
            If info <> "" Then
                info = Replace(LCase(info), ".accdb", ".mdb")
            End If

            Try
                Regkeystr2 = regKey.JK_ReadRegKeys("RegistrySetValueForMyOperator", info)
                Guid = Regkeystr2
                RegKeyByte = Encrypt.decryption(Regkeystr2)
            Catch ex As Exception
                JK_ApplicationLogWritter(ex)
            End Try
            ' If the read or decryption failed, RegKeyByte is still empty, and an upper bound of 0
            ' or less triggers the fallback below.
            RegkeyStr1 = Split(RegKeyByte, "::")

            If UBound(RegkeyStr1) <= 0 Then
                Try
                    ' The fallback reads the same value name with an empty info argument.
                    Regkeystr2 = regKey.JK_ReadRegKeys("RegistrySetValueForMyOperator", "")
                    Guid = Regkeystr2
                    RegKeyByte = Encrypt.decryption(Regkeystr2)
                Catch ex As Exception
                    JK_ApplicationLogWritter(ex)
                End Try

                RegkeyStr1 = Split(RegKeyByte, "::")
                If UBound(RegkeyStr1) > 0 Then
                    RegNo = RegkeyStr1(0)
                    HDSignature = RegkeyStr1(1)
                    Nsystem = RegkeyStr1(2)
                    ' The first two slash-separated parts are swapped, so "1/2/3" becomes "2/1/3"
                    ' before CDate parses it under the current culture.
                    Dim ddarr As String() = Split(RegkeyStr1(3), "/")
                    Dim dd1 As String = ddarr(1) & "/" & ddarr(0) & "/" & ddarr(2)

                    Try
                        Vdate = CDate(dd1).ToShortDateString
                    Catch ex As Exception
                        Vdate = Nothing
                    End Try

                    Try
                        ' If the swapped form did not parse, the unswapped text is tried; if that
                        ' also fails, Vdate stays Nothing.
                        If IsNothing(Vdate) Then
                            Vdate = CDate(RegkeyStr1(3)).ToShortDateString
                        End If
                    Catch ex As Exception
                    End Try
                End If
            Else
                RegNo = RegkeyStr1(0)
                HDSignature = RegkeyStr1(1)
                Nsystem = RegkeyStr1(2)
                Dim ddarr As String() = Split(RegkeyStr1(3), "/")
                Dim dd1 As String = ddarr(1) & "/" & ddarr(0) & "/" & ddarr(2)

                Try
                    Vdate = CDate(dd1).ToShortDateString
                Catch ex As Exception
                    Vdate = Nothing
                End Try

                Try
                    If IsNothing(Vdate) Then
                        Vdate = CDate(RegkeyStr1(3)).ToShortDateString
                    End If
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception
            JK_ApplicationLogWritter(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The returned array has 18 slots (0 to 17); slot 17 is never set. With On Error Resume Next,
    ''' any failing step is skipped and its slot stays Nothing.
    ''' </summary>
    Public Function GatherInformation(ByVal regno As String, ByVal guid As String, ByVal Exeversion As String) As String()
        On Error Resume Next
        Dim comparea(17) As String
        
        Dim Encrypt As New Encrypt
        Dim i As Integer = 0
        Dim rs As New ADODB.Recordset
        ' A static cursor makes RecordCount usable; only the first Company row is read, and slots
        ' 0 to 6 stay Nothing when the table is empty.
        rs.Open("select * from Company", G_con, CursorTypeEnum.adOpenStatic)
        i = rs.RecordCount
        If i > 0 Then
            rs.MoveFirst()
            comparea.SetValue(rs.Fields("shortname").Value, 0)
            comparea.SetValue(rs.Fields("address1").Value & "," & rs.Fields("address2").Value, 1)
            comparea.SetValue(rs.Fields("city").Value, 2)
            comparea.SetValue(rs.Fields("state").Value, 3)
            comparea.SetValue(rs.Fields("phone1").Value, 4)
            comparea.SetValue(rs.Fields("email").Value, 5)
            ' rdlog is decrypted only when not null; otherwise slot 6 holds an empty string.
            If IsDBNull(rs.Fields("rdlog").Value) = False Then
                comparea.SetValue(Encrypt.decryption(rs.Fields("rdlog").Value), 6)
            Else
                comparea.SetValue("", 6)
            End If

        End If
        rs.Close()
        comparea.SetValue(regno, 7)
        comparea.SetValue(guid, 8)
        comparea.SetValue(LoginOperator, 9)
        ' Keeps the text after the last backslash of connection property 7; for "a\b\c.mdb" the
        ' last backslash is at 3, giving Substring(4, 5) = "c.mdb".
        comparea.SetValue(G_con.Properties(7).Value.ToString.Substring(G_con.Properties(7).Value.ToString.LastIndexOf("\") + 1, G_con.Properties(7).Value.ToString.Length - G_con.Properties(7).Value.ToString.LastIndexOf("\") - 1), 10)
        comparea.SetValue(My.Computer.Name, 11)
        ' Whether a system battery is present decides the "Desktop" or "Laptop" label.
        If System.Windows.Forms.SystemInformation.PowerStatus.BatteryChargeStatus = BatteryChargeStatus.NoSystemBattery Then
            comparea.SetValue("Desktop", 12)
        Else
            comparea.SetValue("Laptop", 12)
        End If
        comparea.SetValue(My.Computer.Info.OSFullName, 13)
        comparea.SetValue(My.Application.Info.DirectoryPath, 14)
        comparea.SetValue(Exeversion, 15)
        comparea.SetValue("", 16)
        Return comparea
    End Function
    ''' <summary>
    ''' Intended for KeyPress handlers; the return value is never assigned, so it is always 0.
    ''' </summary>
    Public Function KeyF(ByVal K As System.Windows.Forms.KeyPressEventArgs) As Int32
        On Error Resume Next
        ' Enter is turned into Tab to move focus forward.
        If K.KeyChar = ControlChars.Cr Then
            SendKeys.Send(vbTab)
        End If
    End Function
    ''' <summary>
    ''' The Up arrow sends Shift+Tab, moving focus backward as KeyF's Enter handling moves it
    ''' forward; it also always returns 0.
    ''' </summary>
    Public Function Keyb(ByVal K As System.Windows.Forms.KeyEventArgs) As Int32
        On Error Resume Next
        If K.KeyCode = System.Windows.Forms.Keys.Up Then
            SendKeys.Send("+" & vbTab)
        End If
    End Function


    ''' <summary>
    ''' Creates the log folder under the startup path if needed, then appends the full exception
    ''' text preceded by a newline.
    ''' </summary>
    Public Sub JK_ApplicationLogWritter(ByVal err As Exception)
        Dim JKUp_PathLog As String = System.Windows.Forms.Application.StartupPath & "\OPERATION\ERROR\RegLog.txt"

        If Directory.Exists(System.Windows.Forms.Application.StartupPath & "\OPERATION\ERROR") = False Then
            Directory.CreateDirectory(System.Windows.Forms.Application.StartupPath & "\OPERATION\ERROR")
        End If

        System.IO.File.AppendAllText(JKUp_PathLog, String.Format("{0}{1}", Environment.NewLine, err.ToString))
    End Sub

    ''' <summary>
    ''' Writes plain messages to the same RegLog.txt file, in the same format as
    ''' JK_ApplicationLogWritter.
    ''' </summary>
    Public Sub JK_ApplicationLogWritterText(ByVal err As String)
        Dim JKUp_PathLog As String = System.Windows.Forms.Application.StartupPath & "\OPERATION\ERROR\RegLog.txt"

        If Directory.Exists(System.Windows.Forms.Application.StartupPath & "\OPERATION\ERROR") = False Then
            Directory.CreateDirectory(System.Windows.Forms.Application.StartupPath & "\OPERATION\ERROR")
        End If

        System.IO.File.AppendAllText(JKUp_PathLog, String.Format("{0}{1}", Environment.NewLine, err.ToString))
    End Sub
    ''' <summary>
    ''' Returns a four-digit string as Object; leading zeros are kept because digits are
    ''' concatenated as text.
    ''' </summary>
    Public Function generateOTP()
        On Error Resume Next
        Dim numLetters As Integer = 4
        Dim strPool As String = "0123456789"
        Dim rnd As New System.Security.Cryptography.RNGCryptoServiceProvider()
        Dim strAuthCode As String = String.Empty
        Dim i As Integer
        For i = 0 To numLetters - 1
            Dim rndBytes(3) As Byte
            rnd.GetBytes(rndBytes)
            ' Four random bytes are read as an unsigned 32-bit value, and the value modulo 10
            ' gives the digit; for example, 1234567 gives 7.
            Dim rndIndex As Integer = CInt(BitConverter.ToUInt32(rndBytes, 0) Mod CUInt(strPool.Length))
            strAuthCode = strAuthCode & rndIndex.ToString
        Next
        Return strAuthCode
    End Function
    ''' <summary>
    ''' Returns 1 only when a network is available and a public host name resolves through DNS; any
    ''' lookup exception or no network gives 0.
    ''' </summary>
    Public Function InternetCheckConnectionjk()
        If My.Computer.Network.IsAvailable Then
            Try
                Net.Dns.GetHostEntry("www.google.com")
                Return 1
            Catch ex As Exception
                Return 0
            End Try
        Else
            Return 0
        End If
    End Function
End Module
