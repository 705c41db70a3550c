Option Explicit On
Imports System.IO
Imports System.Security
Public Class main

    ''' <summary>
    ''' These five fields are passed to JK_LoadGuidInformation by the constructors and
    ''' LoadLicenceInformation, and the get* properties below only read them back. Calling
    ''' LoadLicenceInformation again reloads them.
    ''' </summary>
    Private RegNo As String
    Private HdSignature As String
    Private Vdate As String
    Private GuidNo As String
    Private NoOfSys As String

    ''' <summary>
    ''' Backs Proinfo. The connection-based entry points set it from connection property index 7. It
    ''' is then handed to JK_LoadGuidInformation, JK_LoadWebserviceForGuidCreation and
    ''' JK_CreateAndSetKeys, so it must be set before those calls.
    ''' </summary>
    Private info As String

    Public ReadOnly Property getLicenceNo() As String
        Get
            Return RegNo
        End Get
    End Property
    Public ReadOnly Property getHardDiscSign() As String
        Get
            Return HdSignature
        End Get
    End Property
    Public ReadOnly Property getTillValid() As String
        Get
            Return Vdate
        End Get
    End Property
    Public ReadOnly Property getGUID() As String
        Get
            Return GuidNo
        End Get
    End Property
    Public ReadOnly Property getUseNsystem() As String
        Get
            Return NoOfSys
        End Get
    End Property
    Public Property Proinfo() As String
        Get
            Proinfo = info
        End Get
        Set(ByVal value As String)
            info = value
        End Set
    End Property

#Region "Property added on 09/08/2014"
    ''' <summary>
    ''' These three properties pass straight through to RunFromNode, LoginOperator and ExeVersion.
    ''' The constructors and the load and show methods also write LoginOperator when given a
    ''' non-blank operator, so Myoperatorname returns whichever of those ran last.
    ''' </summary>
    Public Property SetRunFromNode() As String
        Get
            SetRunFromNode = RunFromNode
        End Get
        Set(ByVal value As String)
            RunFromNode = value
        End Set
    End Property
    Public Property Myoperatorname() As String
        Get
            Myoperatorname = LoginOperator
        End Get
        Set(ByVal value As String)
            LoginOperator = value
        End Set
    End Property
    Public Property getExeVersion() As String
        Get
            getExeVersion = ExeVersion
        End Get
        Set(ByVal value As String)
            ExeVersion = value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Loads into local variables only, so the instance fields stay untouched. The GUID is written
    ''' into rGuidNo and the licence number is returned. If the load raises, the error is logged and
    ''' execution resumes, so the function returns whatever jkLicNoc held at that point.
    ''' </summary>
    Public Function GetLicNoForCloud(ByVal DataFilePath As String, Optional ByRef rGuidNo As String = "") As String
        On Error GoTo err_
        Dim jkLicNoc As String = ""
        Dim jkHardSign As String = ""
        Dim tmpTillValid As String = ""
        Dim jkSerialNo As String = ""
        JK_LoadGuidInformation(jkLicNoc, jkHardSign, rGuidNo, tmpTillValid, jkSerialNo, DataFilePath)
        GetLicNoForCloud = jkLicNoc
        Exit Function
err_:
        JK_ApplicationLogWritter(Err.GetException())
        Resume Next
    End Function

    ''' <summary>
    ''' Does the same work as the connection constructor, so an existing instance can reload its
    ''' licence fields from a different connection. ShowRegistrationForm calls it to refresh RegNo
    ''' and Vdate before filling the form.
    ''' </summary>
    Public Sub LoadLicenceInformation(ByVal con As ADODB.Connection, Optional jkLoginOperator As String = "")
        On Error GoTo err_
        If (jkLoginOperator <> "") Then
            LoginOperator = jkLoginOperator
        End If
        ' G_con has to be assigned first, because Proinfo is read from G_con's property index 7 on
        ' the next line.
        G_con = con
        Proinfo = G_con.Properties(7).Value
        ' A fresh registration form is created here so that JK_FrmRegistraionJK exists before
        ' JK_LoadMain may call Show on it in its fall-through branch.
        JK_FrmRegistraionJK = New JK_FrmRegistration
        JK_LoadGuidInformation(RegNo, HdSignature, GuidNo, Vdate, NoOfSys, Proinfo)
        Exit Sub
err_:
        JK_ApplicationLogWritter(Err.GetException())
        Resume Next
    End Sub

    ''' <summary>
    ''' Unlike the blank constructor, this one passes Proinfo, taken from the connection, as the
    ''' sixth argument to JK_LoadGuidInformation.
    ''' </summary>
    Public Sub New(ByVal con As ADODB.Connection, Optional jkLoginOperator As String = "")
        On Error GoTo err_
        If (jkLoginOperator <> "") Then
            LoginOperator = jkLoginOperator
        End If
        G_con = con
        Proinfo = G_con.Properties(7).Value
        JK_FrmRegistraionJK = New JK_FrmRegistration
        JK_LoadGuidInformation(RegNo, HdSignature, GuidNo, Vdate, NoOfSys, Proinfo)
        Exit Sub
err_:
        JK_ApplicationLogWritter(Err.GetException())
        Resume Next
    End Sub

    ''' <summary>
    ''' Either builds its own Jet connection from R_pwd and R_file when R_Con is Nothing, or reuses
    ''' R_Con. In the reuse case it recovers FILE, D_pwd and Proinfo from connection property
    ''' indexes 7 and 63. It then optionally runs the online licence check.
    ''' </summary>
    Public Sub JK_LoadMain(ByVal OperatorName As String, ByVal R_Con As ADODB.Connection, ByVal CheckLicNo As Boolean, Optional ByRef R_pwd As String = "", Optional ByRef R_file As String = "")
        On Error GoTo err_

        If (OperatorName <> "") Then
            LoginOperator = OperatorName
        End If
        If R_Con Is Nothing Then
            D_pwd = R_pwd
            FILE = R_file

            ' A blank or whitespace-only password falls back to the built-in default before the
            ' connection string is assembled.
            If LTrim(RTrim(D_pwd)) = "" Then
                D_pwd = "DB_PASSWORD"
            End If

            ' A blank file name falls back to pms1 in the executable's folder. ".mdb" is appended
            ' on the next line, so R_file must be given without an extension. For example, with an
            ' application folder of C:\App, Data Source becomes C:\App\pms1.mdb.
            If LTrim(RTrim(FILE)) = "" Then
                WArea = My.Application.Info.DirectoryPath
                FILE = WArea & "\pms1"
            End If
            ADOStrcnn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & FILE & ".mdb;Persist Security Info=False;Jet OLEDB:Database Password=" & D_pwd

            G_con = New ADODB.Connection
            G_con.Open(ADOStrcnn)
        Else
            G_con = R_Con
            ' With a caller-supplied connection, FILE and D_pwd are read from properties at
            ' indexes 7 and 63. Proinfo gets the same index-7 value as FILE.
            FILE = G_con.Properties(7).Value
            D_pwd = G_con.Properties(63).Value
            Proinfo = G_con.Properties(7).Value
        End If
        If CheckLicNo Then
            Dim [myClass] As JK_ClassSyManager = New JK_ClassSyManager
            ' cvalue starts at "6". Unless the service call replaces it, the server-access failure
            ' branch below runs.
            Dim cvalue As String = "6"
            [myClass].JK_LoadWebserviceForGuidCreation("", "", "", "", cvalue, False, False, Proinfo)
            ' Status handling works as follows. "2" only informs. "4" and "5" show a warning and
            ' end the application. "6" warns but lets the program continue. Any other value opens
            ' the registration form created by the constructor.
            If cvalue = "2" Then
                MsgBox("you are old user", MsgBoxStyle.Information, "License Verification")
            ElseIf cvalue = "4" Then
                MsgBox("your License Period Has Been Expired !!!", MsgBoxStyle.Exclamation, "License Verification")
                Application.Exit()
            ElseIf cvalue = "5" Then
                MsgBox("Number Of Working Computer is Exided !!!", MsgBoxStyle.Exclamation, "License Verification")
                Application.Exit()
            ElseIf cvalue = "6" Then
                MsgBox("Access Of Server is Fail !!!", MsgBoxStyle.Exclamation, "License Verification")
            Else
                MsgBox("you are invalid user", MsgBoxStyle.Information, "License Verification")
                JK_FrmRegistraionJK.Show()
            End If
        End If
        Exit Sub
err_:
        JK_ApplicationLogWritter(Err.GetException())
        Resume Next
    End Sub

    ''' <summary>
    ''' Prefills and shows the registration form. The administrator check runs under Resume Next so
    ''' that a failed identity lookup never blocks the form. DefaultButton2 makes "No" the default,
    ''' and answering "No" returns without touching G_con or the form.
    ''' </summary>
    Public Sub ShowRegistrationForm(ByVal Con As ADODB.Connection, Optional jkLoginOperator As String = "", Optional ByVal mdiparent As Object = Nothing)
        On Error Resume Next
        Dim Ap As New Principal.WindowsPrincipal(Principal.WindowsIdentity.GetCurrent)
        If Not Ap.IsInRole(Principal.WindowsBuiltInRole.Administrator) Then
            Dim mr As MsgBoxResult
            mr = MsgBox("Please run the program as administrator to perform registration " &
                        "operation. Would you like to show registration form without " &
                        "administrator privilege ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Registration")
            If mr = MsgBoxResult.No Then
                Exit Sub
            End If
        End If
        ' From here on, errors are logged through err_ instead of being silently skipped.
        On Error GoTo err_
        G_con = Con
        If (jkLoginOperator <> "") Then
            LoginOperator = jkLoginOperator
        End If
        Proinfo = G_con.Properties(7).Value
        ' Reloads RegNo, Vdate and the other fields from Con. The form is then recreated on the
        ' next line, so the one LoadLicenceInformation built is replaced by a clean instance.
        LoadLicenceInformation(Con)
        JK_FrmRegistraionJK = New JK_FrmRegistration
        ' An empty RegNo means no licence is loaded, so the licence label is hidden and the
        ' licence box cleared. Both branches then prefill name and mobile from the first row of
        ' the company table.
        If RegNo = "" Then
            JK_FrmRegistraionJK.Label6.Visible = False
            JK_FrmRegistraionJK.txtLicenseNo.Text = ""
            Dim rs As New ADODB.Recordset
            rs.Open("select * from company", G_con, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockUnspecified)
            If rs.RecordCount > 0 Then
                ' The name column is preferred. shortName is used only when name is null or blank
                ' and txtName is still empty, which holds on the freshly created form.
                If System.DBNull.Value IsNot rs.Fields.Item("name").Value AndAlso Not rs.Fields.Item("name").Value.Trim.Equals(String.Empty) Then
                    JK_FrmRegistraionJK.txtName.Text = rs.Fields.Item("name").Value.Trim
                ElseIf System.DBNull.Value IsNot rs.Fields.Item("shortName").Value And JK_FrmRegistraionJK.txtName.Text.Trim.Equals(String.Empty) Then
                    If Not (rs.Fields.Item("shortName").Value.Trim.Equals(String.Empty)) Then
                        JK_FrmRegistraionJK.txtName.Text = rs.Fields.Item("shortName").Value.Trim
                    End If
                Else
                    JK_FrmRegistraionJK.txtName.Text = String.Empty
                End If
                If System.DBNull.Value IsNot rs.Fields.Item("phone1").Value AndAlso Not rs.Fields.Item("phone1").Value.Trim.Equals(String.Empty) Then
                    Dim phone1 As String = rs.Fields.Item("phone1").Value.ToString
                    ' Keeps only the digits of the part before the first comma. For example, "+91
                    ' 98765-43210, 022 1234" becomes "919876543210". A comma at index 0 fails the
                    ' > 0 test, so the whole string is used: ",123" becomes "123".
                    JK_FrmRegistraionJK.txtMobileNo.Text =
                        New String(phone1.Substring(0, IIf(phone1.IndexOf(",") > 0, phone1.IndexOf(","), phone1.Length)).
                            Where(Function(c) Char.IsDigit(c)).ToArray)
                ElseIf System.DBNull.Value IsNot rs.Fields.Item("phone2").Value And JK_FrmRegistraionJK.txtMobileNo.Text.Trim.Equals(String.Empty) Then
                    If Not (rs.Fields.Item("phone2").Value.Trim.Equals(String.Empty)) Then
                        Dim phone2 As String = rs.Fields.Item("phone2").Value.ToString
                        JK_FrmRegistraionJK.txtMobileNo.Text =
                            New String(phone2.Substring(0, IIf(phone2.IndexOf(",") > 0, phone2.IndexOf(","), phone2.Length)).
                                Where(Function(c) Char.IsDigit(c)).ToArray)
                    End If
                Else
                    JK_FrmRegistraionJK.txtMobileNo.Text = String.Empty
                End If
            End If
            rs.Close()
        Else
            ' Label6 is appended to rather than replaced. Because the form was just recreated, the
            ' result is the designer text followed by RegNo.
            JK_FrmRegistraionJK.Label6.Text = JK_FrmRegistraionJK.Label6.Text & RegNo
            JK_FrmRegistraionJK.Label6.Visible = True
            JK_FrmRegistraionJK.txtLicenseNo.Text = RegNo
            Dim rs As New ADODB.Recordset
            rs.Open("select * from company", G_con, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockUnspecified)
            If rs.RecordCount > 0 Then
                If System.DBNull.Value IsNot rs.Fields.Item("name").Value AndAlso Not rs.Fields.Item("name").Value.Trim.Equals(String.Empty) Then
                    JK_FrmRegistraionJK.txtName.Text = rs.Fields.Item("name").Value.Trim
                ElseIf System.DBNull.Value IsNot rs.Fields.Item("shortName").Value And JK_FrmRegistraionJK.txtName.Text.Trim.Equals(String.Empty) Then
                    If Not (rs.Fields.Item("shortName").Value.Trim.Equals(String.Empty)) Then
                        JK_FrmRegistraionJK.txtName.Text = rs.Fields.Item("shortName").Value.Trim
                    End If
                Else
                    JK_FrmRegistraionJK.txtName.Text = String.Empty
                End If
                If System.DBNull.Value IsNot rs.Fields.Item("phone1").Value AndAlso Not rs.Fields.Item("phone1").Value.Trim.Equals(String.Empty) Then
                    Dim phone1 As String = rs.Fields.Item("phone1").Value.ToString
                    JK_FrmRegistraionJK.txtMobileNo.Text =
                        New String(phone1.Substring(0, IIf(phone1.IndexOf(",") > 0, phone1.IndexOf(","), phone1.Length)).
                            Where(Function(c) Char.IsDigit(c)).ToArray)
                ElseIf System.DBNull.Value IsNot rs.Fields.Item("phone2").Value And JK_FrmRegistraionJK.txtMobileNo.Text.Trim.Equals(String.Empty) Then
                    If Not (rs.Fields.Item("phone2").Value.Trim.Equals(String.Empty)) Then
                        Dim phone2 As String = rs.Fields.Item("phone2").Value.ToString
                        JK_FrmRegistraionJK.txtMobileNo.Text =
                            New String(phone2.Substring(0, IIf(phone2.IndexOf(",") > 0, phone2.IndexOf(","), phone2.Length)).
                                Where(Function(c) Char.IsDigit(c)).ToArray)
                    End If
                Else
                    JK_FrmRegistraionJK.txtMobileNo.Text = String.Empty
                End If
            End If
            rs.Close()
        End If

        ' An empty Vdate hides the validity label. Otherwise Vdate is parsed with CDate in the
        ' current culture and appended in day/month/year form.
        If Vdate = "" Then
            JK_FrmRegistraionJK.Label7.Visible = False
        Else
            JK_FrmRegistraionJK.Label7.Text = JK_FrmRegistraionJK.Label7.Text & Format(CDate(Vdate), "dd/MM/yyyy")
            JK_FrmRegistraionJK.Label7.Visible = True
        End If

        ' When a parent is supplied, the form becomes an MDI child and the layout is cascaded.
        If Not IsNothing(mdiparent) Then
            JK_FrmRegistraionJK.MdiParent = mdiparent
            JK_FrmRegistraionJK.LayoutMdi(MdiLayout.Cascade)
        End If

        JK_FrmRegistraionJK.Show()
        ' Focus is set after Show, because a control on a form that is not yet shown cannot take
        ' focus.
        JK_FrmRegistraionJK.txtLicenseNo.Focus()
        Exit Sub
err_:
        JK_ApplicationLogWritter(Err.GetException())
        Resume Next
    End Sub

    'to generate registration form, this method is written
    Public Sub ShowAutoRegistrationForm(ByVal Con As ADODB.Connection, Optional jkLoginOperator As String = "")
        On Error Resume Next
        Dim Ap As New Principal.WindowsPrincipal(Principal.WindowsIdentity.GetCurrent)
        If Not Ap.IsInRole(Principal.WindowsBuiltInRole.Administrator) Then
            Dim mr As MsgBoxResult
            mr = MsgBox("Please run the program as administrator to perform registration " &
                        "operation. Would you like to show registration form without " &
                        "administrator privilege ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Registration")
            If mr = MsgBoxResult.No Then
                Exit Sub
            End If
        End If
        On Error GoTo err_
        G_con = Con
        If (jkLoginOperator <> "") Then
            LoginOperator = jkLoginOperator
        End If
        Proinfo = G_con.Properties(7).Value
        LoadLicenceInformation(Con)
        JK_FrmRegistraionWithMnEidJK = New JK_FrmRegistrationWithMnEid
        JK_FrmRegistraionWithMnEidJK.Show()
        Exit Sub
err_:
        JK_ApplicationLogWritter(Err.GetException())
        Resume Next
    End Sub

    ''' <summary>
    ''' Sends the licence number, mobile and e-mail to JK_LoadWebserviceForGuidCreation along with
    ''' Proinfo. The call's return value goes into getGuid. The status string placed in jcheckl is
    ''' converted implicitly to the Integer result, using the same codes JK_LoadMain checks. A
    ''' non-Nothing con replaces G_con before the call.
    ''' </summary>
    Public Function JK_LicenceVerify(Optional ByRef getGuid As String = "", Optional ByVal txtLicenseNo As String = "", Optional ByVal CheckOnlineOnly As Boolean = False, Optional ByVal txtMobileNo As String = "", Optional ByVal txtEmail As String = "", Optional ByVal con As ADODB.Connection = Nothing) As Integer
        On Error GoTo err_
        Dim [myClass] As JK_ClassSyManager = New JK_ClassSyManager
        Dim jcheckl As String = ""
        If Not IsNothing(con) Then G_con = con
        getGuid = [myClass].JK_LoadWebserviceForGuidCreation(txtLicenseNo, txtMobileNo, txtEmail, "", jcheckl, False, CheckOnlineOnly, Proinfo)
        JK_LicenceVerify = jcheckl
        Exit Function
err_:
        JK_ApplicationLogWritter(Err.GetException())
        Resume Next
    End Function

#Region "blank constructor added on 11/08/2014"
    ''' <summary>
    ''' No connection is involved here: Proinfo is not set, and JK_LoadGuidInformation is called
    ''' without its sixth argument.
    ''' </summary>
    Public Sub New()
        On Error GoTo err_
        JK_FrmRegistraionJK = New JK_FrmRegistration
        JK_LoadGuidInformation(RegNo, HdSignature, GuidNo, Vdate, NoOfSys)
        Exit Sub
err_:
        JK_ApplicationLogWritter(Err.GetException())
        Resume Next
    End Sub
#End Region

    ''' <summary>
    ''' Writes a single value, with no trailing newline, to RegKeySet\KeyFileName under the
    ''' executable's folder, creating the folder if needed. A blank KeyVALjk writes getGUID, so the
    ''' licence fields must already be loaded for that to be meaningful.
    ''' </summary>
    Public Sub jkWriteKeyFiles(Optional ByVal KeyFileName As String = "KEY.TXT", Optional ByVal KeyVALjk As String = "")
        On Error GoTo err_
        Dim KeyFilePath As String
        Dim jkCurDir As String = ""
        Dim KeyValue As String
        jkCurDir = My.Application.Info.DirectoryPath
        KeyFilePath = jkCurDir & "\RegKeySet"
        If Not Directory.Exists(KeyFilePath) Then
            Directory.CreateDirectory(KeyFilePath)
        End If

        If KeyVALjk.Trim.Equals(String.Empty) Then
            KeyValue = getGUID
        Else
            KeyValue = KeyVALjk
        End If

        KeyFilePath = KeyFilePath & "\" & KeyFileName

        ' Any existing file is deleted first. The StreamWriter below is opened with append set to
        ' False, so it would overwrite the file in any case.
        If Not IO.File.Exists(KeyFilePath) Then
        Else
            IO.File.Delete(KeyFilePath)
        End If
        Dim writer As New System.IO.StreamWriter(KeyFilePath, False)
        writer.Write(KeyValue)
        writer.Close()

        Exit Sub
err_:
        JK_ApplicationLogWritter(Err.GetException())
        Resume Next
    End Sub

    ''' <summary>
    ''' Reads the file written by jkWriteKeyFiles and passes its value, together with info, to
    ''' JK_CreateAndSetKeys. It returns "0" when the file is missing or empty, and otherwise returns
    ''' the value read.
    ''' </summary>
    Public Function jkCreateGuidByKeyFile(Optional ByVal KeyFileName As String = "KEY.TXT", Optional ByVal DellKeyFile As Boolean = True) As String
        On Error GoTo err_
        Dim objKeyReg As New JK_KeyRegistration
        Dim KeyFilePath As String = ""
        Dim jkCurDir As String = My.Application.Info.DirectoryPath
        KeyFilePath = jkCurDir & "\RegKeySet\" & KeyFileName
        If Not IO.File.Exists(KeyFilePath) Then Return "0"
        Dim reader As New System.IO.StreamReader(KeyFilePath)
        Dim KeyValue As String = ""
        ' Each ReadLine overwrites KeyValue, so only the last line survives. A file ending in a
        ' blank line therefore yields "" and returns "0".
        While reader.Peek >= 0
            KeyValue = reader.ReadLine()
        End While
        reader.Close()
        If KeyValue = "" Then Return "0"
        objKeyReg.JK_CreateAndSetKeys(KeyValue, "RegistrySetValueForMyOperator", info)
        ' Deletes the whole RegKeySet folder recursively, not just KeyFileName, so any other key
        ' files stored there are removed too.
        If DellKeyFile = True Then
            Dim DeleteFilePath As String = jkCurDir & "\RegKeySet"
            Directory.Delete(DeleteFilePath, True)
        End If
        jkCreateGuidByKeyFile = KeyValue
        Exit Function
err_:
        JK_ApplicationLogWritter(Err.GetException())
        Resume Next
    End Function

    '---------------------------Error Log---------------------------'
    Public Sub JK_AppLogWritter(ByVal err As Exception)
        Dim f_path As String = Application.StartupPath & "\OPERATION\ERROR\RegLog.txt"
        If Not Directory.Exists(Application.StartupPath & "\OPERATION\ERROR") Then
            Directory.CreateDirectory(Application.StartupPath & "\OPERATION\ERROR")
        End If
        IO.File.AppendAllText(f_path, String.Format("{0}{1}", Environment.NewLine, err.ToString()))
    End Sub

    ''' <summary>
    ''' Creates a new web service proxy on each call and passes the four arguments straight through.
    ''' With no error handler here, service exceptions reach the caller.
    ''' </summary>
    Public Function jkWSCheckServices(ByVal jkServiceType As Integer, ByVal jkPartyReg As String, ByVal jkCurrentDate As String, ByVal jkCheckRegistrationValidity As Boolean) As String
        Dim jkCheckServiceCall As com.telsavia.pmsWebService = New com.telsavia.pmsWebService
        Return jkCheckServiceCall.asWSCheckServices(jkServiceType, jkPartyReg, jkCurrentDate, jkCheckRegistrationValidity)
    End Function

    'to check software updates
    Public Function jkVerifySoftwareUpdate()
        Dim jkCheckServiceCall As pmswebservice.Service = New pmswebservice.Service
        Return jkCheckServiceCall.VerifySoftwareUpdate(getGUID)
    End Function

    ''' <summary>
    ''' Forwards the registration number and file prefix to the web service. If the call raises, the
    ''' error is logged and execution resumes, so the function returns the initial empty
    ''' jkReturnValue.
    ''' </summary>
    Public Function jkReturnListOfFileToRestore_MultiReg(ByVal jkRegNo As String, ByVal jkFilePrefix As String)
        On Error GoTo err_
        Dim jkCallWebfunction As com.telsavia.pmsWebService = New com.telsavia.pmsWebService
        Dim jkReturnValue As String = ""
        jkReturnValue = jkCallWebfunction.asReturnListOfFileToRestore_MultiReg(jkRegNo, jkFilePrefix)
        jkReturnListOfFileToRestore_MultiReg = jkReturnValue
        Exit Function
err_:
        JK_ApplicationLogWritter(Err.GetException())
        Resume Next
    End Function
End Class
