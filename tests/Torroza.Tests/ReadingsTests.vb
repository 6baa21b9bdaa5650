''' <summary>
''' Checks the two raw readings pages and Old_Data.aspx. RawData.aspx reads the default table layout
''' and RawData1.aspx reads SecondLayout. Hourly makes a device with six hourly readings, and
''' ListsAndExports checks the grid order and a ranged CSV export on either page. Only the page and
''' the expected header change between the two layouts. Access is checked both for a user of another
''' company and for a visitor who is not signed in.
''' </summary>
Public Class ReadingsTests
    ''' <summary>
    ''' The column set used by the second page, with {0} in the table name position; NewDevice
    ''' receives it as its layout.
    ''' </summary>
    Private Const SecondLayout As String = "CREATE TABLE {0} (LoggedTime datetime NOT NULL PRIMARY KEY, [Time] int, PwrGen smallmoney, PwrMeter int, AvgWindSpeed smallmoney, RPMAvg smallmoney, BattVolt smallmoney, TurbDC smallint, ACDumpLoad smallint, DCDumpLoad smallint, Temp smallint, InvAdd tinyint, InvState int, PCB smallint, InvDCI smallmoney, InvACV smallint, InvACI smallmoney, InvACF smallmoney, [Power] bigint, PowerMonth int, PeakWind smallmoney, IGBT smallint, AC1 smallint, AC2 smallint, AC3 smallint, BattCurrent smallmoney, StatTXT nvarchar(10), Status1 tinyint, Status2 tinyint, Status3 tinyint, Ram int, RPMPeak smallmoney)"

    Private Shared Function Hourly(ByVal layout As String) As String
        Dim id As String = NewDevice(1, layout:=layout)
        For h As Integer = 1 To 6
            ' Readings run from 01:00 to 06:00 on one day, with PwrGen equal to the hour.
            AddReading(id, New Date(2026, 12, 1, h, 0, 0), "PwrGen", h)
        Next
        Return id
    End Function

    'the page lists the newest first, and the export of 02:30 to 05:00 holds the 03:00 and 04:00 readings under a header row
    Private Shared Sub ListsAndExports(ByVal page As String, ByVal id As String, ByVal header As String)
        Dim b As Browser = Browser.SignedIn("admin", "Torroza1")
        b.Open(page & "?HardwareID=" & id)
        Dim grid As String = b.Inner("GridView1")
        ' Grid times are month-first. 06:00 must come before 05:00 and 02:00 before 01:00, so the
        ' newest come first at both ends of the list.
        Assert.True(grid.IndexOf("12/01/2026 06:00:00") < grid.IndexOf("12/01/2026 05:00:00") AndAlso grid.IndexOf("12/01/2026 02:00:00") < grid.IndexOf("12/01/2026 01:00:00"))
        ' Submit returns the response body, which here is the CSV.
        Dim csv As String = b.Submit("Startdate", "2026-12-01", "StartTime$Hour", "2", "StartTime$Minute", "30", "EndDate", "2026-12-01", "EndTime$Hour", "5", "EndTime$Minute", "0", "Button1", "Export CSV")
        Assert.Equal("text/csv", b.ContentType)
        ' Splitting on both CRLF and LF and dropping empty entries accepts either line ending and
        ' a trailing newline.
        Dim lines As String() = csv.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.StartsWith(header, lines(0))
        ' Header plus two rows: of 01:00 to 06:00, only 03:00 and 04:00 are expected for 02:30 to
        ' 05:00, so the 05:00 reading on the end bound is left out.
        Assert.Equal(3, lines.Length)
        Assert.StartsWith("12/01/2026 03:00:00", lines(1))
        Assert.StartsWith("12/01/2026 04:00:00", lines(2))
    End Sub

    <Fact>
    Public Sub RawDataListsNewestFirstAndExportsTheRange()
        ' The first layout's header has PM1 and TurbFreq where the second has PwrMeter and RPMAvg.
        ListsAndExports("/RawData.aspx", Hourly(Nothing), "LoggedTime,Time,PwrGen,PM1,AvgWindSpeed,TurbFreq")
    End Sub

    <Fact>
    Public Sub RawData1DoesTheSameForTheSecondLayout()
        ListsAndExports("/RawData1.aspx", Hourly(SecondLayout), "LoggedTime,Time,PwrGen,PwrMeter,AvgWindSpeed,RPMAvg")
    End Sub

    'a user lists the readings of their company's devices only, on both pages
    <Fact>
    Public Sub UserSeesOnlyTheirCompanysReadings()
        Dim company As String = NewCompany()
        Dim b As Browser = Browser.SignedIn(UsersTests.AddUser(Browser.SignedIn("admin", "Torroza1"), "User", company), "secret1")
        ' CStr(Nothing) types the first layout as String so that both tuples share one type.
        For Each page In {Tuple.Create("/RawData.aspx", CStr(Nothing)), Tuple.Create("/RawData1.aspx", SecondLayout)}
            b.Open(page.Item1 & "?HardwareID=" & Hourly(page.Item2))
            ' Hourly's device belongs to company 1, so none of its readings may be listed for this
            ' user.
            Assert.DoesNotContain("12/01/2026 06:00:00", b.Inner("GridView1"))
            Dim own As String = NewDevice(CInt(company), layout:=page.Item2)
            AddReading(own, New Date(2026, 12, 1, 6, 0, 0), "PwrGen", 6)
            b.Open(page.Item1 & "?HardwareID=" & own)
            Assert.Contains("12/01/2026 06:00:00", b.Inner("GridView1"))
        Next
    End Sub

    <Fact>
    Public Sub VisitorIsSentToSignIn()
        Dim b As New Browser
        b.Open("/RawData.aspx?HardwareID=842245")
        Assert.EndsWith("/Account/Login.aspx", b.Url)
    End Sub

    <Fact>
    Public Sub OldDataListsTheReadingsNewestFirst()
        ' Random tags let the two rows be found among the other rows of the shared table.
        Dim older As String = "o" & Guid.NewGuid().ToString("N").Substring(0, 8), newer As String = "n" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Database.Execute("INSERT INTO TorrozaData (LoggedTime, StatTXT) VALUES (@p0, @p1)", Date.Now.AddMinutes(-2), older)
        Database.Execute("INSERT INTO TorrozaData (LoggedTime, StatTXT) VALUES (@p0, @p1)", Date.Now.AddMinutes(-1), newer)
        Dim html As String = New Browser().Open("/Old_Data.aspx")
        ' InRange from 0 up to the older tag's position needs the newer tag to be present and
        ' before the older one; a missing older tag gives -1 and fails.
        Assert.InRange(html.IndexOf(newer), 0, html.IndexOf(older))
    End Sub

End Class
