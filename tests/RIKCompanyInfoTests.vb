Public Class RIKCompanyInfoTests

    <Fact>
    Public Sub OneLetterNameIsNotSent()
        Dim info As New RIKCompanyInfo()
        Assert.True(info.GetCompanyInfo("A"))
        Assert.Equal("", info.ResponseXMLString)
    End Sub
End Class
