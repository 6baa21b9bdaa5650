''' <summary>
''' Drives the device page through a signed-in Browser and checks its labels, status colour, company
''' access, notes and chart range against readings written straight into the database. Turbine
''' builds the shared fixture: a device with an address, an Offset of 1500 and two readings, where
''' only the newer one carries the three status codes under test. Notes and the chart range go
''' through form submissions and postbacks on one Browser. The chart data itself is then fetched
''' from DataLayer.aspx using the query tail that the page placed in txtDateParams.
''' </summary>
Public Class DeviceTests

    'a turbine of company 1 whose newest reading has the given status codes
    Private Shared Function Turbine(ByVal status1 As Integer, ByVal status2 As Integer, ByVal status3 As Integer) As String
        ' The name holds the status codes inside angle brackets, which the first test expects to
        ' find HTML-encoded on the page.
        Dim id As String = NewDevice(1, "Dev <" & status1 & status2 & status3 & ">")
        Database.Execute("UPDATE Hardware SET Address1 = 'Hill Farm', Town = 'Ayr', Offset = 1500 WHERE HardwareID = @p0", id)
        AddReading(id, Date.Now.AddHours(-2), "PM1", 1000000, "PwrGen", 1)
        ' Only this newer reading has TurbinePeakFreq and status codes, so the figures and the
        ' status that the tests expect come from it.
        AddReading(id, Date.Now.AddMinutes(-1), "PM1", 5000000, "PwrGen", 2.5, "TurbinePeakFreq", 60, "Status1", status1, "Status2", status2, "Status3", status3)
        Return id
    End Function

    <Fact>
    Public Sub ShowsTheTurbinesFiguresStatusAndWarnings()
        Dim b As Browser = Browser.SignedIn("admin", "Torroza1")
        b.Open("/Device.aspx?HardwareID=" & Turbine(0, 0, 7))
        ' Inner returns raw markup, so the &lt; and &gt; prove the name was HTML-encoded before it
        ' was rendered.
        Assert.Contains("Dev &lt;007&gt;", b.Inner("ctl00_MainContent_lblDeviceName"))
        Assert.Equal("2.5000Kw", b.Text("ctl00_MainContent_lblPwrGrn"))
        Assert.Equal("5,000.00 KwHr", b.Text("ctl00_MainContent_lblMCProd"))
        ' The expected total is PM1 5000000 shown as 5,000 plus the Offset of 1500 set in Turbine,
        ' giving 6,500.00.
        Assert.Equal("6,500.00 KwHr", b.Text("ctl00_MainContent_lblTotalProd"))
        ' TurbinePeakFreq 60 is expected as 300 RPM, five times the frequency; Home expects 40 as
        ' 200 in the same way.
        Assert.Equal("300 RPM", b.Text("ctl00_MainContent_lblRPM"))
        Assert.Equal("Errors Detected", b.Text("ctl00_MainContent_lblTurbineStatus"))
        ' Status3 code 7 is what makes this turbine show Errors Detected rather than Running.
        Assert.Contains("status 3, code 7", b.Text("ctl00_MainContent_lblWarnings"))
        Assert.Contains("Hill Farm", b.Text("ctl00_MainContent_lblAddress"))
    End Sub

    <Fact>
    Public Sub StatusColourFollowsTheRunningRule()
        Dim b As Browser = Browser.SignedIn("admin", "Torroza1")
        ' Cases are (Status1, Status2, Status3, label, colour). Status1 of 3 gives Critical Error,
        ' and Status2 of 1 or 70 gives Errors Detected. Status2 of 2 with Status3 of 4 still
        ' counts as Running.
        For Each c In {Tuple.Create(3, 0, 0, "Critical Error", "Red"), Tuple.Create(0, 1, 0, "Errors Detected", "Orange"), Tuple.Create(0, 70, 0, "Errors Detected", "Orange"),
                       Tuple.Create(0, 2, 4, "Running", "Lime"), Tuple.Create(0, 0, 0, "Running", "Lime")}
            b.Open("/Device.aspx?HardwareID=" & Turbine(c.Item1, c.Item2, c.Item3))
            Assert.Equal(c.Item4, b.Text("ctl00_MainContent_lblTurbineStatus"))
            ' The colour is looked for in the label's inline style inside its opening tag, so the
            ' pattern cannot run past the first >.
            Assert.Matches("id=""ctl00_MainContent_lblTurbineStatus""[^>]*background-color:" & c.Item5, b.Html)
            ' The warnings label is empty exactly when the status is Running, and only then.
            Assert.Equal(c.Item4 = "Running", b.Text("ctl00_MainContent_lblWarnings") = "")
        Next
    End Sub

    <Fact>
    Public Sub UserOfAnotherCompanyDoesNotSeeIt()
        Dim id As String = Turbine(0, 0, 0)
        ' A plain user of a fresh company; the admin browser serves only to create that user.
        Dim b As Browser = Browser.SignedIn(UsersTests.AddUser(Browser.SignedIn("admin", "Torroza1"), "User", NewCompany()), "secret1")
        b.Open("/Device.aspx?HardwareID=" & id)
        ' The page still loads, but it leaves the labels empty instead of showing another
        ' company's device.
        Assert.Equal("", b.Text("ctl00_MainContent_lblDeviceName"))
        Assert.Equal("", b.Text("ctl00_MainContent_lblTotalProd"))
    End Sub

    <Fact>
    Public Sub AddedNoteIsListedAndOpens()
        Dim id As String = Turbine(0, 0, 0)
        Dim b As Browser = Browser.SignedIn("admin", "Torroza1")
        b.Open("/Device.aspx?HardwareID=" & id)
        b.Submit("txtSubject", "Blade check", "txtDetails", "Blade 2 chipped." & vbCrLf & "Replace in May.", "btnAddNote", "Add Note")
        ' Notes in GridView1 link as NoteID=n#tabs-3, and the id is taken from the link whose text
        ' is the new subject.
        Dim note As String = Regex.Match(b.Inner("ctl00_MainContent_GridView1"), "NoteID=(\d+)#tabs-3"">Blade check<").Groups(1).Value
        Assert.NotEqual("", note)
        b.Open("/Device.aspx?HardwareID=" & id & "&NoteID=" & note)
        Assert.Equal("Blade check", b.Text("ctl00_MainContent_lblNoteSubject"))
        ' The line break in the details comes back as <br />; CRs are stripped so the check does
        ' not depend on the page's line endings.
        Assert.Equal("Blade 2 chipped.<br />Replace in May.", b.Inner("ctl00_MainContent_lblNoteDetails").Replace(vbCr, ""))
    End Sub

    'an administrator sees a note only with its own device, and adds none to a device their company no longer has
    <Fact>
    Public Sub NotesStayWithTheirCompanysDevice()
        Dim super As Browser = Browser.SignedIn("admin", "Torroza1")
        Dim outside As String = NewDevice(CInt(NewCompany(0)))
        ' The note goes straight into the database on a device of an unrelated company, and
        ' SQLite's last_insert_rowid returns its id.
        Dim note As Object = Database.Execute("INSERT INTO HardwareNotes (HardwareID, NoteDate, Subject, Details) VALUES (@p0, @p1, 'Gearbox', 'Oil leak'); SELECT last_insert_rowid()", outside, Date.Now)
        Dim own As String = Turbine(0, 0, 0)
        Dim b As Browser = Browser.SignedIn(UsersTests.AddUser(super, "Administrator", "1"), "secret1")
        ' Pairing the user's own device with the foreign note id must not reveal the note.
        b.Open("/Device.aspx?HardwareID=" & own & "&NoteID=" & CStr(note))
        Assert.Equal("", b.Text("ctl00_MainContent_lblNoteSubject"))
        ' Deleting the device's HardwareAccess row while the page is open removes the company's
        ' access, so the later submission must store nothing.
        Database.Execute("DELETE FROM HardwareAccess WHERE HardwareID = @p0", own)
        b.Submit("txtSubject", "Blade check", "txtDetails", "Blade 2 chipped.", "btnAddNote", "Add Note")
        Assert.Equal(0L, CLng(Database.Execute("SELECT COUNT(*) FROM HardwareNotes WHERE HardwareID = @p0", own)))
    End Sub

    ''' <summary>
    ''' Reads the value of txtDateParams, the query string tail the page builds for its charts, and
    ''' HTML-decodes its &amp; separators.
    ''' </summary>
    Private Shared Function DateParams(ByVal b As Browser) As String
        Return WebUtility.HtmlDecode(Regex.Match(b.Html, "id=""ctl00_MainContent_txtDateParams""[^>]*value=""([^""]*)""").Groups(1).Value)
    End Function

    <Fact>
    Public Sub TimeFrameAndCustomRangeSetTheChartsRange()
        Dim id As String = Turbine(0, 0, 0)
        AddReading(id, New Date(2026, 3, 10, 9, 30, 0), "PwrGen", 7)
        Dim b As Browser = Browser.SignedIn("admin", "Torroza1")
        b.Open("/Device.aspx?HardwareID=" & id)
        ' Posts the new time frame with the drop-down itself as the event target.
        b.Post(New Dictionary(Of String, String) From {{b.Field("drpTimeFrame"), "24"}}, b.Field("drpTimeFrame"))
        Assert.EndsWith("&GroupHours=24", DateParams(b))
        ' A new Browser is used, so DataLayer.aspx is expected to answer without a sign-in.
        Dim chart As String = New Browser().Open("/DataLayer.aspx?HardwareID=" & id & "&Field=PwrGen&GroupType=AVG" & DateParams(b))
        ' Chart points end in ", value]". The 2.5 reading lies inside the 24 hour window, and the
        ' fixed-time reading of 7 lies outside it.
        Assert.Contains(", 2.5]", chart)
        Assert.DoesNotContain(", 7]", chart)

        b.Post(New Dictionary(Of String, String) From {{b.Field("drpTimeFrame"), "Custom"}}, b.Field("drpTimeFrame"))
        b.Submit("Startdate", "2026-03-10", "StartTime$Hour", "9", "StartTime$Minute", "0", "EndDate", "2026-03-10", "EndTime$Hour", "10", "EndTime$Minute", "0", "btnCustomGraph", "Show")
        ' Start and End use unpadded month, day, hour and minute, with %20 for the space; a
        ' one-hour range groups by 1 hour.
        Assert.Equal("&Start=2026-3-10%209:0:00&End=2026-3-10%2010:0:00&GroupHours=1", DateParams(b))
        chart = New Browser().Open("/DataLayer.aspx?HardwareID=" & id & "&Field=PwrGen&GroupType=AVG" & DateParams(b))
        ' The custom hour holds only the reading of 7.
        Assert.Contains(", 7", chart)
        Assert.DoesNotContain(", 2.5", chart)
    End Sub

End Class
