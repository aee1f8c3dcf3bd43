' Stand-in for the Landator DB web service: not the real service, which cannot be reached from
' here. A SOAP 1.1 server (document/literal, wrapped) on loopback that serves the few operations
' below from memory and answers any other with a SOAP fault.

''' <summary>
''' Start: LandatorDBServiceStub PORT NAME PASSWORD. It serves
''' http://127.0.0.1:PORT/Landator_DB_Service/Service.asmx, and NAME with PASSWORD is the one
''' account that signs in.
''' </summary>
Module Program

    Private ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"

    Private AccountName As String
    Private AccountPassword As String
    Private ReadOnly Notes As New Dictionary(Of Integer, String)
    Private ReadOnly CustomerNotes As New Dictionary(Of Integer, String)
    Private ReadOnly History As New List(Of (Sn As Integer, Time As Date, Type As String, Value As String))

    Sub Main(ByVal args As String())
        AccountName = args(1)
        AccountPassword = args(2)
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/Landator_DB_Service/")
        listener.Start()
        Console.WriteLine("Landator DB service stand-in at http://127.0.0.1:{0}/Landator_DB_Service/Service.asmx", args(0))
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Answer(context)
            Catch ex As Exception
                Console.Error.WriteLine(ex)
                context.Response.Abort()
            End Try
        Loop
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        If Not context.Request.Url.AbsolutePath.Equals("/Landator_DB_Service/Service.asmx", StringComparison.OrdinalIgnoreCase) Then
            context.Response.StatusCode = 404
            context.Response.Close()
            Return
        End If
        Dim operation As XElement = XDocument.Load(context.Request.InputStream).Root.Element(Soap + "Body").Elements().First()
        Dim values As XElement() = Perform(operation)
        Dim content As XElement
        If values Is Nothing Then
            context.Response.StatusCode = 500
            content = New XElement(Soap + "Fault",
                New XElement("faultcode", "soap:Client"),
                New XElement("faultstring", "The stand-in does not serve the operation " & operation.Name.LocalName & "."))
        Else
            content = New XElement(operation.Name.Namespace + (operation.Name.LocalName & "Response"), values)
        End If
        Dim reply As New XDocument(New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap), New XElement(Soap + "Body", content)))
        context.Response.ContentType = "text/xml; charset=utf-8"
        Using writer As New IO.StreamWriter(context.Response.OutputStream, New Text.UTF8Encoding(False))
            reply.Save(writer)
        End Using
        context.Response.Close()
    End Sub

    ''' <summary>
    ''' The children of the operation's response: its Result, then its ByRef values. Nothing for an
    ''' operation that the stand-in does not serve.
    ''' </summary>
    Private Function Perform(ByVal operation As XElement) As XElement()
        Dim name As String = operation.Name.LocalName
        Dim ns As XNamespace = operation.Name.Namespace
        Dim Arg = Function(argument As String) CStr(operation.Element(ns + argument))
        Dim Value = Function(element As String, content As Object) New XElement(ns + element, content)
        Dim Result = Function(content As Object) Value(name & "Result", content)
        Dim signedIn As Boolean = Arg("name") = AccountName AndAlso Arg("passwd") = AccountPassword

        Select Case name
            Case "ValidateDistributorLogin"
                Return {Result(signedIn)}
            Case "SaveNote", "SaveCustomerNote"
                Dim field As String = If(name = "SaveNote", "note", "c_note")
                Dim store As Dictionary(Of Integer, String) = If(name = "SaveNote", Notes, CustomerNotes)
                If signedIn Then store(CInt(Arg("snr"))) = Arg(field)
                Return {Result(signedIn), Value(field, Arg(field))}
            Case "GetLandatorDetails"
                Dim snr As Integer = CInt(Arg("snr"))
                If Not (signedIn AndAlso (Notes.ContainsKey(snr) OrElse CustomerNotes.ContainsKey(snr))) Then
                    Return {Result(False)}
                End If
                Return {Result(True), Value("landator_details", {
                    If(CustomerNotes.ContainsKey(snr), Value("c_note", CustomerNotes(snr)), Nothing),
                    If(Notes.ContainsKey(snr), Value("note", Notes(snr)), Nothing)})}
            Case "InsertHistory"
                If signedIn Then History.Add((CInt(Arg("sn")), Date.Now, Arg("type"), Arg("value")))
                Return {Result(signedIn)}
            Case "GetHistoryList"
                If Not signedIn Then Return {Result(False)}
                Dim snr As Integer = CInt(Arg("snr"))
                Return {Result(True), Value("hist_list",
                    From entry In History Where entry.Sn = snr
                    Select Value("clsHistory", {Value("h_date", entry.Time), Value("typ", entry.Type), Value("note", entry.Value)}))}
            Case "GetLicence"
                ' The licence server stand-in refuses every request.
                Return {Result(""), Value("strErrorMsg", "No licence: this is a stand-in for the licence server.")}
            Case "BuyProduct"
                ' The billing stand-in answers unpaid.
                Return {Result(False), Value("strErrorMsg", "Not paid: this is a stand-in for the billing service.")}
            Case Else
                Return Nothing
        End Select
    End Function

End Module
