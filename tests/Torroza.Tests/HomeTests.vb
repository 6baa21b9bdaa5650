''' <summary>
''' Checks the Home page and the Hardware.aspx overview: the per-turbine grid rows, the summary
''' totals, company switching, fault ordering and the map view. CompanyWithTurbine creates a company
''' with one turbine and a signed-in user of it, and hands the ids back through ByRef arguments.
''' Cells turns one grid row into plain cell texts so that tests can index its columns. Readings sit
''' at fixed offsets from the start of today, so the daily and previous-day generation figures can
''' be worked out exactly.
''' </summary>
Public Class HomeTests

    'a user of a new company that has one turbine with readings from the start of today and from yesterday
    Private Shared Function CompanyWithTurbine(ByRef device As String, ByRef company As String) As Browser
        company = NewCompany()
        device = NewDevice(CInt(company), "Home " & company)
        ' Yesterday's readings at 10:00 and 20:00 differ by 40000 in PM1, which is the 40.00 KwHr
        ' expected for the previous-day range.
        AddReading(device, Date.Today.AddDays(-1).AddHours(10), "PM1", 50000, "PwrGen", 1)
        AddReading(device, Date.Today.AddDays(-1).AddHours(20), "PM1", 90000, "PwrGen", 1)
        ' The first reading of today, PM1 100000, is the base for today's generation.
        AddReading(device, Date.Today.AddSeconds(30), "PM1", 100000, "PwrGen", 2)
        ' The newest reading gives 112500 - 100000 = 12500, expected as 12.50 KwHr today; PM1
        ' 112500 alone is the 112.50 KwHr total.
        AddReading(device, Date.Now.AddSeconds(-20), "PM1", 112500, "PwrGen", 3.5, "TurbinePeakFreq", 40, "AvgWindSpeed", 7, "Status1", 0, "Status2", 0, "Status3", 0)
        Return Browser.SignedIn(UsersTests.AddUser(Browser.SignedIn("admin", "Torroza1"), "User", company), "secret1")
    End Function

    'the shown cells of the device's row: name, Status1-3, updated, power, total, generation by date, RPM, wind
    Private Shared Function Cells(ByVal html As String, ByVal device As String) As String()
        ' The tempered pattern (?:(?!</tr>).) keeps the match within a single row, so only the row
        ' holding the device text is captured. Singleline lets . cross line breaks.
        Dim row As String = Regex.Match(html, "<tr>((?:(?!</tr>).)*" & device & "(?:(?!</tr>).)*)</tr>", RegexOptions.Singleline).Groups(1).Value
        ' Each cell has its tags stripped, entities decoded and whitespace trimmed; if no row
        ' matches, the result is an empty array.
        Return Regex.Matches(row, "<td[^>]*>(.*?)</td>", RegexOptions.Singleline).Select(Function(m) WebUtility.HtmlDecode(Regex.Replace(m.Groups(1).Value, "<[^>]+>", "")).Trim).ToArray
    End Function

    <Fact>
    Public Sub HomeShowsTheCompanysTurbinesWithTheirFigures()
        Dim device As String = Nothing, company As String = Nothing
        Dim b As Browser = CompanyWithTurbine(device, company)
        b.Open("/")
        Dim row As String() = Cells(b.Inner("ctl00_MainContent_GridView1"), device)
        Assert.Equal({"Home " & company, "OK", "OK", "OK"}, row.Take(4))
        ' Skip(5) passes over the name, the three status cells and the updated time.
        Assert.Equal({"3.50 Kw", "112.50 KwHr", "12.50 KwHr", "200.00 RPM"}, row.Skip(5).Take(4))
        Assert.Contains("Total Turbines: 1", b.Html)
        ' With one turbine, the current generation equals its newest PwrGen of 3.5.
        Assert.Contains("Current Power Generation: 3.5Kw", b.Html)
        Assert.Contains("Total Power Generated: 112.50 KwHr", b.Html)

        ' Range option 1 switches the generation column at index 7 to the previous day's figure.
        b.Post(New Dictionary(Of String, String) From {{b.Field("drpDateRange"), "1"}}, b.Field("drpDateRange"))
        Assert.Equal("40.00 KwHr", Cells(b.Inner("ctl00_MainContent_GridView1"), device)(7))
    End Sub

    <Fact>
    Public Sub SuperuserSwitchesCompany()
        Dim device As String = Nothing, company As String = Nothing
        CompanyWithTurbine(device, company)
        Dim b As Browser = Browser.SignedIn("admin", "Torroza1")
        b.Open("/")
        ' The admin's own view does not list the other company's turbine until that company is
        ' chosen in drpSelectCompany.
        Assert.DoesNotContain(device, b.Html)
        b.Post(New Dictionary(Of String, String) From {{b.Field("drpSelectCompany"), company}}, b.Field("drpSelectCompany"))
        ' Index 6 is the total column.
        Assert.Equal("112.50 KwHr", Cells(b.Inner("ctl00_MainContent_GridView1"), device)(6))
        Assert.Contains("Total Turbines: 1", b.Html)
    End Sub

    <Fact>
    Public Sub OverviewPutsStaleAndFaultyTurbinesFirstAndRunningOnesSecond()
        Dim company As String = NewCompany()
        Dim running As String = NewDevice(CInt(company)), faulty As String = NewDevice(CInt(company)), stale As String = NewDevice(CInt(company))
        ' Status2 of 2 with Status3 of 4 counts as running, as on the device page.
        AddReading(running, Date.Now.AddMinutes(-1), "PM1", 1000, "Status1", 0, "Status2", 2, "Status3", 4)
        AddReading(faulty, Date.Now.AddMinutes(-1), "PM1", 1000, "Status1", 8, "Status2", 0, "Status3", 0)
        ' An hour-old reading with all statuses zero still lands in the first grid, so staleness
        ' alone puts a turbine there.
        AddReading(stale, Date.Now.AddHours(-1), "PM1", 1000, "Status1", 0, "Status2", 0, "Status3", 0)
        Dim b As Browser = Browser.SignedIn(UsersTests.AddUser(Browser.SignedIn("admin", "Torroza1"), "User", company), "secret1")
        b.Open("/Hardware.aspx")
        Dim bad As String = b.Inner("ctl00_MainContent_GridView1"), good As String = b.Inner("ctl00_MainContent_GridView2")
        Assert.Contains(faulty, bad)
        Assert.Contains(stale, bad)
        Assert.DoesNotContain(running, bad)
        Assert.Contains(running, good)
        ' The second cell of a faulty row reads Fault followed by its Status1 code.
        Assert.Equal("Fault 8", Cells(bad, faulty)(1))
        Assert.Contains("Total Turbines: 3", b.Html)
    End Sub

    'a turbine with an address but no postcode is put on the map at its address (Home, and both grids of the overview)
    <Fact>
    Public Sub MapPlacesTurbinesWithoutPostcodeAtTheirAddress()
        Dim company As String = NewCompany()
        Dim running As String = NewDevice(CInt(company)), stale As String = NewDevice(CInt(company))
        AddReading(running, Date.Now.AddMinutes(-1), "PM1", 1000, "Status1", 0, "Status2", 0, "Status3", 0)
        AddReading(stale, Date.Now.AddHours(-1), "PM1", 1000, "Status1", 0, "Status2", 0, "Status3", 0)
        ' Address1 and Town are set for both devices, while the postcode stays unset.
        Database.Execute("UPDATE Hardware SET Address1 = 'Hill Farm', Town = 'Ayr' WHERE CompanyID = @p0", CInt(company))
        Dim b As Browser = Browser.SignedIn(UsersTests.AddUser(Browser.SignedIn("admin", "Torroza1"), "User", company), "secret1")
        For Each page In {"/", "/Hardware.aspx"}
            b.Open(page)
            ' An empty form with lnkShowMap as the target is that link's postback.
            b.Post(New Dictionary(Of String, String), "ctl00$MainContent$lnkShowMap")
            Dim addresses As MatchCollection = Regex.Matches(b.Html, "<span class=""map-address"">(.*?)</span>")
            ' On the overview, the running and the stale turbine sit in different grids, so two
            ' spans show that both grids place their turbine.
            Assert.Equal(2, addresses.Count)
            For Each address As Match In addresses
                Assert.StartsWith("Hill Farm, ", address.Groups(1).Value)
            Next
        Next
    End Sub

    'the master's menu must not call a script that Mono doesn't serve (Sys.WebForms.Menu): the error would stop the
    'startup script before the Timer that refreshes the grid is created
    <Fact>
    Public Sub HomeStartsItsTimerWithoutTheUnservedMenuScript()
        Dim b As Browser = Browser.SignedIn("admin", "Torroza1")
        b.Open("/")
        Assert.DoesNotContain("Sys.WebForms.Menu", b.Html)
        Assert.Contains("$create(Sys.UI._Timer", b.Html)
    End Sub

End Class
