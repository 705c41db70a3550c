Imports System.Reflection
Imports Mono.Data.Sqlite

''' <summary>
''' What the tests share: data files made from the schema, opened through the ADODB stand-in by a
''' path relative to the working folder; the stand-in server; message boxes closed and read; and
''' the registry and the files beside the program left as each test found them.
''' </summary>
Public MustInherit Class HostTest
    Implements IDisposable

    ''' <summary>
    ''' The licence lives under this HKLM key; the constructor refuses to start if it exists, so
    ''' each test begins unlicensed.
    ''' </summary>
    Protected Const LicenceKey = "SOFTWARE\RegistrySetValueForMyOperator"
    Protected Const TestKey = "SOFTWARE\PmsGuidSourceNet4Tests"
    Protected Const Port = 8731
    Protected Shared ReadOnly Beside As String = Application.StartupPath
    ''' <summary>
    ''' Dispose deletes each of these keys that was absent before the test, children first, so
    ''' nothing a test writes outlives it.
    ''' </summary>
    ReadOnly Watched() As String = {LicenceKey, TestKey, "SOFTWARE", "SYSTEM"}
    ''' <summary>
    ''' OPERATION and RegKeySet sit beside the program; data is relative to the working folder, as
    ''' MakeDataFile and Connect use it.
    ''' </summary>
    ReadOnly Folders() As String = {Path.Combine(Beside, "OPERATION"), Path.Combine(Beside, "RegKeySet"), Path.GetFullPath("data")}
    ReadOnly KeysFound As New List(Of String)
    ReadOnly FoldersFound As New List(Of String)
    ''' <summary>
    ''' The log as found, so LogText can return only what the test added and Dispose can put it
    ''' back.
    ''' </summary>
    ReadOnly LogFound As String
    Private Server As Process
    Protected Storage As String

    Public Sub New()
        If Registry.LocalMachine.OpenSubKey(LicenceKey) IsNot Nothing Then Throw New InvalidOperationException("The tests start on a machine that holds no licence.")
        KeysFound.AddRange(Watched.Where(Function(k) Registry.LocalMachine.OpenSubKey(k) IsNot Nothing))
        FoldersFound.AddRange(Folders.Where(Function(f) Directory.Exists(f)))
        If File.Exists(LogPath) Then LogFound = File.ReadAllText(LogPath)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToArray copies the list first, because closing a form changes Application.OpenForms
        ' during the loop.
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToArray
            form.Close()
        Next
        StopServer()
        For Each key As String In Watched.Except(KeysFound)
            ' False lets a missing key pass without an exception.
            Registry.LocalMachine.DeleteSubKeyTree(key, False)
        Next
        For Each folder As String In Folders.Except(FoldersFound)
            If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Next
        ' Restore the log as found, or delete one the test created.
        If LogFound IsNot Nothing Then
            File.WriteAllText(LogPath, LogFound)
        ElseIf File.Exists(LogPath) Then
            File.Delete(LogPath)
        End If
    End Sub

    Protected Shared ReadOnly Property LogPath As String
        Get
            Return Path.Combine(Beside, "OPERATION", "ERROR", "RegLog.txt")
        End Get
    End Property

    Protected Function LogText() As String
        ' Cuts off the length of the log found at start, so, for a log that only grows, just this
        ' test's lines remain.
        Return If(File.Exists(LogPath), File.ReadAllText(LogPath), "").Substring(If(LogFound, "").Length)
    End Function

    ''' <summary>Makes data\NAME.mdb from the schema, with one company row, and returns its path.</summary>
    Protected Function MakeDataFile(ByVal name As String, Optional ByVal companyName As Object = "Acme Traders", Optional ByVal shortName As Object = "Acme", Optional ByVal phone1 As Object = "+91 98765-43210, 033 2222", Optional ByVal phone2 As Object = "044 1111") As String
        Directory.CreateDirectory("data")
        ' The returned path keeps a backslash as the library's paths do; Connection.Open turns it
        ' into the platform separator, while SQLite here is given Path.Combine.
        Dim file As String = "data\" & name & ".mdb"
        Using connection As New SqliteConnection("Data Source=" & Path.Combine("data", name & ".mdb"))
            connection.Open()
            Using command As New SqliteCommand(IO.File.ReadAllText(Path.Combine(Beside, "schema.sql")), connection)
                command.ExecuteNonQuery()
            End Using
            ' Two operators, "admin" active and "clerk" not.
            Using command As New SqliteCommand("INSERT INTO company (name, shortName, phone1, phone2) VALUES (@name, @shortName, @phone1, @phone2); " &
                                               "INSERT INTO Operator (UserName, ActiveLogin) VALUES ('admin', -1), ('clerk', 0)", connection)
                ' Nothing becomes a NULL column, so tests can pass Nothing to reach the NULL
                ' fallbacks.
                command.Parameters.AddWithValue("@name", If(companyName, DBNull.Value))
                command.Parameters.AddWithValue("@shortName", If(shortName, DBNull.Value))
                command.Parameters.AddWithValue("@phone1", If(phone1, DBNull.Value))
                command.Parameters.AddWithValue("@phone2", If(phone2, DBNull.Value))
                command.ExecuteNonQuery()
            End Using
        End Using
        Return file
    End Function

    Protected Function Connect(ByVal file As String) As ADODB.Connection
        Dim con As New ADODB.Connection
        con.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & file & ";Persist Security Info=False;Jet OLEDB:Database Password=pwd")
        Return con
    End Function

    ''' <summary>Starts the stand-in server on Port, with a storage folder of its own.</summary>
    Protected Sub StartServer()
        ' A fresh random folder each start, so backups listed in one test never show up in
        ' another.
        Storage = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Storage)
        ' Standard output is redirected so the next line can wait for the server's first line.
        Server = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(Beside, "SoapServer.exe") & """ " & Port & " """ & Storage & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Blocks until the server prints "listening", so no call reaches it before it takes
        ' requests.
        Assert.Equal("listening", Server.StandardOutput.ReadLine())
    End Sub

    Protected Sub StopServer()
        If Server Is Nothing Then Return
        If Not Server.HasExited Then Server.Kill()
        ' Wait for the killed process to end before deleting the folder it serves.
        Server.WaitForExit()
        Server = Nothing
        Directory.Delete(Storage, True)
    End Sub

    ''' <summary>Runs calls that may show message boxes, closes each box and returns "title: text" of each.</summary>
    Protected Function Messages(ByVal calls As Action) As List(Of String)
        Dim seen As New List(Of String)
        ' A message box blocks the calling code; this Windows Forms timer ticks inside the box's
        ' modal message loop and closes it.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    ' Relies on the Windows Forms implementation in use naming its
                                    ' box type MessageBoxForm and keeping the text in a private
                                    ' msgbox_text field.
                                    For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType.Name = "MessageBoxForm").ToArray
                                        seen.Add(box.Text & ": " & CStr(box.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                                        box.Close()
                                    Next
                                End Sub
        closer.Start()
        Try
            calls()
        Finally
            ' Disposing stops the timer even when the calls throw.
            closer.Dispose()
        End Try
        Return seen
    End Function

    Protected Shared Function OpenForm(ByVal name As String) As Form
        ' Nothing when the form isn't open; an exception if two open forms share the name.
        Return Application.OpenForms.Cast(Of Form).SingleOrDefault(Function(f) f.Name = name)
    End Function

    Protected Shared Function Field(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        ' Searches nested controls too; Single throws unless exactly one control has the name.
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function
End Class
