Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Data
Imports System.Data.SqlClient
Imports System.Configuration

Public Class RawData
    Inherits System.Web.UI.Page

    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm
    Protected WithEvents ScriptManager1 As Global.System.Web.UI.ScriptManager
    Protected WithEvents UpdatePanel1 As Global.System.Web.UI.UpdatePanel
    Protected WithEvents Timer1 As Global.System.Web.UI.Timer
    Protected WithEvents GridView1 As Global.System.Web.UI.WebControls.GridView
    Protected WithEvents SqlDataSource1 As Global.System.Web.UI.WebControls.SqlDataSource
    Protected WithEvents Startdate As Global.BasicFrame.WebControls.BDPLite
    Protected WithEvents StartTime As Global.MKB.TimePicker.TimeSelector
    Protected WithEvents EndDate As Global.BasicFrame.WebControls.BDPLite
    Protected WithEvents EndTime As Global.MKB.TimePicker.TimeSelector
    Protected WithEvents Button1 As Global.System.Web.UI.WebControls.Button

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' set the default date
        If HttpContext.Current.User.Identity.Name = "" Then
            ' An empty identity name means the request is not signed in; Redirect with a single
            ' argument ends the response, so nothing below runs for that request.
            Response.Redirect("/Account/Login.aspx")
        End If

        ' HardwareID from the query string is both the device checked here and the table name used
        ' in every query on this page, so it must pass this check before any query is built.
        If Functions.MayViewHardware(Request.QueryString("HardwareID")) = False Then
            Response.Redirect("/Hardware.aspx")
        End If

        ' New Date is the zero date, read here as "no start chosen yet", so defaults are applied
        ' only then and later postbacks keep the user's picks; at 00:30, for example, the start
        ' becomes yesterday at hour 23 and the end today at hour 0.
        If Me.Startdate.SelectedDate = New Date Then
            Me.Startdate.SelectedDate = DateTime.Now.AddHours(-1).Date
            Me.StartTime.Hour = DateTime.Now.AddHours(-1).Hour
            Me.EndDate.SelectedDate = Date.Today
            Me.EndTime.Hour = DateTime.Now.Hour
        Else
        End If
        Try

            Dim tableName As String = ""
            tableName = Request.QueryString("HardwareID")
            ' Closing brackets in the name are doubled so the whole value stays inside one
            ' bracketed identifier; the grid gets at most the newest 1000 rows, and any exception
            ' here is caught and ignored.
            SqlDataSource1.SelectCommand = "SELECT Top 1000 [LoggedTime], [Time], [PwrGen], [PM1], [AvgWindSpeed], [TurbFreq], [BattVolt], [TurbDC], [VPH1], [VPH2], [VPH3], [InvAdd], [InvState], [InvDCV], [InvDCI], [InvACV], [InvACI], [InvACF], [Power], [PowerMonth], [PeakWind], [IGBT], [AC1], [AC2], [AC3], [KW10Sec], [StatTXT], [Status1], [Status2], [Status3], [Ram], [TurbinePeakFreq] FROM [" & Replace(tableName, "]", "]]") & "] ORDER BY [LoggedTime] DESC"


        Catch ex As Exception

        End Try

    End Sub

    Protected Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Page_Load has already rebuilt the SelectCommand on this postback, so rebinding requeries
        ' and the grid shows the latest rows on each tick.
        Me.GridView1.DataBind()

    End Sub

    Protected Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'define database objects
        Dim dbConn As New SqlConnection(ConfigurationManager.ConnectionStrings("evocodbConnectionString").ConnectionString)
        Dim dbCommand As New SqlCommand

        'create query    
        Dim SQL As String = "select * from [" & Replace(Request.QueryString("HardwareID"), "]", "]]") & "] Where ([LoggedTime] > '" & Me.Startdate.SelectedDate.ToString("yyyy-MM-dd") & " " & Me.StartTime.Hour.ToString.PadLeft(2, "0") & ":" & Me.StartTime.Minute.ToString.PadLeft(2, "0") & ":00') and ([LoggedTime] < '" & Me.EndDate.SelectedDate.ToString("yyyy-MM-dd") & " " & Me.EndTime.Hour.ToString.PadLeft(2, "0") & ":" & Me.EndTime.Minute.ToString.PadLeft(2, "0") & ":00') ORDER BY [LoggedTime] ASC"
        ' Both bounds are strict and sent as text "yyyy-MM-dd HH:mm:00" with seconds fixed at
        ' zero, so an hour of 7 and minute of 5 pad to "07:05:00"; rows come back oldest first,
        ' unlike the grid.
        dbCommand.CommandText = SQL
        dbCommand.CommandType = CommandType.Text
        dbCommand.Connection = dbConn

        ' The connection is opened before Fill, so Fill leaves it open and the Finally block has
        ' to close it even when the query throws.
        dbConn.Open()
        Dim da As New SqlDataAdapter(dbCommand)
        Dim table As New DataTable
        Try
            da.Fill(table)
        Finally
            dbConn.Close()
        End Try
        da.Dispose()

        ' The file name reuses the picker values as "HardwareID - yyyyMMdd-HH-mm -
        ' yyyyMMdd-HH-mm".
        ExportCSV(table, Request.QueryString("HardwareID") & " - " & Me.Startdate.SelectedDate.ToString("yyyyMMdd") & "-" & Me.StartTime.Hour.ToString.PadLeft(2, "0") & "-" & Me.StartTime.Minute.ToString.PadLeft(2, "0") & " - " & Me.EndDate.SelectedDate.ToString("yyyyMMdd") & "-" & Me.EndTime.Hour.ToString.PadLeft(2, "0") & "-" & Me.EndTime.Minute.ToString.PadLeft(2, "0"))
    End Sub

    Sub ExportCSV(ByVal data As System.Data.DataTable, ByVal fileName As String)
        Dim context As HttpContext = HttpContext.Current

        ' Clear drops any page output buffered so far, so the download holds only the CSV text.
        context.Response.Clear()
        context.Response.ContentType = "text/csv"
        context.Response.AddHeader("Content-Disposition", "attachment; filename=""" & fileName & ".csv""")

        For i As Integer = 0 To data.Columns.Count - 1
            If i > 0 Then context.Response.Write(",")
            context.Response.Write(data.Columns(i).ColumnName)
        Next
        context.Response.Write(Environment.NewLine)

        For Each row As DataRow In data.Rows
            For i As Integer = 0 To data.Columns.Count - 1
                If i > 0 Then context.Response.Write(",")
                Dim value As String = row(i).ToString()
                ' A field holding a comma, quote or line break is wrapped in quotes with inner
                ' quotes doubled, so a"b is written as "a""b" and 1,5 as "1,5"; DBNull becomes an
                ' empty field.
                If value.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then value = """" & value.Replace("""", """""") & """"
                context.Response.Write(value)
            Next
            context.Response.Write(Environment.NewLine)
        Next

        ' End stops the page here so no rendered markup is appended after the last row.
        context.Response.End()
    End Sub

End Class
