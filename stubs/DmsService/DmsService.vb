' Stands in for the dealer web service (IVirtualInterface) that ManageInvoce calls through
' VirtualInterfaceClient: SOAP 1.1 over HTTP on 127.0.0.1, answering GetDataServiceInvoice,
' GetDataPartsSalesInvoice and GetCustomerData from the XML files in its data folder.
Module DmsService
    Const Tns As String = "http://tempuri.org/"
    Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Dim DataFolder As String

    Sub Main()
        Dim settings = Configuration.ConfigurationManager.AppSettings
        Dim port = If(settings("Port"), "8733")
        Dim servicePath = If(settings("Path"), "/VirtualInterface.svc")
        DataFolder = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, If(settings("DataFolder"), "Data"))
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("DmsService listening on http://127.0.0.1:" & port & servicePath & ", data in " & DataFolder)
        Do
            Dim ctx = listener.GetContext()
            Try
                If ctx.Request.HttpMethod = "POST" AndAlso String.Equals(ctx.Request.Url.AbsolutePath.TrimEnd("/"c), servicePath.TrimEnd("/"c), StringComparison.OrdinalIgnoreCase) Then
                    Answer(ctx)
                Else
                    ctx.Response.StatusCode = 404
                End If
            Catch ex As Exception
                Console.WriteLine(ex.ToString)
                ctx.Response.StatusCode = 500
            End Try
            ctx.Response.Close()
        Loop
    End Sub

    ' Reads the body element of the SOAP request and writes the operation's answer.
    Sub Answer(ctx As HttpListenerContext)
        Dim doc As New XmlDocument
        doc.Load(ctx.Request.InputStream)
        Dim body = doc.GetElementsByTagName("Body", SoapNs)(0)
        Dim request As XmlElement = body.SelectSingleNode("*")
        Console.WriteLine(Now.ToString("HH:mm:ss") & " " & request.LocalName)
        Select Case request.LocalName
            Case "GetDataServiceInvoice"
                Dim req As GetDataServiceInvoice = ReadBody(request, GetType(GetDataServiceInvoice))
                If Not Allowed(ctx, req.userCredentialRequest) Then Return
                Dim data As New FiModelDataResponseOfServiceInvoiceResponsedImvznxy With {
                    .HeaderList = BranchHeaders("ServiceInvoices.xml", GetType(FiDataHeaderResponseOfServiceInvoiceResponsedImvznxy), req.dataRequest)}
                Dim result As New GetDataServiceInvoiceResponse1 With {.Data = {data}, .Status = ServiceResponseStatus.Success, .StatusSpecified = True}
                Reply(ctx, New GetDataServiceInvoiceResponse With {.GetDataServiceInvoiceResult = result}, "GetDataServiceInvoiceResponse", request.NamespaceURI)
            Case "GetDataPartsSalesInvoice"
                Dim req As GetDataPartsSalesInvoice = ReadBody(request, GetType(GetDataPartsSalesInvoice))
                If Not Allowed(ctx, req.userCredentialRequest) Then Return
                Dim data As New FiModelDataResponseOfPartsSalesInvoiceResponsedImvznxy With {
                    .HeaderList = BranchHeaders("PartsSalesInvoices.xml", GetType(FiDataHeaderResponseOfPartsSalesInvoiceResponsedImvznxy), req.dataRequest)}
                Dim result As New GetDataPartsSalesInvoiceResponse1 With {.Data = {data}, .Status = ServiceResponseStatus.Success, .StatusSpecified = True}
                Reply(ctx, New GetDataPartsSalesInvoiceResponse With {.GetDataPartsSalesInvoiceResult = result}, "GetDataPartsSalesInvoiceResponse", request.NamespaceURI)
            Case "GetCustomerData"
                Dim req As GetCustomerDataRequest = ReadBody(request, GetType(GetCustomerDataRequest))
                If Not Allowed(ctx, req.userCredentialRequest) Then Return
                Dim result As New GetCustomerDataResponse With {.StatusSpecified = True}
                Dim customerNo = If(req.request Is Nothing, "", req.request.CustomerNo)
                Dim file = Path.Combine(DataFolder, "Customers", customerNo & ".xml")
                If customerNo <> "" AndAlso IO.File.Exists(file) Then
                    result.Data = {LoadFile(file, GetType(CustomerDataResponse), "Customer")}
                    result.Status = ServiceResponseStatus.Success
                Else
                    result.Messages = {New KeyAndMessagePair With {.Key = "CustomerNo", .Message = "Müşteri bulunamadı: " & customerNo}}
                    result.Status = ServiceResponseStatus.Error
                End If
                Reply(ctx, New GetCustomerDataResponse1 With {.GetCustomerDataWithNoFilterResult = result}, "GetCustomerDataResponse", request.NamespaceURI)
            Case Else
                Fault(ctx, "Desteklenmeyen işlem: " & request.LocalName)
        End Select
    End Sub

    ' The user must be one of Users.xml (same UserName, Password and ApplicationId); otherwise a fault.
    Function Allowed(ctx As HttpListenerContext, user As UserCredentialRequest) As Boolean
        Dim users As UserCredentialRequest() = LoadFile(Path.Combine(DataFolder, "Users.xml"), GetType(UserCredentialRequest()), "Users")
        If user IsNot Nothing AndAlso users.Any(Function(u) u.UserName = user.UserName AndAlso u.Password = user.Password AndAlso u.ApplicationId = user.ApplicationId) Then Return True
        Fault(ctx, "Kullanıcı adı, şifre veya uygulama numarası hatalı.")
        Return False
    End Function

    ' The invoice headers of the requested branch. Every date the file leaves out (in a header
    ' or a detail line) is sent as today, and a header without DetailRowCount gets the number of
    ' its detail lines.
    Function BranchHeaders(fileName As String, headerType As Type, request As DataRequest) As Array
        Dim all As Array = LoadFile(Path.Combine(DataFolder, fileName), headerType.MakeArrayType(), "Invoices")
        Dim found As New List(Of Object)
        For Each h As Object In all
            If request IsNot Nothing AndAlso h.BranchCode = request.BranchCode Then
                If Not h.DetailRowCountSpecified Then
                    h.DetailRowCount = If(h.Details Is Nothing, 0, h.Details.Length)
                    h.DetailRowCountSpecified = True
                End If
                MissingDatesToToday(h)
                For Each d As Object In If(h.Details, {})
                    MissingDatesToToday(d)
                Next
                found.Add(h)
            End If
        Next
        Dim result = Array.CreateInstance(headerType, found.Count)
        For i = 0 To found.Count - 1
            result.SetValue(found(i), i)
        Next
        Return result
    End Function

    Sub MissingDatesToToday(item As Object)
        For Each member In item.GetType().GetProperties()
            Dim specified = item.GetType().GetProperty(member.Name & "Specified")
            If member.PropertyType Is GetType(Date) AndAlso specified IsNot Nothing AndAlso Not CBool(specified.GetValue(item)) Then
                member.SetValue(item, Date.Today)
                specified.SetValue(item, True)
            End If
        Next
    End Sub

    ' A data file: the root element rootName and everything in it in the namespace of the SNorsano type.
    Function LoadFile(file As String, type As Type, rootName As String) As Object
        Dim itemType = If(type.IsArray, type.GetElementType(), type)
        Dim ns = CType(Attribute.GetCustomAttribute(itemType, GetType(XmlTypeAttribute)), XmlTypeAttribute).Namespace
        Using stream = IO.File.OpenRead(file)
            Return New XmlSerializer(type, New XmlRootAttribute(rootName) With {.Namespace = ns}).Deserialize(stream)
        End Using
    End Function

    ' The body element is taken in whatever namespace it comes (Mono's client sends it in none).
    Function ReadBody(element As XmlElement, type As Type) As Object
        Dim serializer As New XmlSerializer(type, Nothing, Type.EmptyTypes, New XmlRootAttribute(element.LocalName) With {.Namespace = element.NamespaceURI}, Tns)
        Return serializer.Deserialize(New XmlNodeReader(element))
    End Function

    ' The answer's body element goes in the namespace the request's came in.
    Sub Reply(ctx As HttpListenerContext, body As Object, elementName As String, ns As String)
        Dim serializer As New XmlSerializer(body.GetType(), Nothing, Type.EmptyTypes, New XmlRootAttribute(elementName) With {.Namespace = ns}, Tns)
        WriteEnvelope(ctx, Sub(w) serializer.Serialize(w, body))
    End Sub

    ' A SOAP 1.1 fault; the client raises it as a FaultException with this message.
    Sub Fault(ctx As HttpListenerContext, message As String)
        Console.WriteLine("  fault: " & message)
        ctx.Response.StatusCode = 500
        WriteEnvelope(ctx, Sub(w)
                               w.WriteStartElement("s", "Fault", SoapNs)
                               w.WriteElementString("faultcode", "s:Client")
                               w.WriteElementString("faultstring", message)
                               w.WriteEndElement()
                           End Sub)
    End Sub

    Sub WriteEnvelope(ctx As HttpListenerContext, writeBody As Action(Of XmlWriter))
        ctx.Response.ContentType = "text/xml; charset=utf-8"
        Using w = XmlWriter.Create(ctx.Response.OutputStream, New XmlWriterSettings With {.Encoding = New Text.UTF8Encoding(False)})
            w.WriteStartElement("s", "Envelope", SoapNs)
            w.WriteStartElement("s", "Body", SoapNs)
            writeBody(w)
            w.WriteEndElement()
            w.WriteEndElement()
        End Using
    End Sub
End Module
