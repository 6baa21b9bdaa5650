''' <summary>
''' Checks the superuser pages against rows put straight into the SQLite file through Database, then
''' read back through the site or the file.
''' </summary>
Public Class AdminTests

    <Fact>
    Public Sub ErrorDetailsListsTheHardwareInError()
        Dim faulty As String = NewDevice(1), running As String = NewDevice(1)
        ' Only the faulty device gets a nonzero Status3; the running one keeps the 0 that
        ' NewDevice writes.
        Database.Execute("UPDATE Hardware SET Status3 = 64 WHERE HardwareID = @p0", faulty)
        Dim b As Browser = Browser.SignedIn("admin", "Torroza1")
        b.Open("/Admin/ErrorDetails.aspx")
        Assert.Contains(faulty, b.Html)
        Assert.DoesNotContain(running, b.Html)
    End Sub

    <Fact>
    Public Sub AdjustPM1ShowsTheUpdateAndRunsIt()
        Dim id As String = NewDevice(1)
        For Each pm1 As Integer In {100, 400, 500, 900}
            AddReading(id, Date.Now.AddMinutes(-pm1), "PM1", pm1)
        Next
        Dim b As Browser = Browser.SignedIn("admin", "Torroza1")
        b.Open("/Admin/AdjustPM1.aspx")
        ' "ten" is not a number, so the page must not offer the run button.
        b.Submit("txtHardwareID", id, "txtAdjustAmount", "ten", "txtWhereAmount", "450", "btnDisplayQuery", "Display Query")
        Assert.DoesNotContain("btnRunQuery", b.Html)
        b.Submit("txtHardwareID", id, "txtAdjustAmount", "1000", "txtWhereAmount", "450", "btnDisplayQuery", "Display Query")
        Assert.Equal("Update [dbo].[" & id & "] Set PM1 = PM1 + 1000 Where PM1 < 450;", b.Text("ctl00_MainContent_Label1"))
        b.Submit("btnRunQuery", "Run Query")
        Assert.Equal("Update Complete", b.Text("ctl00_MainContent_Label1"))
        ' Readings below 450 (100 and 400) each gain 1000, giving 1100 and 1400, while 500 and 900
        ' stay as they are; sorted, that is 500,900,1100,1400.
        Assert.Equal("500,900,1100,1400", CStr(Database.Execute("SELECT group_concat(PM1) FROM (SELECT PM1 FROM [" & id & "] ORDER BY PM1)")))
    End Sub

    <Fact>
    Public Sub SuperuserPagesSendOtherUsersHome()
        ' The user made with the "Administrator" argument is signed in with its own password and
        ' must be redirected to the site root from each page.
        Dim b As Browser = Browser.SignedIn(UsersTests.AddUser(Browser.SignedIn("admin", "Torroza1"), "Administrator", "1"), "secret1")
        For Each page As String In {"/Admin/ErrorDetails.aspx", "/Admin/AdjustPM1.aspx"}
            b.Open(page)
            Assert.Equal("/", New Uri(b.Url).AbsolutePath)
        Next
    End Sub

End Class
