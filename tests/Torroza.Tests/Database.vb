Imports Microsoft.Data.Sqlite

'the turbines' database as the SQL Server stand-in keeps it (src/App_Data/evocodb.sqlite): tests put their
'devices and readings in here, dates as the stand-in stores them
Public Module Database
    Private ReadOnly File As String = FindFile()

    Private Function FindFile() As String
        Dim folder As String = AppContext.BaseDirectory
        Do Until IO.File.Exists(IO.Path.Combine(folder, "src", "Torroza.vbproj"))
            folder = IO.Path.GetDirectoryName(folder.TrimEnd("/"c))
        Loop
        Return IO.Path.Combine(folder, "src", "App_Data", "evocodb.sqlite")
    End Function

    Public Function Stamp(ByVal value As Date) As String
        Return value.ToString("yyyy-MM-dd HH:mm:ss.fff", Globalization.CultureInfo.InvariantCulture)
    End Function

    'runs SQL with @p0, @p1 ... for the values; returns the first value of the first row
    Public Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using connection As New SqliteConnection("Data Source=" & File & ";Default Timeout=30")
            connection.Open()
            Using cmd As SqliteCommand = connection.CreateCommand()
                cmd.CommandText = sql
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, If(TypeOf values(i) Is Date, Stamp(values(i)), If(values(i), DBNull.Value)))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    'a new company below company 1 (or the given parent, 0 for none); its CompanyID
    Public Function NewCompany(Optional ByVal parent As Integer = 1) As String
        Return CStr(Execute("INSERT INTO Company (CompanyName, ParentCompanyID) VALUES (@p0, @p1); SELECT last_insert_rowid()", "Co " & Guid.NewGuid().ToString("N").Substring(0, 8), parent))
    End Function

    'a new turbine of the company with its own readings table (the layout of device 842245, or the given one)
    Public Function NewDevice(ByVal company As Integer, Optional ByVal name As String = "", Optional ByVal layout As String = Nothing) As String
        Dim id As String = "T" & Guid.NewGuid().ToString("N").Substring(0, 9)
        Execute("INSERT INTO Hardware (HardwareID, DeviceName, Status1, Status2, Status3, LastUpdate, CompanyID, FirstReadingDate) VALUES (@p0, @p1, 0, 0, 0, @p2, @p3, @p2)", id, name, Date.Now.AddDays(-30), company)
        Execute("INSERT INTO HardwareAccess (HardwareID, CompanyID) VALUES (@p0, @p1)", id, company)
        If layout Is Nothing Then layout = CStr(Execute("SELECT sql FROM sqlite_master WHERE name = '842245'")).Replace("`842245`", "{0}")
        Execute(String.Format(layout, "[" & id & "]"))
        Return id
    End Function

    'one reading of a device: LoggedTime and the named columns
    Public Sub AddReading(ByVal device As String, ByVal time As Date, ByVal ParamArray columnsAndValues() As Object)
        Dim names As String = "LoggedTime", places As String = "@p0"
        Dim values As New List(Of Object) From {time}
        For i As Integer = 0 To columnsAndValues.Length - 2 Step 2
            names &= ", [" & CStr(columnsAndValues(i)) & "]"
            places &= ", @p" & values.Count
            values.Add(columnsAndValues(i + 1))
        Next
        Execute("INSERT INTO [" & device & "] (" & names & ") VALUES (" & places & ")", values.ToArray)
    End Sub
End Module
