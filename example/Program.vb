' Asks the business register at ARIREG_URL, as ARIREG_USER with ARIREG_PASSWORD:
'   name TEXT        companies by name
'   regno CODE       a company by registry code
'   einvoice CODE... the e-invoice recipient register, with names
Module Program
    Const Usage = "usage: name TEXT | regno CODE | einvoice CODE..."

    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine(Usage)
            Return 2
        End If
        Dim info As New RIKCompanyInfo With {
            .URL = Environment.GetEnvironmentVariable("ARIREG_URL"),
            .Username = Environment.GetEnvironmentVariable("ARIREG_USER"),
            .Password = Environment.GetEnvironmentVariable("ARIREG_PASSWORD")}
        Try
            Dim result As Boolean
            Select Case args(0)
                Case "name" : result = info.GetCompanyInfo(String.Join(" ", args.Skip(1)))
                Case "regno" : result = info.GetCompanyInfoByRegNo(args(1))
                Case "einvoice" : result = info.GetEInvoicesInfo(args.Skip(1).ToArray(), True, Nothing)
                Case Else
                    Console.Error.WriteLine(Usage)
                    Return 2
            End Select
            Console.WriteLine(result)
            Console.WriteLine(info.ResponseXMLString)
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine(info.LastError)
            Return 1
        End Try
    End Function
End Module
