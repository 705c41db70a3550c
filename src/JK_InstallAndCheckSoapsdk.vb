' Launches the bundled soapsdk installer and checks whether the SOAP 3.0 ISAPI component is
' registered. Any error is logged through pms.JK_ApplicationLogWritter and reported as False.
Imports System.Windows.Forms
Imports System.Management
Imports Microsoft.Win32
Imports System.Data.SqlClient
Module JK_InstallAndCheckSoapsdk
    Function JK_InstallSoapsdk()
        On Error GoTo Err
        ' Shell starts the process without waiting for it, so True means only that the launch
        ' succeeded, not that installation finished.
        Shell(My.Application.Info.DirectoryPath + "\soapsdk", AppWinStyle.NormalFocus)
        JK_InstallSoapsdk = True
        Exit Function
Err:        pms.JK_ApplicationLogWritter(Err.GetException())
        JK_InstallSoapsdk = False
    End Function
    Function JK_CheckSoapsdk() As Boolean
        On Error GoTo Err
        Dim RegKey As RegistryKey
        Dim RegVal As String
        JK_CheckSoapsdk = False
        ' Probes the same subkey path under each hive in turn, keeping the first one that opens.
        ' If none opens, RegKey stays Nothing, GetValue raises, and the Err handler returns False.
        RegKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\MSSOAP\30\SOAPISAP")
        If RegKey Is Nothing Then RegKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\MSSOAP\30\SOAPISAP")
        If RegKey Is Nothing Then RegKey = Registry.ClassesRoot.OpenSubKey("SOFTWARE\Microsoft\MSSOAP\30\SOAPISAP")
        If RegKey Is Nothing Then RegKey = Registry.Users.OpenSubKey("SOFTWARE\Microsoft\MSSOAP\30\SOAPISAP")
        If RegKey Is Nothing Then RegKey = Registry.CurrentConfig.OpenSubKey("SOFTWARE\Microsoft\MSSOAP\30\SOAPISAP")
        RegVal = RegKey.GetValue("isapi")
        If InStr(RegVal, "SOAPIS30.dll") > 0 Then
            JK_CheckSoapsdk = True
        Else
            JK_CheckSoapsdk = False
        End If
        RegKey.Close()
        Exit Function
Err:        pms.JK_ApplicationLogWritter(Err.GetException())
        If RegKey IsNot Nothing Then RegKey.Close()
        JK_CheckSoapsdk = False
    End Function
End Module
