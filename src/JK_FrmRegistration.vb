Public Class JK_FrmRegistration

    ''' <summary>
    ''' Sends the licence number, mobile number and e-mail id to the licence server with
    ''' CreatGid = True, for the data file of G_con, and tells the user the outcome. Both
    ''' registration forms register through it.
    ''' </summary>
    Friend Shared Sub JK_RegisterLicence(ByVal LicenseNo As String, ByVal MobileNo As String, Optional ByVal EmailID As String = "")
        Dim [myClass] As JK_ClassSyManager = New JK_ClassSyManager
        Dim check As String = ""
        [myClass].JK_LoadWebserviceForGuidCreation(LicenseNo, MobileNo, EmailID, "", check, True, False, G_con.Properties(7).Value)
        If Val(check) = 1 Or Val(check) = 2 Then
            MsgBox([myClass].ServerMsg, MsgBoxStyle.Information, "License Verification")
        ElseIf [myClass].ServerErrorMsg <> "" Then
            MsgBox([myClass].ServerErrorMsg, MsgBoxStyle.Exclamation, "License Verification")
        Else
            MsgBox("you are invalid user", MsgBoxStyle.Information, "License Verification")
        End If
    End Sub

    Private Sub btnRegister_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRegister.Click
        JK_RegisterLicence(txtLicenseNo.Text, txtMobileNo.Text)
    End Sub

    Private Sub txt_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtLicenseNo.KeyPress, txtName.KeyPress, txtMobileNo.KeyPress
        KeyF(e)
    End Sub

    Private Sub txt_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtLicenseNo.KeyDown, txtName.KeyDown, txtMobileNo.KeyDown
        Keyb(e)
    End Sub
End Class
