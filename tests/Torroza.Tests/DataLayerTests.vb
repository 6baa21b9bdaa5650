''' <summary>
''' Tests DataLayer.aspx's JSON series: Device builds a turbine with readings at 8:00, 10:00,
''' 10:00:30, 10:01:10, 12:30 and 15:00, Range asks for 9:00 to 14:00 with a field, aggregate and
''' group size, and Series pulls the [time, value] pairs out of the reply.
''' </summary>
Public Class DataLayerTests
    ''' <summary>
    ''' A fixed day, so the Start and End written out in Range fall on the same date as the
    ''' readings.
    ''' </summary>
    Private Shared ReadOnly Day As New Date(2026, 3, 10)

    'the series a DataLayer request answers: [milliseconds since 1970, value] pairs in order
    Private Shared Function Series(ByVal query As String) As List(Of Tuple(Of Long, Double))
        Dim b As New Browser
        Dim json As String = b.Open("/DataLayer.aspx?" & query)
        Assert.Equal("application/json", b.ContentType)
        Dim points As New List(Of Tuple(Of Long, Double))
        For Each m As Match In Regex.Matches(json, "\[(\d+), (-?[\d.]+)\]")
            points.Add(Tuple.Create(CLng(m.Groups(1).Value), Double.Parse(m.Groups(2).Value, Globalization.CultureInfo.InvariantCulture)))
        Next
        Return points
    End Function

    Private Shared Function Ms(ByVal time As Date) As Long
        ' No time-zone conversion is done, so the expected milliseconds count the stored
        ' wall-clock time from 1970-01-01.
        Return CLng((time - New Date(1970, 1, 1)).TotalMilliseconds)
    End Function

    Private Shared Function Range(ByVal device As String, ByVal field As String, ByVal groupType As String, ByVal groupHours As Integer) As String
        ' The window leaves out the 8:00 and 15:00 readings, both with value 9, so a 9 in any
        ' result means the bounds were not applied.
        Return "HardwareID=" & device & "&Field=" & field & "&GroupType=" & groupType & "&GroupHours=" & groupHours & "&Start=2026-3-10%209:0:0&End=2026-3-10%2014:0:0"
    End Function

    Private Shared Function Device() As String
        Dim id As String = NewDevice(1)
        AddReading(id, Day.AddHours(8), "PwrGen", 9, "TurbFreq", 9)
        AddReading(id, Day.AddHours(10), "PwrGen", 1.5, "TurbFreq", 10)
        AddReading(id, Day.AddHours(10).AddSeconds(30), "PwrGen", 2.5, "TurbFreq", 12)
        AddReading(id, Day.AddHours(10).AddMinutes(1).AddSeconds(10), "PwrGen", 4, "TurbFreq", 11)
        AddReading(id, Day.AddHours(12).AddMinutes(30), "PwrGen", 6, "TurbFreq", 20)
        AddReading(id, Day.AddHours(15), "PwrGen", 9, "TurbFreq", 9)
        Return id
    End Function

    <Fact>
    Public Sub ReadingsBetweenStartAndEndNewestFirst()
        Dim points = Series(Range(Device(), "PwrGen", "", 3))
        ' Ungrouped, all four readings inside the window come back newest first: 12:30 (6),
        ' 10:01:10 (4), 10:00:30 (2.5), 10:00 (1.5).
        Assert.Equal({Ms(Day.AddHours(12.5)), Ms(Day.AddHours(10).AddSeconds(70)), Ms(Day.AddHours(10).AddSeconds(30)), Ms(Day.AddHours(10))}, points.Select(Function(p) p.Item1))
        Assert.Equal({6.0, 4.0, 2.5, 1.5}, points.Select(Function(p) p.Item2))
    End Sub

    <Fact>
    Public Sub GroupedPerMinuteAndPerHourWithTheAggregate()
        Dim id As String = Device()
        ' Per minute with AVG, 1.5 and 2.5 both fall in the 10:00 minute, giving 2.0, while 4
        ' falls alone in 10:01, stamped at the minute's start.
        Dim minutes = Series(Range(id, "PwrGen", "AVG", 6))
        Assert.Equal({Ms(Day.AddHours(12.5)), Ms(Day.AddHours(10).AddMinutes(1)), Ms(Day.AddHours(10))}, minutes.Select(Function(p) p.Item1))
        Assert.Equal({6.0, 4.0, 2.0}, minutes.Select(Function(p) p.Item2))
        ' Per hour with MAX, the 10 o'clock bucket holds 1.5, 2.5 and 4, giving 4; 12:30 falls
        ' into the bucket stamped 12:00.
        Dim hours = Series(Range(id, "PwrGen", "MAX", 72))
        Assert.Equal({Ms(Day.AddHours(12)), Ms(Day.AddHours(10))}, hours.Select(Function(p) p.Item1))
        Assert.Equal({6.0, 4.0}, hours.Select(Function(p) p.Item2))
    End Sub

    <Fact>
    Public Sub TurbineFrequencyIsShownAsRpm()
        Dim query As String = Range(Device(), "TurbFreq", "MAX", 72)
        Assert.Contains("""label"": ""  TurbRPM""", New Browser().Open("/DataLayer.aspx?" & query))
        ' The label becomes "  TurbRPM" and the hourly maxima, 20 at 12:00 and 12 at 10:00, come
        ' back multiplied by 5 as 100 and 60.
        Assert.Equal({100.0, 60.0}, Series(query).Select(Function(p) p.Item2))
    End Sub

    <Fact>
    Public Sub DailyGenerationPerDay()
        Dim id As String = NewDevice(1)
        AddReading(id, Day.AddHours(1), "PM1", 1000)
        AddReading(id, Day.AddHours(20), "PM1", 4500)
        AddReading(id, Day.AddDays(1).AddHours(1), "PM1", 5000)
        AddReading(id, Day.AddDays(1).AddHours(2), "PM1", 7000)
        ' Each day's value is its rise in PM1 divided by 1000: 4500 − 1000 gives 3.5 for the 10th
        ' and 7000 − 5000 gives 2.0 for the 11th, newest first.
        Dim points = Series("HardwareID=" & id & "&Field=DailyPwrGen&Start=2026-3-9&End=2026-3-12")
        Assert.Equal({Ms(Day.AddDays(1)), Ms(Day)}, points.Select(Function(p) p.Item1))
        Assert.Equal({2.0, 3.5}, points.Select(Function(p) p.Item2))
    End Sub

    <Fact>
    Public Sub UnknownDeviceGivesTheEmptySeries()
        Dim b As New Browser
        Dim json As String = b.Open("/DataLayer.aspx?HardwareID=NoSuchTable&Field=PwrGen&GroupType=AVG&GroupHours=1&Start=2026-3-9&End=2026-3-12")
        ' A HardwareID with no table still gets a well-formed object with the label and an empty
        ' data array, not an error page.
        Assert.Matches("^\{\s*""label"": ""  PwrGen"",\s*""data"": \[\]\s*\}$", json)
    End Sub
End Class
