Imports System.Net.Http

''' <summary>
''' Checks ElasticIP.aspx against a local EC2 emulator. It clears the address's association, loads
''' the page, then asks the emulator which instance holds the address.
''' </summary>
Public Class ElasticIPTests
    'moto_server stands in for EC2 (Web.config: EC2ServiceURL, EC2Region eu-west-1, ElasticIP, InstanceMetadataURL)
    Private Const EC2 As String = "http://127.0.0.1:5000/"
    Private Const Address As String = "203.0.113.10"
    Private Const Metadata As String = "http://127.0.0.1:5001/latest/meta-data/instance-id"

    ''' <summary>
    ''' Posts an EC2 Query API call as a form, appending the API version and a fixed dummy SigV4
    ''' header. It blocks on the result and returns the XML body.
    ''' </summary>
    Private Shared Function Ask(ByVal query As String) As String
        Using client As New HttpClient
            Dim request As New HttpRequestMessage(HttpMethod.Post, EC2) With {.Content = New StringContent(query & "&Version=2016-11-15", Text.Encoding.UTF8, "application/x-www-form-urlencoded")}
            ' TryAddWithoutValidation passes the header text on as is, without HttpClient parsing
            ' it.
            request.Headers.TryAddWithoutValidation("Authorization", "AWS4-HMAC-SHA256 Credential=testing/20260101/eu-west-1/ec2/aws4_request, SignedHeaders=host, Signature=0")
            Return client.SendAsync(request).Result.Content.ReadAsStringAsync().Result
        End Using
    End Function

    <Fact>
    Public Sub PageAssociatesConfiguredAddressWithThisInstance()
        'the start allocates the address, runs the instance in moto and answers its id at this URL
        Dim instance As String
        Using client As New HttpClient
            instance = client.GetStringAsync(Metadata).Result.Trim
        End Using
        Assert.NotEqual("", instance)
        ' Disassociating first means any association found later was made by the page load.
        Ask("Action=DisassociateAddress&PublicIp=" & Address)

        Dim b As New Browser
        b.Open("/ElasticIP.aspx")
        Assert.Equal(HttpStatusCode.OK, b.Status)

        Dim addresses As String = Ask("Action=DescribeAddresses")
        ' Either order of instanceId and publicIp inside the address item is accepted, with the
        ' dots escaped for the regex.
        Assert.Matches("<instanceId>" & instance & "</instanceId>\s*<publicIp>" & Address.Replace(".", "\.") & "<|<publicIp>" & Address.Replace(".", "\.") & "</publicIp>.*?<instanceId>" & instance & "<", addresses)
    End Sub

End Class
