Imports System.Web.Services
Imports Artem.Google.UI
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.Data
Imports System.Drawing
Imports MKB.TimePicker

''' <summary>
''' Page that lists a company's devices in two grids and puts a map marker on GoogleMap1 for each
''' device that has address data. GridView1 holds the rows from GetBadHardwareByCompanyID and
''' GridView2 those from GetGoodHardwareByCompanyID.
''' </summary>
Public Class Hardware
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Minute offset for the staleness cutoff. UpdateGrids passes now plus this value (15 minutes
    ''' ago) to the adapter queries, and GridView1_DataBound shows an Updated time in red when it is
    ''' older than the same cutoff.
    ''' </summary>
    Private MinutesCheck As Integer = -15
    ''' <summary>
    ''' Profile of the signed-in user, loaded in Page_Load on every request. UpdateGrids reads its
    ''' CompanyID, so it must be set before any grid refresh.
    ''' </summary>
    Private CurrentUserDetails As wProfile

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' An empty identity name means no one is signed in. Response.Redirect with only a URL ends
        ' the response, so the profile load below is not reached in that case.
        If System.Web.HttpContext.Current.User.Identity.Name = "" Then
            'Redirect user to login page if not logged on, avoid redirect loop if already on login page.
            If Request.Url.ToString.Contains("/Login.aspx") Then
            Else
                Response.Redirect("/Account/Login.aspx")
            End If
        End If

        ' This runs on every request, postbacks included. The grids and map are rebuilt on each
        ' load, before any control event such as a timer tick or a company change is handled.
        CurrentUserDetails = wProfile.GetProfile(System.Web.HttpContext.Current.User.Identity.Name)
        ' Binding inside UpdateGrids raises the DataBound handlers, which do all the per-row
        ' formatting and marker building.
        UpdateGrids()
    End Sub

    Private Sub Page_PreInit(sender As Object, e As System.EventArgs) Handles Me.PreInit
        ' MasterPageFile can only be set during PreInit. The master is picked from the lower-cased
        ' host name sent by the browser, so one page serves several host names.
        Page.MasterPageFile = Functions.SetMaster(Request.ServerVariables("HTTP_HOST").ToLower)
    End Sub

    ''' <summary>
    ''' Formats each row of the first grid after binding, addressing columns by position. Column 0
    ''' is the hardware id, 1 the name, 2 to 4 the numeric status codes, 5 the update time and 6 to
    ''' 8 power figures. Columns 9 to 14 are address parts, 15 to 17 phone, email and contact, 19 a
    ''' speed reading and 22 a further number. Any change to the column order of the data source
    ''' must be mirrored here.
    ''' </summary>
    Private Sub GridView1_DataBound(sender As Object, e As EventArgs) Handles GridView1.DataBound
        ' An empty result hides the whole grid, so no bare header is shown.
        If GridView1.Rows.Count > 0 Then
            GridView1.Visible = True

            GridView1.HeaderRow.Cells(0).Visible = False
            GridView1.HeaderRow.Cells(20).Visible = False 'GPS Location
            GridView1.HeaderRow.Cells(21).Visible = False 'Address
            ' The address and contact columns stay in the data because the marker text reads them,
            ' but they are never shown.
            For i = 9 To 18
                GridView1.HeaderRow.Cells(i).Visible = False
            Next
            GridView1.HeaderRow.Cells(1).Text = "Device"
            GridView1.HeaderRow.Cells(1).HorizontalAlign = HorizontalAlign.Left
            GridView1.HeaderRow.Cells(5).Text = "Updated"
            GridView1.HeaderRow.Cells(6).Text = "Pwr Gen"
            GridView1.HeaderRow.Cells(7).Text = "Total Prod"
            GridView1.HeaderRow.Cells(8).Text = "Gen By Date"
            GridView1.HeaderRow.Cells(19).Text = "RPM"
            ' The steps inside this loop depend on order: the marker and the links read the raw
            ' id, name and status codes before later steps overwrite those same cells.
            For Each row As GridViewRow In GridView1.Rows
                row.Cells(0).HorizontalAlign = HorizontalAlign.Left
                row.Cells(0).Visible = False
                row.Cells(20).Visible = False
                row.Cells(21).Visible = False
#Region "Google Map"
                ' Any failure here, such as a status cell that CInt cannot convert, drops only
                ' this row's marker; the rest of the row is still formatted.
                Try
                    ' Bound cells with no value render as the text "&nbsp;". The marker is skipped
                    ' only when all five address parts 9 to 13 are empty; cell 14 is not part of
                    ' this test.
                    If row.Cells(9).Text = "&nbsp;" And row.Cells(10).Text = "&nbsp;" And row.Cells(11).Text = "&nbsp;" And row.Cells(12).Text = "&nbsp;" And row.Cells(13).Text = "&nbsp;" Then
                    Else
                        Dim mrkGPS As New Marker
                        ' Cell 14 is tested after removing "&nbsp;" and spaces. If anything is
                        ' left, it alone becomes the address. Otherwise the six parts are joined
                        ' with ", ", and each blank part becomes a single space between the
                        ' commas.
                        If row.Cells(14).Text.Replace("&nbsp;", " ").Replace(" ", "") <> "" Then
                            mrkGPS.Address = row.Cells(14).Text.Replace("&nbsp;", " ")
                        Else
                            mrkGPS.Address = row.Cells(9).Text.Replace("&nbsp;", " ") & ", " & row.Cells(10).Text.Replace("&nbsp;", " ") & ", " & row.Cells(11).Text.Replace("&nbsp;", " ") & ", " & row.Cells(12).Text.Replace("&nbsp;", " ") & ", " & row.Cells(13).Text.Replace("&nbsp;", " ") & ", " & row.Cells(14).Text.Replace("&nbsp;", " ")
                        End If
                        ' InStr returns a 1-based position or 0, and a nonzero result counts as
                        ' True. The first of "-1", "-2", "-3" found anywhere in the id picks the
                        ' device page, so an id such as "X-12" goes to Device-1.aspx. An id with
                        ' none of them goes to Device.aspx.
                        If InStr(row.Cells(0).Text, "-1") Then
                            ' The popup is built from the raw cell texts before later steps wrap
                            ' cells 0 and 1 in links and replace cells 2 to 4 with status text.
                            ' Moving this block after those steps would put links into the popup
                            ' and make the CInt calls fail. The three status codes go through the
                            ' Functions error helpers and are listed under Errors.
                            mrkGPS.Info = "<strong><u><a href=""/Device-1.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a></u></strong><br />Contact: " & row.Cells(17).Text & "<br />Phone: " & row.Cells(15).Text & "<br />Email: <a href=""mailto:" & row.Cells(16).Text & """>" & row.Cells(16).Text & "</a><br /><br />" & row.Cells(9).Text & ",<br />" & row.Cells(10).Text & ",<br />" & row.Cells(11).Text & ",<br />" & row.Cells(12).Text & ",<br />" & row.Cells(13).Text & ",<br />" & row.Cells(14).Text & "<br /><br /><strong><u>Errors:</u></strong><br />" & Functions.GetErrorsForStatus1(CInt(row.Cells(2).Text)) & Functions.GetErrorsForStatus2(CInt(row.Cells(3).Text)) & Functions.GetErrorsForStatus3(CInt(row.Cells(4).Text))
                        ElseIf InStr(row.Cells(0).Text, "-2") Then
                            mrkGPS.Info = "<strong><u><a href=""/Device-2.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a></u></strong><br />Contact: " & row.Cells(17).Text & "<br />Phone: " & row.Cells(15).Text & "<br />Email: <a href=""mailto:" & row.Cells(16).Text & """>" & row.Cells(16).Text & "</a><br /><br />" & row.Cells(9).Text & ",<br />" & row.Cells(10).Text & ",<br />" & row.Cells(11).Text & ",<br />" & row.Cells(12).Text & ",<br />" & row.Cells(13).Text & ",<br />" & row.Cells(14).Text & "<br /><br /><strong><u>Errors:</u></strong><br />" & Functions.GetErrorsForStatus1(CInt(row.Cells(2).Text)) & Functions.GetErrorsForStatus2(CInt(row.Cells(3).Text)) & Functions.GetErrorsForStatus3(CInt(row.Cells(4).Text))
                        ElseIf InStr(row.Cells(0).Text, "-3") Then
                            mrkGPS.Info = "<strong><u><a href=""/Device-3.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a></u></strong><br />Contact: " & row.Cells(17).Text & "<br />Phone: " & row.Cells(15).Text & "<br />Email: <a href=""mailto:" & row.Cells(16).Text & """>" & row.Cells(16).Text & "</a><br /><br />" & row.Cells(9).Text & ",<br />" & row.Cells(10).Text & ",<br />" & row.Cells(11).Text & ",<br />" & row.Cells(12).Text & ",<br />" & row.Cells(13).Text & ",<br />" & row.Cells(14).Text & "<br /><br /><strong><u>Errors:</u></strong><br />" & Functions.GetErrorsForStatus1(CInt(row.Cells(2).Text)) & Functions.GetErrorsForStatus2(CInt(row.Cells(3).Text)) & Functions.GetErrorsForStatus3(CInt(row.Cells(4).Text))
                        Else
                            mrkGPS.Info = "<strong><u><a href=""/Device.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a></u></strong><br />Contact: " & row.Cells(17).Text & "<br />Phone: " & row.Cells(15).Text & "<br />Email: <a href=""mailto:" & row.Cells(16).Text & """>" & row.Cells(16).Text & "</a><br /><br />" & row.Cells(9).Text & ",<br />" & row.Cells(10).Text & ",<br />" & row.Cells(11).Text & ",<br />" & row.Cells(12).Text & ",<br />" & row.Cells(13).Text & ",<br />" & row.Cells(14).Text & "<br /><br /><strong><u>Errors:</u></strong><br />" & Functions.GetErrorsForStatus1(CInt(row.Cells(2).Text)) & Functions.GetErrorsForStatus2(CInt(row.Cells(3).Text)) & Functions.GetErrorsForStatus3(CInt(row.Cells(4).Text))
                        End If
                        ' This grid uses red markers and GridView2 uses green ones, so the colour
                        ' shows which list a device came from.
                        mrkGPS.Icon.Url = "http://maps.google.com/mapfiles/ms/micons/red-dot.png"
                        ' Markers from both grids accumulate on the same map; UpdateGrids clears
                        ' them before binding.
                        GoogleMap1.Markers.Add(mrkGPS)
                    End If
                Catch ex As Exception

                End Try
#End Region

                ' A new connection is made for each row and closed within the same iteration, so
                ' the query below runs once per device.
                Dim HDBConnection As New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("evocodbConnectionString").ConnectionString)

                Try
                    Dim cmd As New SqlCommand
                    Dim sqlReader As SqlDataReader
                    Dim str As String = ""
                    ' Cell 0 still holds the plain hardware id here, and it is used as a table
                    ' name. Each "]" is doubled so the id stays inside one bracketed name, e.g.
                    ' "A]B" becomes "[A]]B]".
                    Dim HDB As String = row.Cells(0).Text.Replace("]", "]]")
                    ' Both values are overwritten by every branch below; the initial now is only a
                    ' placeholder.
                    Dim sDate As DateTime = DateTime.Now
                    Dim eDate As DateTime = DateTime.Now

                    ' SelectedValue is a string compared with a number, so VB converts it before
                    ' comparing. Values 0 to 5 pick the window and any other number falls back to
                    ' today. Start times use 00:00:01, and the query compares with strict
                    ' greater-than and less-than.
                    If drpDateRange.SelectedValue = 0 Then 'Today
                        sDate = New DateTime(DateTime.Now.Year, DateTime.Now.Month, DateTime.Now.Day, 0, 0, 1)
                        eDate = DateTime.Now
                    ElseIf drpDateRange.SelectedValue = 1 Then 'Yesteday
                        ' Yesterday runs from 00:00:01 to 23:59:59 on the day before now.
                        sDate = New DateTime(DateAdd(DateInterval.Day, -1, DateTime.Now).Year, DateAdd(DateInterval.Day, -1, DateTime.Now).Month, DateAdd(DateInterval.Day, -1, DateTime.Now).Day, 0, 0, 1)
                        eDate = New DateTime(DateAdd(DateInterval.Day, -1, DateTime.Now).Year, DateAdd(DateInterval.Day, -1, DateTime.Now).Month, DateAdd(DateInterval.Day, -1, DateTime.Now).Day, 23, 59, 59)
                    ElseIf drpDateRange.SelectedValue = 2 Then 'This month
                        sDate = New DateTime(DateTime.Now.Year, DateTime.Now.Month, 1, 0, 0, 1)
                        eDate = DateTime.Now
                    ElseIf drpDateRange.SelectedValue = 3 Then 'Last Month
                        ' Last month starts on the 1st of the previous month. DateAdd handles the
                        ' change of year, so in January this is the 1st of December of the year
                        ' before.
                        sDate = New DateTime(DateAdd(DateInterval.Month, -1, DateTime.Now).Year, DateAdd(DateInterval.Month, -1, DateTime.Now).Month, 1, 0, 0, 1)
                        eDate = New DateTime(DateAdd(DateInterval.Month, -1, DateTime.Now).Year, DateAdd(DateInterval.Month, -1, DateTime.Now).Month, 1, 23, 59, 59)
                        ' Finds the last day of the month by stepping one day at a time from the
                        ' 1st until the month changes, then stepping back one day. For example,
                        ' when now is in March of a leap year, eDate moves from the 1st of
                        ' February to the 1st of March and back to the 29th of February, keeping
                        ' 23:59:59.
                        Do While eDate.Month = sDate.Month
                            eDate = eDate.AddDays(1)
                        Loop
                        eDate = eDate.AddDays(-1)
                    ElseIf drpDateRange.SelectedValue = 4 Then 'This Year
                        sDate = New DateTime(DateTime.Now.Year, 1, 1, 0, 0, 1)
                        eDate = DateTime.Now
                    ElseIf drpDateRange.SelectedValue = 5 Then 'Last Year
                        sDate = New DateTime(DateAdd(DateInterval.Year, -1, DateTime.Now).Year, 1, 1, 0, 0, 1)
                        ' Last year covers the whole previous calendar year, up to 23:59:59 on 31
                        ' December.
                        eDate = New DateTime(DateAdd(DateInterval.Year, -1, DateTime.Now).Year, 12, 31, 23, 59, 59)
                    Else
                        sDate = New DateTime(DateTime.Now.Year, DateTime.Now.Month, DateTime.Now.Day, 0, 0, 1)
                        eDate = DateTime.Now
                    End If

                    ' Subtracts the PM1 value of the oldest reading in the window from that of the
                    ' newest, casts the result to float and divides by 1000. For example, an
                    ' oldest value of 1,250,000 and a newest of 1,262,500 give 12.5. With no
                    ' readings in the window both subqueries are NULL, and so is the result.
                    str = str + "SELECT CAST ((SELECT TOP (1) PM1 AS TotalPowerGen FROM [" + HDB + "] WHERE (LoggedTime > @sDate) AND (LoggedTime < @eDate) ORDER BY LoggedTime DESC) - (SELECT TOP (1) PM1 AS TotalPowerGen FROM [" + HDB + "] AS [" + HDB + "_1] WHERE (LoggedTime > @sDate) AND (LoggedTime < @eDate) ORDER BY LoggedTime) AS Float) / 1000 AS PwrGen"
                    cmd.CommandText = str
                    ' The window bounds are passed as parameters; only the table name is spliced
                    ' into the command text.
                    cmd.Parameters.AddWithValue("@sDate", sDate)
                    cmd.Parameters.AddWithValue("@eDate", eDate)
                    cmd.CommandType = CommandType.Text
                    cmd.Connection = HDBConnection
                    ' The open is inside the Try, so a failed open is swallowed as well and cell 8
                    ' keeps its bound text.
                    HDBConnection.Open()
                    sqlReader = cmd.ExecuteReader()

                    ' The query returns one row. A NULL result reads as DBNull, whose ToString is
                    ' an empty string; that case is handled below.
                    Do While sqlReader.Read
                        row.Cells(8).Text = sqlReader.GetValue(0).ToString
                    Loop

                Catch ex As Exception

                End Try

                ' This sits outside the Try, so the connection is closed whether or not the query
                ' failed; closing a connection that never opened does nothing.
                HDBConnection.Close()
                HDBConnection.Dispose()

                ' An empty or "&nbsp;" value (no data, or a NULL from the query) becomes 0, so it
                ' shows as "0.00 KwHr".
                If row.Cells(8).Text = "&nbsp;" Or row.Cells(8).Text.Replace(" ", "") = "" Then
                    row.Cells(8).Text = "0"
                End If

                ' Formats with two decimals and group separators, e.g. 12.5 becomes "12.50 KwHr".
                ' No Try surrounds this conversion, so cell 8 has to be numeric at this point.
                row.Cells(8).Text = String.Format("{0:n2}", CDbl(row.Cells(8).Text)) & " KwHr"

                row.Cells(8).Font.Size = FontUnit.Smaller

                Try
                    ' A device with no name gets its id as the link text. The target page follows
                    ' the same first-match rule on "-1", "-2" and "-3" as the marker.
                    If row.Cells(1).Text = "&nbsp;" Then
                        If InStr(row.Cells(0).Text, "-1") Then
                            row.Cells(1).Text = "<a href=""/Device-1.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(0).Text & "</a>"
                        ElseIf InStr(row.Cells(0).Text, "-2") Then
                            row.Cells(1).Text = "<a href=""/Device-2.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(0).Text & "</a>"
                        ElseIf InStr(row.Cells(0).Text, "-3") Then
                            row.Cells(1).Text = "<a href=""/Device-3.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(0).Text & "</a>"
                        Else
                            row.Cells(1).Text = "<a href=""/Device.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(0).Text & "</a>"
                        End If
                    Else
                        If InStr(row.Cells(0).Text, "-1") Then
                            row.Cells(1).Text = "<a href=""/Device-1.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a>"
                        ElseIf InStr(row.Cells(0).Text, "-2") Then
                            row.Cells(1).Text = "<a href=""/Device-2.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a>"
                        ElseIf InStr(row.Cells(0).Text, "-3") Then
                            row.Cells(1).Text = "<a href=""/Device-3.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a>"
                        Else
                            row.Cells(1).Text = "<a href=""/Device.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a>"
                        End If
                    End If
                    row.Cells(1).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try

                Try
                    ' Cell 0 is wrapped only after every step that needs the bare id. The column
                    ' is hidden, so this link is not displayed.
                    row.Cells(0).Text = "<a href=""RawData.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(0).Text & "</a>"
                    row.Cells(0).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try

                Try
                    ' Status codes become display text through Functions.ConvertStatus1 to 3. A
                    ' non-numeric cell keeps its bound text.
                    row.Cells(2).Text = Functions.ConvertStatus1(CInt(row.Cells(2).Text))
                    row.Cells(2).HorizontalAlign = HorizontalAlign.Center
                    row.Cells(2).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try

                Try
                    row.Cells(3).Text = Functions.ConvertStatus2(CInt(row.Cells(3).Text))
                    row.Cells(3).HorizontalAlign = HorizontalAlign.Center
                    row.Cells(3).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try

                Try
                    row.Cells(4).Text = Functions.ConvertStatus3(CInt(row.Cells(4).Text))
                    row.Cells(4).HorizontalAlign = HorizontalAlign.Center
                    ' The Updated time is parsed with CDate, and a time older than the cutoff (now
                    ' plus MinutesCheck) turns red and bold. If parsing fails, the alignment and
                    ' font steps after it are skipped, but the status text already set in cell 4
                    ' stays.
                    Dim ChkTime As Date = CDate(row.Cells(5).Text)
                    If ChkTime < DateAdd(DateInterval.Minute, MinutesCheck, DateTime.Now) Then
                        row.Cells(5).ForeColor = Color.Red
                        row.Cells(5).Font.Bold = True
                    End If

                    row.Cells(4).Font.Size = FontUnit.Smaller
                    row.Cells(5).Font.Size = FontUnit.Smaller
                    row.Cells(5).HorizontalAlign = HorizontalAlign.Center

                Catch ex As Exception

                End Try

                Try
                    ' Shown with two decimals, e.g. 3.456 becomes "3.46 Kw".
                    row.Cells(6).Text = String.Format("{0:n2}", CDbl(row.Cells(6).Text)) & " Kw"
                    row.Cells(6).HorizontalAlign = HorizontalAlign.Center
                    row.Cells(6).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try

                Try
                    ' The bound value is divided by 1000, e.g. 2500000 becomes "2,500.00 KwHr".
                    row.Cells(7).Text = String.Format("{0:n2}", CDbl(row.Cells(7).Text) / 1000) & " KwHr"
                    row.Cells(7).HorizontalAlign = HorizontalAlign.Center
                    row.Cells(7).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try

                Try
                    ' The reading is converted with CInt and multiplied by 5, e.g. 300 becomes
                    ' "1,500.00 RPM"; a fractional value is rounded by CInt first.
                    row.Cells(19).Text = String.Format("{0:n2}", CInt(row.Cells(19).Text) * 5) & " RPM"
                    row.Cells(19).HorizontalAlign = HorizontalAlign.Center
                    row.Cells(19).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try

                Try
                    ' Only reformatted to two decimals, e.g. 1234 becomes "1,234.00"; no unit is
                    ' added.
                    row.Cells(22).Text = String.Format("{0:n2}", CInt(row.Cells(22).Text))
                    row.Cells(22).HorizontalAlign = HorizontalAlign.Center
                    row.Cells(22).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try


                ' Hides the address and contact cells to match the hidden header cells, after
                ' every step above has read them.
                For i = 9 To 18
                    row.Cells(i).Visible = False
                Next

            Next

        Else
            ' The grid is made visible again by the next bind that returns rows.
            GridView1.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Applies the same formatting to the second grid, with these differences. Header 19 reads
    ''' "Freq", and a marker is skipped only when cells 9 to 14 are all empty. Popups carry no
    ''' Errors section, markers are green and the Updated time is never coloured.
    ''' </summary>
    Private Sub GridView2_DataBound(sender As Object, e As EventArgs) Handles GridView2.DataBound
        If GridView2.Rows.Count > 0 Then
            GridView2.Visible = True
            GridView2.HeaderRow.Cells(0).Visible = False
            GridView2.HeaderRow.Cells(20).Visible = False 'GPS Location
            GridView2.HeaderRow.Cells(21).Visible = False 'Address
            For i = 9 To 18
                GridView2.HeaderRow.Cells(i).Visible = False
            Next
            GridView2.HeaderRow.Cells(1).Text = "Device"
            GridView2.HeaderRow.Cells(1).HorizontalAlign = HorizontalAlign.Left
            GridView2.HeaderRow.Cells(5).Text = "Updated"
            GridView2.HeaderRow.Cells(6).Text = "Pwr Gen"
            GridView2.HeaderRow.Cells(7).Text = "Total Prod"
            GridView2.HeaderRow.Cells(8).Text = "Gen By Date"
            GridView2.HeaderRow.Cells(19).Text = "Freq"

            For Each row As GridViewRow In GridView2.Rows
                row.Cells(0).HorizontalAlign = HorizontalAlign.Left
                row.Cells(0).Visible = False
                row.Cells(20).Visible = False
                row.Cells(21).Visible = False
#Region "Google Map"
                Try
                    ' Unlike the first grid, cell 14 must also be empty before the marker is
                    ' skipped.
                    If row.Cells(9).Text = "&nbsp;" And row.Cells(10).Text = "&nbsp;" And row.Cells(11).Text = "&nbsp;" And row.Cells(12).Text = "&nbsp;" And row.Cells(13).Text = "&nbsp;" And row.Cells(14).Text = "&nbsp;" Then
                    Else
                        Dim mrkGPS As New Marker
                        If row.Cells(14).Text.Replace("&nbsp;", " ").Replace(" ", "") <> "" Then
                            mrkGPS.Address = row.Cells(14).Text.Replace("&nbsp;", " ")
                        Else
                            mrkGPS.Address = row.Cells(9).Text.Replace("&nbsp;", " ") & ", " & row.Cells(10).Text.Replace("&nbsp;", " ") & ", " & row.Cells(11).Text.Replace("&nbsp;", " ") & ", " & row.Cells(12).Text.Replace("&nbsp;", " ") & ", " & row.Cells(13).Text.Replace("&nbsp;", " ") & ", " & row.Cells(14).Text.Replace("&nbsp;", " ")
                        End If
                        If InStr(row.Cells(0).Text, "-1") Then
                            ' This popup has no error list, so cells 2 to 4 are not read while
                            ' building it.
                            mrkGPS.Info = "<strong><u><a href=""/Device-1.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a></u></strong><br />Contact: " & row.Cells(17).Text & "<br />Phone: " & row.Cells(15).Text & "<br />Email: <a href=""mailto:" & row.Cells(16).Text & """>" & row.Cells(16).Text & "</a><br /><br />" & row.Cells(9).Text & ",<br />" & row.Cells(10).Text & ",<br />" & row.Cells(11).Text & ",<br />" & row.Cells(12).Text & ",<br />" & row.Cells(13).Text & ",<br />" & row.Cells(14).Text
                        ElseIf InStr(row.Cells(0).Text, "-2") Then
                            mrkGPS.Info = "<strong><u><a href=""/Device-2.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a></u></strong><br />Contact: " & row.Cells(17).Text & "<br />Phone: " & row.Cells(15).Text & "<br />Email: <a href=""mailto:" & row.Cells(16).Text & """>" & row.Cells(16).Text & "</a><br /><br />" & row.Cells(9).Text & ",<br />" & row.Cells(10).Text & ",<br />" & row.Cells(11).Text & ",<br />" & row.Cells(12).Text & ",<br />" & row.Cells(13).Text & ",<br />" & row.Cells(14).Text
                        ElseIf InStr(row.Cells(0).Text, "-3") Then
                            mrkGPS.Info = "<strong><u><a href=""/Device-3.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a></u></strong><br />Contact: " & row.Cells(17).Text & "<br />Phone: " & row.Cells(15).Text & "<br />Email: <a href=""mailto:" & row.Cells(16).Text & """>" & row.Cells(16).Text & "</a><br /><br />" & row.Cells(9).Text & ",<br />" & row.Cells(10).Text & ",<br />" & row.Cells(11).Text & ",<br />" & row.Cells(12).Text & ",<br />" & row.Cells(13).Text & ",<br />" & row.Cells(14).Text
                        Else
                            mrkGPS.Info = "<strong><u><a href=""/Device.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a></u></strong><br />Contact: " & row.Cells(17).Text & "<br />Phone: " & row.Cells(15).Text & "<br />Email: <a href=""mailto:" & row.Cells(16).Text & """>" & row.Cells(16).Text & "</a><br /><br />" & row.Cells(9).Text & ",<br />" & row.Cells(10).Text & ",<br />" & row.Cells(11).Text & ",<br />" & row.Cells(12).Text & ",<br />" & row.Cells(13).Text & ",<br />" & row.Cells(14).Text
                        End If
                        ' Green markers show devices from the second list.
                        mrkGPS.Icon.Url = "http://maps.google.com/mapfiles/ms/micons/green-dot.png"
                        GoogleMap1.Markers.Add(mrkGPS)
                    End If
                Catch ex As Exception

                End Try
#End Region

                ' As in the first grid, one connection and one query run per row, and a failure
                ' leaves cell 8 with its bound text.
                Dim HDBConnection As New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("evocodbConnectionString").ConnectionString)

                Try
                    Dim cmd As New SqlCommand
                    Dim sqlReader As SqlDataReader
                    Dim str As String = ""
                    ' The id has "]" doubled so it stays one bracketed table name.
                    Dim HDB As String = row.Cells(0).Text.Replace("]", "]]")
                    Dim sDate As DateTime = DateTime.Now
                    Dim eDate As DateTime = DateTime.Now

                    If drpDateRange.SelectedValue = 0 Then 'Today
                        sDate = New DateTime(DateTime.Now.Year, DateTime.Now.Month, DateTime.Now.Day, 0, 0, 1)
                        eDate = DateTime.Now
                    ElseIf drpDateRange.SelectedValue = 1 Then 'Yesteday
                        sDate = New DateTime(DateAdd(DateInterval.Day, -1, DateTime.Now).Year, DateAdd(DateInterval.Day, -1, DateTime.Now).Month, DateAdd(DateInterval.Day, -1, DateTime.Now).Day, 0, 0, 1)
                        eDate = New DateTime(DateAdd(DateInterval.Day, -1, DateTime.Now).Year, DateAdd(DateInterval.Day, -1, DateTime.Now).Month, DateAdd(DateInterval.Day, -1, DateTime.Now).Day, 23, 59, 59)
                    ElseIf drpDateRange.SelectedValue = 2 Then 'This month
                        sDate = New DateTime(DateTime.Now.Year, DateTime.Now.Month, 1, 0, 0, 1)
                        eDate = DateTime.Now
                    ElseIf drpDateRange.SelectedValue = 3 Then 'Last Month
                        sDate = New DateTime(DateAdd(DateInterval.Month, -1, DateTime.Now).Year, DateAdd(DateInterval.Month, -1, DateTime.Now).Month, 1, 0, 0, 1)
                        eDate = New DateTime(DateAdd(DateInterval.Month, -1, DateTime.Now).Year, DateAdd(DateInterval.Month, -1, DateTime.Now).Month, 1, 23, 59, 59)
                        Do While eDate.Month = sDate.Month
                            eDate = eDate.AddDays(1)
                        Loop
                        eDate = eDate.AddDays(-1)
                    ElseIf drpDateRange.SelectedValue = 4 Then 'This Year
                        sDate = New DateTime(DateTime.Now.Year, 1, 1, 0, 0, 1)
                        eDate = DateTime.Now
                    ElseIf drpDateRange.SelectedValue = 5 Then 'Last Year
                        sDate = New DateTime(DateAdd(DateInterval.Year, -1, DateTime.Now).Year, 1, 1, 0, 0, 1)
                        eDate = New DateTime(DateAdd(DateInterval.Year, -1, DateTime.Now).Year, 12, 31, 23, 59, 59)
                    Else
                        sDate = New DateTime(DateTime.Now.Year, DateTime.Now.Month, DateTime.Now.Day, 0, 0, 1)
                        eDate = DateTime.Now
                    End If

                    ' Same calculation as the first grid: newest minus oldest PM1 in the window,
                    ' divided by 1000.
                    str = str + "SELECT CAST ((SELECT TOP (1) PM1 AS TotalPowerGen FROM [" + HDB + "] WHERE (LoggedTime > @sDate) AND (LoggedTime < @eDate) ORDER BY LoggedTime DESC) - (SELECT TOP (1) PM1 AS TotalPowerGen FROM [" + HDB + "] AS [ " + HDB + "_1] WHERE (LoggedTime > @sDate) AND (LoggedTime < @eDate) ORDER BY LoggedTime) AS Float) / 1000 AS PwrGen"
                    cmd.CommandText = str
                    cmd.Parameters.AddWithValue("@sDate", sDate)
                    cmd.Parameters.AddWithValue("@eDate", eDate)
                    cmd.CommandType = CommandType.Text
                    cmd.Connection = HDBConnection
                    HDBConnection.Open()
                    sqlReader = cmd.ExecuteReader()

                    Do While sqlReader.Read
                        row.Cells(8).Text = sqlReader.GetValue(0).ToString
                    Loop

                Catch ex As Exception

                End Try

                HDBConnection.Close()
                HDBConnection.Dispose()

                ' A blank or NULL result becomes 0 before formatting.
                If row.Cells(8).Text = "&nbsp;" Or row.Cells(8).Text.Replace(" ", "") = "" Then
                    row.Cells(8).Text = "0"
                End If

                row.Cells(8).Text = String.Format("{0:n2}", CDbl(row.Cells(8).Text)) & " KwHr"

                row.Cells(8).Font.Size = FontUnit.Smaller

                Try
                    ' Link targets follow the same first-match rule on the id as the marker above.
                    If row.Cells(1).Text = "&nbsp;" Then
                        If InStr(row.Cells(0).Text, "-1") Then
                            row.Cells(1).Text = "<a href=""/Device-1.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(0).Text & "</a>"
                        ElseIf InStr(row.Cells(0).Text, "-2") Then
                            row.Cells(1).Text = "<a href=""/Device-2.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(0).Text & "</a>"
                        ElseIf InStr(row.Cells(0).Text, "-3") Then
                            row.Cells(1).Text = "<a href=""/Device-3.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(0).Text & "</a>"
                        Else
                            row.Cells(1).Text = "<a href=""/Device.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(0).Text & "</a>"
                        End If
                    Else
                        If InStr(row.Cells(0).Text, "-1") Then
                            row.Cells(1).Text = "<a href=""/Device-1.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a>"
                        ElseIf InStr(row.Cells(0).Text, "-2") Then
                            row.Cells(1).Text = "<a href=""/Device-2.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a>"
                        ElseIf InStr(row.Cells(0).Text, "-3") Then
                            row.Cells(1).Text = "<a href=""/Device-3.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a>"
                        Else
                            row.Cells(1).Text = "<a href=""/Device.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a>"
                        End If
                    End If
                    row.Cells(1).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try

                Try
                    ' Cell 0 is wrapped only after cell 1 and the marker have used the bare id.
                    row.Cells(0).Text = "<a href=""RawData.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(0).Text & "</a>"
                    row.Cells(0).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try

                Try
                    row.Cells(2).Text = Functions.ConvertStatus1(CInt(row.Cells(2).Text))
                    row.Cells(2).HorizontalAlign = HorizontalAlign.Center
                    row.Cells(2).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try

                Try
                    row.Cells(3).Text = Functions.ConvertStatus2(CInt(row.Cells(3).Text))
                    row.Cells(3).HorizontalAlign = HorizontalAlign.Center
                    row.Cells(3).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try

                Try
                    ' This grid has no staleness check; cells 4 and 5 are only converted, aligned
                    ' and resized.
                    row.Cells(4).Text = Functions.ConvertStatus3(CInt(row.Cells(4).Text))
                    row.Cells(4).Font.Size = FontUnit.Smaller
                    row.Cells(4).HorizontalAlign = HorizontalAlign.Center
                    row.Cells(5).HorizontalAlign = HorizontalAlign.Center
                    row.Cells(5).Font.Size = FontUnit.Smaller

                Catch ex As Exception

                End Try

                Try
                    row.Cells(6).Text = String.Format("{0:n2}", CDbl(row.Cells(6).Text)) & " Kw"
                    row.Cells(6).HorizontalAlign = HorizontalAlign.Center
                    row.Cells(6).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try

                Try
                    ' CInt is used here instead of CDbl, so the bound value is rounded to a whole
                    ' number before the division by 1000.
                    row.Cells(7).Text = String.Format("{0:n2}", CInt(row.Cells(7).Text) / 1000) & " KwHr"
                    row.Cells(7).HorizontalAlign = HorizontalAlign.Center
                    row.Cells(7).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try

                Try
                    ' Uses the same times-5 conversion and RPM suffix as the first grid.
                    row.Cells(19).Text = String.Format("{0:n2}", CInt(row.Cells(19).Text) * 5) & " RPM"
                    row.Cells(19).HorizontalAlign = HorizontalAlign.Center
                    row.Cells(19).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try

                Try
                    row.Cells(22).Text = String.Format("{0:n2}", CInt(row.Cells(22).Text))
                    row.Cells(22).HorizontalAlign = HorizontalAlign.Center
                    row.Cells(22).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try


                ' Hidden last, after every step above has read these cells.
                For i = 9 To 18
                    row.Cells(i).Visible = False
                Next

            Next

        Else
            GridView2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The link text doubles as the toggle state. "Show Map" reveals the panel and resets zoom and
    ''' centre to fixed values; any other text hides the panel.
    ''' </summary>
    Protected Sub lnkShowMap_Click(sender As Object, e As EventArgs) Handles lnkShowMap.Click
        If lnkShowMap.Text = "Show Map" Then
            lnkShowMap.Text = "Hide Map"
            pnlGoogleMap.Visible = True
            GoogleMap1.Zoom = 5
            GoogleMap1.Latitude = "54.891391"
            GoogleMap1.Longitude = "-5.141602"
        Else
            lnkShowMap.Text = "Show Map"
            pnlGoogleMap.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Page_Load has already rebound the grids for the new company before this handler runs.
    ''' Clearing here removes the markers that binding added and hides the map; markers return on
    ''' the next load that rebinds.
    ''' </summary>
    Private Sub drpSelectCompany_SelectedIndexChanged(sender As Object, e As EventArgs) Handles drpSelectCompany.SelectedIndexChanged
        GoogleMap1.Markers.Clear()
        pnlGoogleMap.Visible = False
        lnkShowMap.Text = "Show Map"
    End Sub

    ''' <summary>
    ''' Periodic refresh. Page_Load has already run UpdateGrids once on the same postback.
    ''' </summary>
    Protected Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        UpdateGrids()
    End Sub

    ''' <summary>
    ''' Refreshes the whole page. It updates stored data through the adapter, then loads the two
    ''' device lists for the chosen company. It rebinds both grids, whose DataBound handlers format
    ''' rows and add markers, and finally writes the totals table.
    ''' </summary>
    Private Sub UpdateGrids()
        ' One cutoff is computed here and shared by ResetPowerGen and both list queries, so they
        ' all use the same moment.
        Dim checkTime As Date = DateTime.Now.AddMinutes(MinutesCheck)
        Dim adp As New DataSet1TableAdapters.HardwareTableAdapter
        Try
            ' Both adapter updates run before the reads, so whatever they change is seen by the
            ' queries below. Their failures are ignored and the page still shows the current data.
            adp.UpdateHardware()
        Catch ex As Exception

        End Try
        Try
            adp.ResetPowerGen(checkTime)
        Catch ex As Exception

        End Try

        Dim BadHardware As New DataSet1.HardwareDataTable
        BadHardware.Clear()
        ' Superusers may pick any company. The dropdown is filled from the company table only
        ' while it is empty and defaults to the user's own company. Other users always see their
        ' own company, and the panel is hidden.
        If System.Web.HttpContext.Current.User.IsInRole("Superuser") Then
            pnlSuperuser.Visible = True
            If drpSelectCompany.Items.Count = 0 Then
                Dim adpCo As New DataSet1TableAdapters.CompanyTableAdapter
                Dim tblCo As New DataSet1.CompanyDataTable
                tblCo = adpCo.GetData
                For Each rowCo As DataSet1.CompanyRow In tblCo
                    Dim ListItem As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem(rowCo.CompanyName, rowCo.CompanyID)
                    drpSelectCompany.Items.Add(ListItem)
                Next
                ' Setting SelectedValue to a value that is not in the list throws, so the user's
                ' CompanyID is expected to be one of the listed companies.
                drpSelectCompany.SelectedValue = CurrentUserDetails.ProfileInfo.CompanyID
            End If
            ' The dropdown value is converted with CInt; the same selection drives the good list
            ' and the totals below.
            BadHardware = adp.GetBadHardwareByCompanyID(checkTime, CInt(drpSelectCompany.SelectedValue))
        Else
            pnlSuperuser.Visible = False
            BadHardware = adp.GetBadHardwareByCompanyID(checkTime, CurrentUserDetails.ProfileInfo.CompanyID)
        End If

        Dim GoodHardware As New DataSet1.HardwareDataTable
        If System.Web.HttpContext.Current.User.IsInRole("Superuser") Then
            GoodHardware = adp.GetGoodHardwareByCompanyID(checkTime, CInt(drpSelectCompany.SelectedValue))
        Else
            GoodHardware = adp.GetGoodHardwareByCompanyID(checkTime, CurrentUserDetails.ProfileInfo.CompanyID)
        End If

        'the grids' binding adds the markers again
        GoogleMap1.Markers.Clear()
        ' DataBind raises DataBound, where each row is formatted and its marker added. The first
        ' grid is bound first, so red markers are added before green ones.
        GridView1.DataSource = BadHardware.DefaultView
        GridView1.DataBind()

        GridView2.DataSource = GoodHardware.DefaultView
        GridView2.DataBind()

        Dim adpTotals As New DataSet1TableAdapters.HardwareTotalsTableAdapter
        Dim tblTotals As New DataSet1.HardwareTotalsDataTable
        If System.Web.HttpContext.Current.User.IsInRole("Superuser") Then
            Try
                ' For superusers a failed totals load is swallowed; tblTotals then stays empty and
                ' lblOverview keeps its previous text.
                tblTotals = adpTotals.GetData(drpSelectCompany.SelectedValue)
            Catch ex As Exception

            End Try
        Else
            tblTotals = adpTotals.GetData(CurrentUserDetails.ProfileInfo.CompanyID)
        End If
        Try
            ' Each row overwrites lblOverview, so only the last totals row is shown. PowerGen is
            ' rounded to one decimal, and PM1 is divided by 1000 and shown with two decimals, e.g.
            ' 1262500 becomes "1,262.50 KwHr". A failure while reading a row leaves the label as
            ' it was.
            For Each rowt As DataSet1.HardwareTotalsRow In tblTotals
                lblOverview.Text = "<table width=""90%"" align=""center""><tr>" &
                    "<td align=""center""><strong>Total Turbines: " & rowt.TotalCount & "</strong></td>" &
                    "<td align=""center""><strong>Current Power Generation: " & Math.Round(rowt.PowerGen, 1) & "Kw</strong></td>" &
                    "<td align=""center""><strong>Total Power Generated: " & String.Format("{0:n2}", rowt.PM1 / 1000) & " KwHr</strong></td></tr></table>"
            Next
        Catch

        End Try
    End Sub


End Class
