''' <summary>
''' Tests RIKCompanyInfo against the service that ARIREG_URL names: lookups by name and by registry
''' code, e-invoice register queries, and how a refused lookup fails. Every test but the first
''' builds its own instance through Connected, sets any options just before calling, and reads the
''' outcome from Response, ResponseXMLString or ResponseXML. The expected names, codes and statuses
''' depend on the register data that the service holds, such as the companies coded 10000018,
''' 10000024 and 10000030. No state is shared between tests, so they can run in any order.
''' </summary>
Public Class RIKCompanyInfoTests

    ' A lookup set up as a caller sets it up, against the service that ARIREG_URL names
    ' (the stand-in, when run through stubs/with-register.sh).
    Private Shared Function Connected() As RIKCompanyInfo
        Return New RIKCompanyInfo With {
            .URL = Environment.GetEnvironmentVariable("ARIREG_URL"),
            .Username = Environment.GetEnvironmentVariable("ARIREG_USER"),
            .Password = Environment.GetEnvironmentVariable("ARIREG_PASSWORD")}
    End Function

    ''' <summary>
    ''' Keeps the order in which the response lists the companies, so an Assert.Equal on the result
    ''' checks that order as well.
    ''' </summary>
    Private Shared Function Names(info As RIKCompanyInfo) As String()
        Return info.Response.ettevotjad.Select(Function(c) c.nimi).ToArray()
    End Function

    <Fact>
    Public Sub OneLetterNameIsNotSent()
        ' This instance has no URL or credentials set. The test passes only if a one-letter name
        ' returns True without sending any request, which leaves ResponseXMLString empty.
        Dim info As New RIKCompanyInfo()
        Assert.True(info.GetCompanyInfo("A"))
        Assert.Equal("", info.ResponseXMLString)
    End Sub

    <Fact>
    Public Sub NameLookupFindsCompanies()
        Dim info = Connected()
        Assert.True(info.GetCompanyInfo("pagar"))
        Assert.Equal({"Päikese Pagar OÜ", "Pagari Tarne OÜ"}, Names(info))
        Assert.Equal("2", info.Response.leitud_ettevotjate_arv)
        Assert.Contains("<ariregistri_kood>10000018</ariregistri_kood>", info.ResponseXMLString)
        ' Compares the string form and the XmlDocument form of the same response by structure, so
        ' differences in whitespace or formatting do not count.
        Assert.True(XNode.DeepEquals(XElement.Parse(info.ResponseXMLString), XElement.Parse(info.ResponseXML.OuterXml)))
    End Sub

    <Fact>
    Public Sub RegNoLookupFindsCompany()
        Dim info = Connected()
        Assert.True(info.GetCompanyInfoByRegNo("10000024"))
        Dim company = Assert.Single(info.Response.ettevotjad)
        Assert.Equal("Põhjala Puit AS", company.nimi)
        Assert.Equal("Metsa tn 5", company.ettevotja_aadress.asukoht_ettevotja_aadressis)
        Assert.Contains("<kmkr_nr>EE100000024</kmkr_nr>", info.ResponseXMLString)
    End Sub

    <Fact>
    Public Sub EInvoiceQueryGivesStatusAndOperator()
        Dim info = Connected()
        Assert.True(info.GetEInvoicesInfo({"10000018", "10000024"}, True, Nothing))
        Dim clients = XElement.Parse(info.ResponseXMLString).Element("kliendid").Elements("klient").ToArray()
        Assert.Equal(2, clients.Length)
        Assert.Equal("Päikese Pagar OÜ", clients(0).Element("nimi").Value)
        Assert.Equal("Arvekeskus OÜ", clients(0).Element("teenusepakkuja").Value)
        Assert.Equal("OK", clients(0).Element("staatus").Value)
        ' The clients come back in the order the codes were given. 10000024 has no e-invoice
        ' operator, so it gets MR where 10000018 gets OK.
        Assert.Equal("MR", clients(1).Element("staatus").Value)
    End Sub

    <Fact>
    Public Sub ResponseCountCapsTheList()
        Dim info = Connected()
        ' "pagar" matches two companies. With a cap of 1, only the first is listed, while
        ' leitud_ettevotjate_arv still reports both matches.
        info.ResponseCount = 1
        info.GetCompanyInfo("pagar")
        Assert.Equal({"Päikese Pagar OÜ"}, Names(info))
        Assert.Equal("2", info.Response.leitud_ettevotjate_arv)
    End Sub

    <Fact>
    Public Sub FormerNamesAreSearchedOnlyWithSearchAlsoDeadCompanies()
        Dim info = Connected()
        ' "Leivakoda" appears only as a former name, so by default it finds nothing.
        info.GetCompanyInfo("Leivakoda")
        Assert.Empty(info.Response.ettevotjad)
        info.SearchAlsoDeadCompanies = True
        info.GetCompanyInfo("Leivakoda")
        Assert.Equal({"Päikese Pagar OÜ"}, Names(info))
    End Sub

    <Fact>
    Public Sub DeletedCompaniesAreLeftOutWhenShowDeletedCompaniesIsFalse()
        Dim info = Connected()
        info.GetCompanyInfoByRegNo("10000030")
        ' The first lookup runs with default settings and still returns the deleted company, which
        ' means deleted companies are shown unless ShowDeletedCompanies is set to False.
        Assert.Equal(#5/31/2019#, Assert.Single(info.Response.ettevotjad).ettevotja_kustutamise_kpv.Value)
        info.ShowDeletedCompanies = False
        info.GetCompanyInfoByRegNo("10000030")
        Assert.Empty(info.Response.ettevotjad)
    End Sub

    <Fact>
    Public Sub EInvoiceQueryDropsNonNumericCodesAndNamesWithoutReturnNames()
        Dim info = Connected()
        ' "Pagar" is not a number, and the test expects it to be dropped, leaving one client.
        ' Passing False as the second argument keeps nimi out of that client.
        info.GetEInvoicesInfo({"10000018", "Pagar"}, False, Nothing)
        Dim client = Assert.Single(XElement.Parse(info.ResponseXMLString).Element("kliendid").Elements("klient"))
        Assert.Equal("10000018", client.Element("registrikood").Value)
        Assert.Null(client.Element("nimi"))
    End Sub

    <Fact>
    Public Sub RefusedLookupRethrowsAndKeepsTheMessage()
        Dim info = Connected()
        info.Password &= "-wrong"
        ' The service's refusal has to reach the caller as a FaultException, and its message must
        ' also be kept in LastError.
        Dim ex = Assert.Throws(Of System.ServiceModel.FaultException)(Function() info.GetCompanyInfo("pagar"))
        Assert.Equal("Wrong user name or password", ex.Message)
        Assert.Equal(ex.Message, info.LastError)
    End Sub
End Class
