Imports System.Net.Http

Public Class ElasticIPTests
    'moto_server stands in for EC2 (Web.config: EC2ServiceURL, EC2Region eu-west-1, ElasticIP, InstanceMetadataURL)
    Private Const EC2 As String = "http://127.0.0.1:5000/"
    Private Const Address As String = "203.0.113.10"

    Private Shared Function Ask(ByVal query As String) As String
        Using client As New HttpClient
            Dim request As New HttpRequestMessage(HttpMethod.Post, EC2) With {.Content = New StringContent(query & "&Version=2016-11-15", Text.Encoding.UTF8, "application/x-www-form-urlencoded")}
            request.Headers.TryAddWithoutValidation("Authorization", "AWS4-HMAC-SHA256 Credential=testing/20260101/eu-west-1/ec2/aws4_request, SignedHeaders=host, Signature=0")
            Return client.SendAsync(request).Result.Content.ReadAsStringAsync().Result
        End Using
    End Function

    <Fact>
    Public Sub PageAssociatesConfiguredAddressWithThisInstance()
        If Not Ask("Action=DescribeAddresses").Contains("<publicIp>" & Address & "<") Then Ask("Action=AllocateAddress&Domain=vpc&Address=" & Address)
        Ask("Action=DisassociateAddress&PublicIp=" & Address)
        Dim instance As String = Regex.Match(Ask("Action=RunInstances&ImageId=ami-12c6146b&MinCount=1&MaxCount=1"), "<instanceId>([^<]+)").Groups(1).Value
        Assert.NotEqual("", instance)

        'the instance metadata service of the machine the site runs on
        Using metadata As New HttpListener
            metadata.Prefixes.Add("http://127.0.0.1:5001/latest/meta-data/")
            metadata.Start()
            Dim answer = Threading.Tasks.Task.Run(Sub()
                                                      Dim context As HttpListenerContext = metadata.GetContext()
                                                      Dim body As Byte() = Text.Encoding.ASCII.GetBytes(instance)
                                                      context.Response.OutputStream.Write(body, 0, body.Length)
                                                      context.Response.Close()
                                                  End Sub)
            Dim b As New Browser
            b.Open("/ElasticIP.aspx")
            Assert.Equal(HttpStatusCode.OK, b.Status)
            Assert.True(answer.Wait(5000))
        End Using

        Dim addresses As String = Ask("Action=DescribeAddresses")
        Assert.Matches("<instanceId>" & instance & "</instanceId>\s*<publicIp>" & Address.Replace(".", "\.") & "<|<publicIp>" & Address.Replace(".", "\.") & "</publicIp>.*?<instanceId>" & instance & "<", addresses)
    End Sub

End Class
