''' <summary>
''' Registration form with an e-mail box: its button hands the licence number, mobile number and
''' e-mail to JK_FrmRegistration.JK_RegisterLicence, and all three boxes route keys through KeyF and
''' Keyb.
''' </summary>
Public Class JK_FrmRegistrationWithMnEid

    Private Sub btnRegister_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRegister.Click
        JK_FrmRegistration.JK_RegisterLicence(txtLicenseNo.Text, txtMobileNo.Text, txtEmail.Text)
    End Sub

    Private Sub txt_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtLicenseNo.KeyPress, txtMobileNo.KeyPress, txtEmail.KeyPress
        KeyF(e)
    End Sub

    Private Sub txt_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtLicenseNo.KeyDown, txtMobileNo.KeyDown, txtEmail.KeyDown
        Keyb(e)
    End Sub
End Class
