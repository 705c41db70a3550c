' Stand-in server for the two web services that the library calls, which can't be had here: the
' licence service (pmswebservice.Service) and the paid-services and cloud backup service
' (com.telsavia.pmsWebService). It answers their SOAP 1.1 calls (document/literal,
' http://tempuri.org/) on http://127.0.0.1:PORT/, whatever the path.
' - The licence service always refuses: no registration is accepted and no update is offered.
' - asWSCheckServices answers "0": no paid service is active.
' - asReturnListOfFileToRestore_MultiReg lists the backup files held for a registration, from one
'   folder a registration in the storage folder.
' Usage: mono SoapServer.exe PORT STORAGE-FOLDER. It prints "listening" once it takes calls.
Module Program
    Const Tempuri = "http://tempuri.org/"
    Const Refusal = "Registration refused: this licence server accepts no licence."
    ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Dim Storage As String

    Sub Main(ByVal args() As String)
        Storage = args(1)
        Dim listener As New Net.HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("listening")
        Do
            Dim context As Net.HttpListenerContext = listener.GetContext()
            Dim reply As XElement
            Try
                Dim request As XElement = XDocument.Load(context.Request.InputStream).Root.Element(Soap + "Body").Elements().First()
                reply = Answer(request.Name.LocalName, request)
                context.Response.StatusCode = 200
            Catch ex As Exception
                reply = New XElement(Soap + "Fault", New XElement("faultcode", "soap:Client"), New XElement("faultstring", ex.Message))
                context.Response.StatusCode = 500
            End Try
            Dim envelope As New XDocument(New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap), New XElement(Soap + "Body", reply)))
            context.Response.ContentType = "text/xml; charset=utf-8"
            Using writer As New StreamWriter(context.Response.OutputStream, New Text.UTF8Encoding(False))
                envelope.Save(writer)
            End Using
        Loop
    End Sub

    ''' <summary>The response element of a call: its result, then its ByRef parameters.</summary>
    Private Function Answer(ByVal method As String, ByVal request As XElement) As XElement
        Dim ns As XNamespace = Tempuri
        Dim response As New XElement(ns + (method & "Response"))
        Select Case method
            Case "CheckAndSetGuidMultiUserWithGstno"
                response.Add(New XElement(ns + (method & "Result"), ""), New XElement(ns + "check", "0"))
            Case "GateServerError"
                response.Add(New XElement(ns + (method & "Result"), Refusal))
            Case "VerifySoftwareUpdate"
                response.Add(New XElement(ns + (method & "Result"), ""))
            Case "asWSCheckServices"
                response.Add(New XElement(ns + (method & "Result"), "0"))
            Case "asReturnListOfFileToRestore_MultiReg"
                response.Add(New XElement(ns + (method & "Result"), ListBackups(request.Element(ns + "RegNo").Value, request.Element(ns + "FilePrefix").Value)))
            Case Else
                Throw New NotSupportedException("The stand-in server does not answer " & method & ".")
        End Select
        Return response
    End Function

    ''' <summary>The names of the files held for regNo that start with prefix, in name order, joined by commas.</summary>
    Private Function ListBackups(ByVal regNo As String, ByVal prefix As String) As String
        Dim folder As String = Path.Combine(Storage, regNo)
        If Not Directory.Exists(folder) Then Return ""
        Dim names = From file In Directory.GetFiles(folder) Select name = Path.GetFileName(file) Where name.StartsWith(prefix, StringComparison.Ordinal) Order By name Ascending
        Return String.Join(",", names)
    End Function
End Module
