' Queries a business register web service over SOAP: one path looks up company details by name or
' registry code, and the other sends a list of numeric registry codes with a page value to a
' second operation. Both paths create the shared client through Init on first use, fill a request
' body from the arguments and the class's properties, and send it. They then serialize the
' returned body back to XML text (ResponseXMLString) and parse it into an XmlElement
' (ResponseXML). Every failure is logged, copied to LastError and rethrown, so callers get either
' True or an exception. Option Compare Text makes the string "=" tests in Init case-insensitive.
Option Compare Text
Option Explicit On
Option Strict On
Imports Mellaria.GARVEREN.TELREMEX.RikService
Imports System.Xml
Imports System.Text
Imports System.Net
Imports System.ServiceModel
Imports System.ServiceModel.Channels

Namespace Global.Mellaria.GARVEREN.TELREMEX
Public Class RIKCompanyInfo
    ''' <summary>
    ''' Root element parsed from mBody. It stays Nothing after a company lookup that sent no
    ''' request.
    ''' </summary>
    Private mResponseXML As XmlElement
    Private mBody As String = ""
    Private mErrText As String = ""

    Private mClient As AriregXteeClient
    ''' <summary>
    ''' Set only when a company lookup gets a response, and never cleared on entry. Response can
    ''' therefore still hold an earlier result when a later lookup skips the call or throws, and
    ''' GetEInvoicesInfo never changes it.
    ''' </summary>
    Private mResponseBodyObject As ettevotja_rekvisiidid_vastus

    Public ReadOnly Property ResponseXML() As XmlElement
        Get
            ResponseXML = mResponseXML
        End Get
    End Property

    Public ReadOnly Property ResponseXMLString() As String
        Get
            ResponseXMLString = mBody
        End Get
    End Property

    Public ReadOnly Property LastError() As String
        Get
            LastError = mErrText
        End Get
    End Property

    Public Property URL As String
        Set(value As String)
            _URL = value
        End Set
        Get
            Return _URL
        End Get
    End Property
    Dim _URL As String

    Public Property Password As String
        Set(value As String)
            _Password = value
        End Set
        Get
            Return _Password
        End Get
    End Property
    Dim _Password As String

    Public Property Username As String
        Set(value As String)
            _Username = value
        End Set
        Get
            Return _Username
        End Get
    End Property
    Dim _Username As String
    ''' <summary>
    ''' Max count of company names returned, defaults to 100
    ''' </summary>
    Public Property ResponseCount() As Integer
        Set(value As Integer)
            _ResponseCount = value
        End Set
        Get
            Return _ResponseCount
        End Get
    End Property
    ''' <summary>
    ''' Sent as the result limit only when it is 1 to 100; any other value is sent as "100". For
    ''' example, 25 is sent as "25", while 0 or 150 is sent as "100".
    ''' </summary>
    Dim _ResponseCount As Integer
    ''' <summary>
    ''' If the parameter value true all companies will be searched, also the companies that are not active
    ''' </summary>
    Public Property SearchAlsoDeadCompanies() As Boolean
        Set(value As Boolean)
            _SearchAlsoDeadCompanies = value
        End Set
        Get
            Return _SearchAlsoDeadCompanies
        End Get
    End Property
    ''' <summary>
    ''' Defaults to False. The matching Specified flag copies this value, so False leaves the
    ''' element out of the request instead of sending false.
    ''' </summary>
    Dim _SearchAlsoDeadCompanies As Boolean
    ''' <summary>
    ''' If true then a soft-deleted company will also be included in the result. For that timestamp register fields will also be added to the result. The default value is true.
    ''' </summary>
    Public Property ShowDeletedCompanies() As Boolean = True

    Public ReadOnly Property Response As ettevotja_rekvisiidid_vastus
        Get
            Return mResponseBodyObject
        End Get
    End Property

    Public Function GetEInvoicesInfo(RegNo() As String, ReturnNames As Boolean, Page As String) As Boolean
        ' q is a step marker, updated as each stage starts, so the logged message shows where a
        ' failure happened; "q=19" means the service call threw. Unlike _GetCompanyInfo, this
        ' method does not clear mBody or mResponseXML on entry, so after a failure they keep their
        ' earlier values.
        Dim q = 1
        Try
            ' The log path is set before any step that can throw, so it is already in place when
            ' the catch block calls WriteLog.
            q = 2 : Globals.mLogFileName = Globals.GetAppDataFolder() & "\Mellaria\GARVEREN\RIK\RIKCompanyInfo.log"

            ' The client is built only once; later calls reuse it together with the URL and
            ' credentials it was built with.
            q = 3 : If mClient Is Nothing Then
                q = 4 : Init() : q = 5
            End If
            q = 6 : Dim eReq = New RikService.earveRegistriParing_v11() : q = 7

            eReq.earveRegistriParing_v1 = New RikService.earveRegistriParing_v1() : q = 8
            Dim req = New RikService.earveRegistriParing_v1_IN()
            q = 9 : eReq.earveRegistriParing_v1.keha = req
            q = 10 : If RegNo IsNot Nothing Then
                ' Only entries that IsNumeric accepts are kept, so {"123","abc",""} becomes
                ' {"123"}. A Nothing array is sent as Nothing.
                q = 11 : RegNo = (From val As String In RegNo
                 Where IsNumeric(val)).ToArray() : q = 12
            End If
            q = 13 : With req
                q = 14 : .registrikoodid = RegNo
                ' Setting the Specified flag to ReturnNames means False omits the element instead
                ' of sending false.
                q = 15 : .tagasta_nimedSpecified = ReturnNames
                q = 16 : .tagasta_nimed = ReturnNames
                q = 17 : .tulemuste_lk = Page
                q = 18
            End With
            q = 19 : Dim Response = mClient.earveRegistriParing_v1(eReq)
            Dim sb As StringBuilder = Nothing
            q = 20 : sb = New StringBuilder()
            Dim writer = XmlWriter.Create(sb)
            q = 21 : Dim serializer = New Serialization.XmlSerializer(GetType(RikService.earveRegistriParing_v1_OUT))
            q = 22 : serializer.Serialize(writer, Response.earveRegistriParing_v1Response.keha)
            ' Removing the default namespace declaration lets ResponseXML be queried with
            ' unqualified names. The match is exact text, so a declaration written any other way
            ' stays in place.
            q = 23 : sb = sb.Replace("xmlns=""http://arireg.x-road.eu/producer/""", "")
            q = 24 : mBody = sb.ToString()
            ' LoadXml throws on malformed text, and that exception reaches the catch block like
            ' any other.
            Dim doc = New XmlDocument() : doc.LoadXml(mBody) : mResponseXML = doc.DocumentElement
            q = 25
            ' This is the only way out without an exception, so the method never returns False.
            GetEInvoicesInfo = True
        Catch ex As Exception
            Globals.WriteLog("GetEInvoicesInfo q=" & q & " " & ex.Message)
            ' A bare Throw rethrows the original exception with its stack trace after the message
            ' is recorded.
            q = 27 : mErrText = ex.Message : q = 28 : Throw
        End Try
    End Function

    Public Function GetCompanyInfoByRegNo(Regno As String) As Boolean
        GetCompanyInfoByRegNo = _GetCompanyInfo(CompanyName:="", Regno:=Regno)
    End Function
    Public Function GetCompanyInfo(CompanyName As String) As Boolean
        GetCompanyInfo = _GetCompanyInfo(CompanyName, "")
    End Function

    Private Function _GetCompanyInfo(CompanyName As String, Regno As String) As Boolean
        Dim q As Integer = 1
        ' Clearing these first means that a skipped or failed query leaves no XML or error from an
        ' earlier call.
        mErrText = ""
        q = 2 : mBody = "" : mResponseXML = Nothing : q = 3
        Try
            q = 4 : Globals.mLogFileName = Globals.GetAppDataFolder() & "\Mellaria\GARVEREN\RIK\RIKCompanyInfo.log"
            q = 5 : If mClient Is Nothing Then
                q = 6 : Init() : q = 7 : End If
                q = 8 : Dim eReq = New RikService.ettevotjaRekvisiidid_v11() : q = 9

                eReq.ettevotjaRekvisiidid_v1 = New RikService.ettevotjaRekvisiidid_v1() : q = 10
                Dim req = New RikService.ettevotja_rekvisiidid_paring()
                q = 11 : eReq.ettevotjaRekvisiidid_v1.keha = req
                q = 12 : With req
                    q = 13 : .ariregister_kasutajanimi = Me.Username
                    q = 14 : .ariregister_parool = Me.Password
                    q = 15 : .ariregistri_kood = Regno
                    q = 16 : .nimi = CompanyName
                    q = 17 : If ResponseCount > 0 AndAlso ResponseCount < 101 Then
                        q = 18 : .ettevotjate_arv_valjundis = CStr(ResponseCount) : q = 19
                    Else
                        q = 20 : .ettevotjate_arv_valjundis = "100" : q = 21
                    End If
                    ' The value is also used as its Specified flag, so only True is written to the
                    ' request.
                    q = 22 : .otsida_kehtetud_nimed = Me.SearchAlsoDeadCompanies : q = 23 : .otsida_kehtetud_nimedSpecified = Me.SearchAlsoDeadCompanies
                    q = 24 : .naidata_kustutatuid = Me.ShowDeletedCompanies : q = 25 : .naidata_kustutatuidSpecified = Me.ShowDeletedCompanies
                    q = 26
                End With
                Dim Response As RikService.ettevotjaRekvisiidid_v1Response1 = Nothing
                ' The request is sent only when the name has at least two characters or a registry
                ' code is given. GetCompanyInfo("A") sends nothing and returns True, with an empty
                ' ResponseXMLString and ResponseXML left as Nothing.
                q = 27 : If req.nimi.Length > 1 OrElse req.ariregistri_kood.Length > 0 Then
                    q = 28 : Response = mClient.ettevotjaRekvisiidid_v1(eReq) : q = 29
                End If

                q = 30 : If Response IsNot Nothing Then
                    Dim sb As StringBuilder = Nothing
                    q = 31 : sb = New StringBuilder()
                    Dim writer = XmlWriter.Create(sb)
                    q = 32 : Dim serializer = New Serialization.XmlSerializer(GetType(RikService.ettevotja_rekvisiidid_vastus))
                    q = 33 : serializer.Serialize(writer, Response.ettevotjaRekvisiidid_v1Response.keha)
                    q = 34 : sb = sb.Replace("xmlns=""http://arireg.x-road.eu/producer/""", "")
                    q = 35 : mBody = sb.ToString()
                    Dim doc = New XmlDocument() : doc.LoadXml(mBody) : mResponseXML = doc.DocumentElement
                    ' The typed body is kept alongside its XML form for callers that read
                    ' Response.
                    q = 36 : mResponseBodyObject = Response.ettevotjaRekvisiidid_v1Response.keha
                    q = 37
                End If
                q = 38
                ' Also reached when no request was sent, so True alone does not mean a result
                ' arrived.
                _GetCompanyInfo = True
            Catch ex As Exception : Globals.WriteLog("_GetCompanyInfo q=" & q & " " & ex.Message)
                q = 40 : mErrText = ex.Message : q = 41 : Throw
        End Try
    End Function

    Public Sub Init()
        ' ServicePointManager is process-wide, so this sets TLS 1.2 for every HttpWebRequest-based
        ' connection in the application, not just this client.
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
        ' Transport security means the endpoint must use HTTPS; no message-level security is
        ' added.
        Dim binding = New BasicHttpBinding(BasicHttpSecurityMode.Transport)
        binding.Name = "AriregBinding"
        ' All size limits are raised to their maximum so that large result sets are not rejected
        ' by the binding's default quotas.
        binding.MaxReceivedMessageSize = 2147483647L
        binding.MaxBufferPoolSize = 2147483647L
        binding.MaxBufferSize = Int32.MaxValue
        ' VB string comparison treats Nothing as "", so unset credentials also receive the
        ' defaults. The defaults are written back to the properties, so the company lookup request
        ' body carries them too.
        If Password = "" Then
            Password = "PASSWORD_PLACEHOLDER"
        End If
        If Username = "" Then
            Username = "USERNAME_PLACEHOLDER"
        End If
        If URL = "" Then
            URL = "https://ariregxmlv6.rik.ee/"
        End If
        Dim endpoint = New EndpointAddress(URL)
        ' Replaces any earlier client, so calling Init again is how a changed URL or changed
        ' credentials take effect.
        mClient = New AriregXteeClient(binding, endpoint)
        mClient.ClientCredentials.UserName.UserName = Username
        mClient.ClientCredentials.UserName.Password = Password
    End Sub
End Class
End Namespace
