' The host's part and no more: it opens the data file data\pms1.mdb beside it through ADODB, loads
' the licence and prints its fields; then, with no argument, runs the start-up licence check, with
' "register" shows the registration form, with "auto" the one with mobile no and e-mail id, and
' keeps the form that the library opens running until the user closes it.
Module Program
    Sub Main(ByVal args() As String)
        Dim con As New ADODB.Connection
        con.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\pms1.mdb;Persist Security Info=False;Jet OLEDB:Database Password=DB_PASSWORD")
        Dim licence As New PmsGuidSourceNet4.main(con, "admin")
        Console.WriteLine("Data file:   " & licence.Proinfo)
        Console.WriteLine("Licence no:  " & licence.getLicenceNo)
        Console.WriteLine("Signature:   " & licence.getHardDiscSign)
        Console.WriteLine("Valid till:  " & licence.getTillValid)
        Console.WriteLine("GUID:        " & licence.getGUID)
        Console.WriteLine("Computers:   " & licence.getUseNsystem)
        Select Case If(args.Length > 0, args(0), "")
            Case "register" : licence.ShowRegistrationForm(con, "admin")
            Case "auto" : licence.ShowAutoRegistrationForm(con, "admin")
            Case Else : licence.JK_LoadMain("admin", con, True)
        End Select
        Dim shown As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault()
        If shown IsNot Nothing Then Application.Run(shown)
    End Sub
End Module
