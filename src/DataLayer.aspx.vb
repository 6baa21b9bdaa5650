Imports System.Configuration
Imports System.Data.SqlClient
Public Class DataLayer
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Writes a JSON object with a label and a data array of [epoch milliseconds, value] pairs for
    ''' one column of the table named by HardwareID. Rows are grouped according to GroupHours.
    ''' Response.End at the bottom stops any further page output after the JSON.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim HWID As String
        Dim Start As String
        Dim GroupType As String
        Dim GroupHours As Integer
        Dim End1 As String
        Dim Field As String
        Response.Clear()
        Response.ContentType = "application/json"
        HWID = Request.QueryString("HardwareID")
        Start = Request.QueryString("Start")
        GroupType = Request.QueryString("GroupType")
        GroupHours = Request.QueryString("GroupHours")
        End1 = Request.QueryString("End")
        Field = Request.QueryString("Field")
        ' The two turbine frequency fields are labelled as RPM because their values are multiplied
        ' by 5 below. Any other field name is escaped with JavaScriptStringEncode before it goes
        ' into the JSON label.
        If Field = "TurbFreq" Then
            Response.Write("{" & vbNewLine & """label"": ""  TurbRPM""," & vbNewLine & "  ""data"": [")
        ElseIf Field = "PeakTurbFreq" Then
            Response.Write("{" & vbNewLine & """label"": ""  PeakTurbRPM""," & vbNewLine & "  ""data"": [")
        Else
            Response.Write("{" & vbNewLine & """label"": ""  " & System.Web.HttpUtility.JavaScriptStringEncode(Field) & """," & vbNewLine & "  ""data"": [")
        End If
        Using SQLConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("evocodbConnectionString").ConnectionString)
            Try
                Dim SQLcommand As New SqlCommand
                Dim SQLStr As String = ""
                ' DailyPwrGen gives one row per calendar day holding the PM1 range divided by
                ' 1000. Otherwise a GroupHours of 72 or more groups by hour, 6 to 71 groups by
                ' minute, and 5 or less returns raw rows. Every branch orders newest first.
                If Field = "DailyPwrGen" Then
                    SQLStr = SQLStr & "SELECT DATEDIFF(s, '19700101', CAST(LoggedTime AS DATE)) AS DateField, CAST(MAX(PM1) - MIN(PM1) AS FLOAT) / 1000 AS DailyPowerGen FROM [dbo]." & QuoteName(HWID) & " WHERE LoggedTime > @Start and LoggedTime < @End" _
                       & " GROUP BY CAST(LoggedTime AS DATE) ORDER BY Datefield DESC"
                ElseIf GroupHours > 71 Then
                    ' Table and column names cannot be sent as parameters, so they are
                    ' bracket-quoted. The aggregate function name taken from GroupType keeps only
                    ' its letters.
                    SQLStr = SQLStr & "Select DATEDIFF(s, '19700101', DATEADD(hour, DATEDIFF(hour, 0, LoggedTime), 0)) AS timestamp, " & LettersOnly(GroupType) & "(" & QuoteName(Field) & ") AS " & QuoteName(Field) & " From [dbo]." & QuoteName(HWID) & " Where " & QuoteName(Field) & " Is Not Null and LoggedTime > @Start and LoggedTime < @End" _
                       & " GROUP BY DATEADD(hour, DATEDIFF(hour, 0, LoggedTime), 0) order by DATEADD(hour, DATEDIFF(hour, 0, LoggedTime), 0) Desc"
                ElseIf GroupHours > 5 Then
                    SQLStr = SQLStr & "Select DATEDIFF(s, '19700101', DATEADD(minute, DATEDIFF(minute, 0, LoggedTime), 0)) AS timestamp, " & LettersOnly(GroupType) & "(" & QuoteName(Field) & ") AS " & QuoteName(Field) & " From [dbo]." & QuoteName(HWID) & " Where " & QuoteName(Field) & " Is Not Null and LoggedTime > @Start and LoggedTime < @End" _
                       & " GROUP BY DATEADD(minute, DATEDIFF(minute, 0, LoggedTime), 0) order by DATEADD(minute, DATEDIFF(minute, 0, LoggedTime), 0) Desc"
                Else
                    SQLStr = SQLStr & "Select DATEDIFF(s, '19700101', LoggedTime)  AS timestamp, " & QuoteName(Field) & " From [dbo]." & QuoteName(HWID) & " Where " & QuoteName(Field) & " Is Not Null and LoggedTime > @Start and LoggedTime < @End" _
                       & " order by LoggedTime Desc"
                End If
                SQLcommand.CommandText = SQLStr
                SQLcommand.CommandType = CommandType.Text
                ' A missing Start or End is sent as an empty string rather than as null.
                SQLcommand.Parameters.AddWithValue("@Start", If(Start, ""))
                SQLcommand.Parameters.AddWithValue("@End", If(End1, ""))
                SQLcommand.Connection = SQLConnection
                SQLConnection.Open()
                Dim reader1 As SqlDataReader
                reader1 = SQLcommand.ExecuteReader
                Dim Response1 As String = ""
                Dim Date1 As Int64
                While reader1.Read
                    ' DATEDIFF in seconds from the Unix epoch, times 1000, gives the milliseconds
                    ' that JavaScript dates use, so 1700000000 becomes 1700000000000.
                    Date1 = reader1.GetValue(0).ToString
                    Date1 = Date1 * 1000
                    If Field = "TurbFreq" Or Field = "PeakTurbFreq" Then
                        ' Turbine frequency values are converted to Integer and then multiplied by
                        ' 5, so 12 is written as 60.
                        Response1 = Response1 & "|[" & Date1 & ", " & CInt(reader1.GetValue(1).ToString) * 5 & "]|"
                    Else
                        Response1 = Response1 & "|[" & Date1 & ", " & reader1.GetValue(1).ToString & "]|"
                    End If
                End While
                SQLConnection.Close()
                SQLConnection.Dispose()
                ' Each pair is wrapped in pipes, so adjacent pairs meet as "||", which becomes ",
                ' ". The outer pipes are then stripped, so "|[1, 2]||[3, 4]|" becomes "[1, 2], [3,
                ' 4]". With no rows, the data array stays empty.
                Response1 = Response1.Replace("||", ", ")
                Response1 = Response1.Replace("|", "")
                ' Pairs are written only after the reader finishes. An exception therefore leaves
                ' the data array empty, and the closing brackets below still produce well-formed
                ' JSON.
                Response.Write(Response1)
            Catch ex As Exception
                ' The exception is swallowed, so the client receives the label with an empty data
                ' array.
                SQLConnection.Close()
                SQLConnection.Dispose()
            End Try
        End Using
        Response.Write("]" & vbNewLine & "}")
        Response.End()
    End Sub

    ''' <summary>
    ''' Wraps a name in square brackets and doubles any closing bracket inside it, so "a]b" becomes
    ''' "[a]]b]".
    ''' </summary>
    Private Shared Function QuoteName(ByVal Name As String) As String
        Return "[" & Replace(Name, "]", "]]") & "]"
    End Function

    ''' <summary>
    ''' Keeps only letters, so "MAX(" yields "MAX". Nothing, or a string with no letters, yields an
    ''' empty string.
    ''' </summary>
    Private Shared Function LettersOnly(ByVal Name As String) As String
        Dim Result As String = ""
        If Name IsNot Nothing Then
            For Each Ch As Char In Name
                If Char.IsLetter(Ch) Then Result = Result & Ch
            Next
        End If
        Return Result
    End Function
End Class
