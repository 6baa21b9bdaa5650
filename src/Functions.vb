Public Module Functions

    'the master page for the host the request came to; Torroza.Master serves every host
    Public Function SetMaster(ByVal Host As String) As String
        Return "~/Torroza.Master"
    End Function

#Region "Turbine status"
    'a turbine runs while Status1 = 0 And (Status2 = 0 Or 1 < Status2 < 64) And Status3 < 5 (the Hardware queries, Device page)
    Private Function IsFault(ByVal Status As Integer, ByVal Code As Integer) As Boolean
        Select Case Status
            Case 1 : Return Code <> 0
            Case 2 : Return Not (Code = 0 Or (Code > 1 And Code < 64))
            Case Else : Return Code >= 5
        End Select
    End Function

    'grid cell text: OK, OK (code) for a code the turbine runs with, or Fault/Inverter fault with the code
    Private Function StatusText(ByVal Status As Integer, ByVal Code As Integer, ByVal Fault As String) As String
        If IsFault(Status, Code) Then Return Fault & " " & Code
        Return If(Code = 0, "OK", "OK (" & Code & ")")
    End Function

    'one HTML line ({0} status, {1} code) when the code is a fault, else nothing
    Private Function StatusErrors(ByVal Status As Integer, ByVal Code As Integer, ByVal Line As String) As String
        Return If(IsFault(Status, Code), String.Format(Line, Status, Code) & "<br />", "")
    End Function

    Public Function GetTurbineColour(ByVal Status1 As Integer, ByVal Status2 As Integer, ByVal Status3 As Integer) As String
        If IsFault(1, Status1) Then Return "Red"
        If IsFault(2, Status2) Or IsFault(3, Status3) Then Return "Orange"
        Return "Green"
    End Function

    Public Function ConvertStatus1(ByVal Code As Integer) As String
        Return StatusText(1, Code, "Fault")
    End Function

    Public Function ConvertStatus2(ByVal Code As Integer) As String
        Return StatusText(2, Code, "Fault")
    End Function

    Public Function ConvertStatus3(ByVal Code As Integer) As String
        Return StatusText(3, Code, "Fault")
    End Function

    'Aurora devices (HardwareID with -1): the same codes, from the inverter
    Public Function ConvertAuroraStatus1(ByVal Code As Integer) As String
        Return StatusText(1, Code, "Inverter fault")
    End Function

    Public Function ConvertAuroraStatus2(ByVal Code As Integer) As String
        Return StatusText(2, Code, "Inverter fault")
    End Function

    Public Function ConvertAuroraStatus3(ByVal Code As Integer) As String
        Return StatusText(3, Code, "Inverter fault")
    End Function

    Public Function GetErrorsForStatus1(ByVal Code As Integer) As String
        Return StatusErrors(1, Code, "Status {0} fault: code {1}")
    End Function

    Public Function GetErrorsForStatus2(ByVal Code As Integer) As String
        Return StatusErrors(2, Code, "Status {0} fault: code {1}")
    End Function

    Public Function GetErrorsForStatus3(ByVal Code As Integer) As String
        Return StatusErrors(3, Code, "Status {0} fault: code {1}")
    End Function

    Public Function GetErrorsForAuroraStatus1(ByVal Code As Integer) As String
        Return StatusErrors(1, Code, "Aurora inverter status {0} fault: code {1}")
    End Function

    Public Function GetErrorsForAuroraStatus2(ByVal Code As Integer) As String
        Return StatusErrors(2, Code, "Aurora inverter status {0} fault: code {1}")
    End Function

    Public Function GetErrorsForAuroraStatus3(ByVal Code As Integer) As String
        Return StatusErrors(3, Code, "Aurora inverter status {0} fault: code {1}")
    End Function

    'the Device page's warnings for customers, worded as its status label (Critical Error / Errors Detected)
    Public Function GetPublicErrorsForStatus1(ByVal Code As Integer) As String
        Return StatusErrors(1, Code, "Critical error: status {0}, code {1}")
    End Function

    Public Function GetPublicErrorsForStatus2(ByVal Code As Integer) As String
        Return StatusErrors(2, Code, "Error detected: status {0}, code {1}")
    End Function

    Public Function GetPublicErrorsForStatus3(ByVal Code As Integer) As String
        Return StatusErrors(3, Code, "Error detected: status {0}, code {1}")
    End Function
#End Region

    'whether the signed-in user may see the device: a Superuser any device, others those of their company and its child companies
    Public Function MayViewHardware(ByVal HardwareID As String) As Boolean
        Dim HardwareAdapter As New DataSet1TableAdapters.HardwareTableAdapter
        Dim HardwareTable As DataSet1.HardwareDataTable
        If HttpContext.Current.User.IsInRole("Superuser") Then
            HardwareTable = HardwareAdapter.GetByHardwareID(HardwareID)
        Else
            HardwareTable = HardwareAdapter.GetByHardwareIDCompanyID(HardwareID, wProfile.GetProfile(HttpContext.Current.User.Identity.Name).ProfileInfo.CompanyID)
        End If
        Return HardwareTable.FindByHardwareID(HardwareID) IsNot Nothing
    End Function

    'associates the Elastic IP address named in Web.config with the EC2 instance this site runs on
    Public Sub AssignElasticIP()
        Dim Settings As System.Collections.Specialized.NameValueCollection = System.Configuration.ConfigurationManager.AppSettings
        Dim InstanceID As String
        Using Client As New System.Net.WebClient
            InstanceID = Client.DownloadString(Settings("InstanceMetadataURL")).Trim
        End Using
        Dim Config As New Amazon.EC2.AmazonEC2Config
        Config.ServiceURL = Settings("EC2ServiceURL")
        Config.AuthenticationRegion = Settings("EC2Region")
        Using EC2 As New Amazon.EC2.AmazonEC2Client(New Amazon.Runtime.BasicAWSCredentials(Settings("AWSAccessKey"), Settings("AWSSecretKey")), Config)
            Dim Request As New Amazon.EC2.Model.AssociateAddressRequest
            Request.InstanceId = InstanceID
            Request.PublicIp = Settings("ElasticIP")
            EC2.AssociateAddress(Request)
        End Using
    End Sub

End Module
