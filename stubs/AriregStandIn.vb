' A stand-in for the business register's SOAP service, not the service itself: the tests and the
' example run against it, since the register can't be reached here. It takes SOAP 1.1 POSTs and
' serves ettevotjaRekvisiidid_v1 and earveRegistriParing_v1 from a small register in an XML file;
' any other operation gets a SOAP fault. Options, besides ASP.NET Core's --urls and Kestrel
' certificate settings: --data FILE, --user NAME, --password TEXT, --pagesize N (e-invoice pages).
Module StandIn
    ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    ReadOnly P As XNamespace = "http://arireg.x-road.eu/producer/"
    Dim Register As XElement
    Dim User, Password As String
    Dim PageSize As Integer

    Sub Main(args As String())
        Dim builder = WebApplication.CreateBuilder(args)
        Register = XElement.Load(builder.Configuration("data"))
        User = builder.Configuration("user")
        Password = builder.Configuration("password")
        PageSize = CInt(builder.Configuration("pagesize"))
        Dim app = builder.Build()
        app.Run(New RequestDelegate(AddressOf Answer))
        app.Run()
    End Sub

    Async Function Answer(context As HttpContext) As Task
        Dim reply As XElement
        Try
            Dim request = Await XDocument.LoadAsync(context.Request.Body, LoadOptions.None, context.RequestAborted)
            Dim operation = request.Root.Element(Soap + "Body").Elements().First()
            Dim keha = operation.Element(P + "keha")
            Select Case operation.Name
                Case P + "ettevotjaRekvisiidid_v1"
                    reply = New XElement(P + "ettevotjaRekvisiidid_v1Response", New XElement(P + "paring", keha.Elements()), CompanyReply(keha))
                Case P + "earveRegistriParing_v1"
                    reply = New XElement(P + "earveRegistriParing_v1Response", New XElement(P + "paring", keha.Elements()), EInvoiceReply(keha))
                Case Else
                    Throw New NotSupportedException("The stand-in does not serve " & operation.Name.ToString())
            End Select
        Catch ex As Exception
            context.Response.StatusCode = 500
            reply = New XElement(Soap + "Fault", New XElement("faultcode", "soap:Client"), New XElement("faultstring", ex.Message))
        End Try
        context.Response.ContentType = "text/xml; charset=utf-8"
        Dim envelope = New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap), New XElement(Soap + "Body", reply))
        Await context.Response.WriteAsync(envelope.ToString(SaveOptions.DisableFormatting))
    End Function

    Function Value(parent As XElement, name As String) As String
        Return If(parent.Element(P + name)?.Value, "")
    End Function

    Function CompanyReply(keha As XElement) As XElement
        If Value(keha, "ariregister_kasutajanimi") <> User OrElse Value(keha, "ariregister_parool") <> Password Then
            Throw New UnauthorizedAccessException("Wrong user name or password")
        End If
        Dim code = Value(keha, "ariregistri_kood")
        Dim name = Value(keha, "nimi")
        Dim names = If(Value(keha, "otsida_kehtetud_nimed") = "true", {"nimi", "endine_nimi"}, {"nimi"})
        Dim found = (From company In Register.Elements(P + "ettevotja")
                     Where If(code <> "", Value(company, "ariregistri_kood") = code,
                              names.Any(Function(n) company.Elements(P + n).Any(Function(e) e.Value.IndexOf(name, StringComparison.CurrentCultureIgnoreCase) >= 0)))
                     Where company.Element(P + "ettevotja_kustutamise_kpv") Is Nothing OrElse Value(keha, "naidata_kustutatuid") = "true").ToList()
        Dim items = From company In found.Take(CInt(Value(keha, "ettevotjate_arv_valjundis")))
                    Select New XElement(P + "item", company.Elements().Where(Function(e) e.Name <> P + "endine_nimi" AndAlso e.Name <> P + "earve"))
        Return New XElement(P + "keha", New XElement(P + "ettevotjad", items), New XElement(P + "leitud_ettevotjate_arv", found.Count))
    End Function

    Function EInvoiceReply(keha As XElement) As XElement
        Dim names = Value(keha, "tagasta_nimed") = "true"
        Dim codes = keha.Element(P + "registrikoodid")
        Dim companies As IEnumerable(Of XElement)
        Dim pages As XElement = Nothing
        If codes Is Nothing Then
            Dim receivers = Register.Elements(P + "ettevotja").Where(Function(c) c.Element(P + "earve") IsNot Nothing).ToList()
            Dim page = If(Value(keha, "tulemuste_lk") = "", 1, CInt(Value(keha, "tulemuste_lk")))
            pages = New XElement(P + "lehekylgi", Math.Ceiling(receivers.Count / PageSize))
            companies = receivers.Skip((page - 1) * PageSize).Take(PageSize)
        Else
            companies = From code In codes.Elements(P + "registrikood")
                        Select If(Register.Elements(P + "ettevotja").FirstOrDefault(Function(c) Value(c, "ariregistri_kood") = code.Value),
                                  New XElement(P + "ettevotja", New XElement(P + "ariregistri_kood", code.Value)))
        End If
        Dim clients = From company In companies
                      Let operatorElement = company.Element(P + "earve")
                      Select New XElement(P + "klient",
                          New XElement(P + "registrikood", Value(company, "ariregistri_kood")),
                          If(names, company.Element(P + "nimi"), Nothing),
                          If(operatorElement Is Nothing, Nothing, New XElement(P + "teenusepakkuja", operatorElement.@teenusepakkuja)),
                          New XElement(P + "staatus", If(operatorElement Is Nothing, "MR", "OK")))
        Return New XElement(P + "keha", pages, New XElement(P + "kliendid", clients))
    End Function
End Module
