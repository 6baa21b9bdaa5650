Imports System.Net.Mail
Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Data
Imports Artem.Google.UI
Imports System.Web.UI.WebControls
Imports System.Drawing

''' <summary>
''' Shows one company's devices as a formatted grid, with optional map markers and a totals line.
''' PreInit picks the master page from the host name. Page_Load sends anonymous users and unknown
''' hosts elsewhere, loads the user's profile into CurrentUserDetails and calls UpdateGrids; each
''' Timer1 tick calls UpdateGrids again, relying on the profile that Page_Load has already set.
''' UpdateGrids picks the company, clears GoogleMap1's markers and binds GridView1.
''' GridView1_DataBound then reshapes every row, adds a marker per located device and queries that
''' device's own table for generation over the range chosen in drpDateRange.
''' </summary>
Public Class _Default
    Inherits System.Web.UI.Page
    ''' <summary>
    ''' Negative offset in minutes. UpdateGrids passes now plus this value to ResetPowerGen, and
    ''' GridView1_DataBound marks an Updated time in red when it is older than now plus this value,
    ''' so -15 means more than 15 minutes ago.
    ''' </summary>
    Dim MinutesCheck As Integer = -15

    ''' <summary>
    ''' Set in every Page_Load before UpdateGrids runs. UpdateGrids reads its CompanyID to choose
    ''' which devices and totals a non-Superuser sees, and to preselect a Superuser's company list.
    ''' </summary>
    Dim CurrentUserDetails As wProfile

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'always do this, starts with host
        If HttpContext.Current.User.Identity.Name = "" Then

            ' Requests whose URL contains /Login.aspx are let through, so the login page can still
            ' be reached without a redirect loop.
            If Request.Url.ToString.Contains("/Login.aspx") Then

            Else
                ' Response.Redirect with a single argument ends the response, so the rest of this
                ' handler does not run for anonymous users.
                Response.Redirect("/Account/Login.aspx")
            End If

        End If

        ' Host names are lowercased before the substring checks below, so the match does not
        ' depend on case.
        Dim strHost As String = Request.ServerVariables("HTTP_HOST").ToLower
        If InStr(strHost, "localhost") > 0 Then 'this is localhost
            'nothing to do
        Else

            If InStr(strHost, "obledor") > 0 Then 'a obledor domain
                'nothing to do
            Else
                ' Any host that contains neither "localhost" nor "obledor" is sent to
                ' Hardware.aspx.
                Response.Redirect("Hardware.aspx")
            End If
        End If

        ' Must come before UpdateGrids, which reads ProfileInfo.CompanyID from this object.
        CurrentUserDetails = wProfile.GetProfile(HttpContext.Current.User.Identity.Name)
        UpdateGrids()

    End Sub

    Private Sub Page_PreInit(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PreInit
        ' ASP.NET only allows the master page to be changed in PreInit. The choice is made from
        ' the same lowercased host string that Page_Load tests.
        Page.MasterPageFile = Functions.SetMaster(Request.ServerVariables("HTTP_HOST").ToLower)
    End Sub

    Private Sub GridView1_DataBound(sender As Object, e As EventArgs) Handles GridView1.DataBound

        ' With no rows the grid is hidden, and none of the formatting or marker building below
        ' runs.
        If GridView1.Rows.Count > 0 Then
            GridView1.Visible = True

            Dim x As Integer
            ' Columns 0, 20 and 21, and columns 9 to 18 (hidden in the loop), stay in the data
            ' because the row code reads them, but they are not shown. Each data row hides the
            ' same cells so that body and header line up.
            GridView1.HeaderRow.Cells(0).Visible = False
            GridView1.HeaderRow.Cells(20).Visible = False
            GridView1.HeaderRow.Cells(21).Visible = False
            For x = 9 To 18
                GridView1.HeaderRow.Cells(x).Visible = False
            Next
            ' Only these header cells are renamed. The others keep the texts generated from the
            ' bound columns.
            GridView1.HeaderRow.Cells(1).Text = "Device"
            GridView1.HeaderRow.Cells(1).HorizontalAlign = HorizontalAlign.Left
            GridView1.HeaderRow.Cells(5).Text = "Updated"
            GridView1.HeaderRow.Cells(6).Text = "Pwr Gen"
            GridView1.HeaderRow.Cells(7).Text = "Total Prod"
            GridView1.HeaderRow.Cells(8).Text = "Gen By Date"
            GridView1.HeaderRow.Cells(19).Text = "RPM"

            Dim row As GridViewRow
            For Each row In GridView1.Rows
                row.Cells(0).HorizontalAlign = HorizontalAlign.Left
                row.Cells(0).Visible = False
                row.Cells(20).Visible = False
                row.Cells(21).Visible = False
                ' Any error while building a marker, for example a status cell that CInt cannot
                ' convert, skips Markers.Add for that row only.
                Try
                    'check for google
                    If row.Cells(9).Text = "&nbsp;" And row.Cells(10).Text = "&nbsp;" And row.Cells(11).Text = "&nbsp;" And row.Cells(12).Text = "&nbsp;" And row.Cells(13).Text = "&nbsp;" Then

                    Else

                        Dim mm2 As New Marker

                        ' When cell 14 holds anything besides spaces it is the whole address.
                        ' Otherwise cells 9 to 14 are joined with ", ", e.g. "1 High St, Town,
                        ' County, , Region, ".
                        If row.Cells(14).Text.Replace("&nbsp;", " ").Replace(" ", "") <> "" Then
                            mm2.Address = row.Cells(14).Text.Replace("&nbsp;", " ")
                        Else
                            mm2.Address = row.Cells(9).Text.Replace("&nbsp;", " ") & ", " & row.Cells(10).Text.Replace("&nbsp;", " ") & ", " & row.Cells(11).Text.Replace("&nbsp;", " ") & ", " & row.Cells(12).Text.Replace("&nbsp;", " ") & ", " & row.Cells(13).Text.Replace("&nbsp;", " ") & ", " & row.Cells(14).Text.Replace("&nbsp;", " ")
                        End If

                        ' InStr returns a position, and any nonzero value counts as True. Suffixes
                        ' are tested in the order -1, -2, -3, and anything else falls through to
                        ' Device.aspx. Only the -1 branch uses the Aurora error functions on
                        ' status cells 2 to 4.
                        If InStr(row.Cells(0).Text, "-1") Then
                            mm2.Info = "<strong><u><a href=""/Device-1.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a></u></strong><br />Contact: " & row.Cells(17).Text & "<br />Phone: " & row.Cells(15).Text & "<br />Email: <a href=""mailto:" & row.Cells(16).Text & """>" & row.Cells(16).Text & "</a><br /><br />" & row.Cells(9).Text & ",<br />" & row.Cells(10).Text & ",<br />" & row.Cells(11).Text & ",<br />" & row.Cells(12).Text & ",<br />" & row.Cells(13).Text & ",<br />" & row.Cells(14).Text & "<br /><br /><strong><u>Errors:</u></strong><br />" & Functions.GetErrorsForAuroraStatus1(CInt(row.Cells(2).Text)) & Functions.GetErrorsForAuroraStatus2(CInt(row.Cells(3).Text)) & Functions.GetErrorsForAuroraStatus3(CInt(row.Cells(4).Text))
                        ElseIf InStr(row.Cells(0).Text, "-2") Then
                            mm2.Info = "<strong><u><a href=""/Device-2.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a></u></strong><br />Contact: " & row.Cells(17).Text & "<br />Phone: " & row.Cells(15).Text & "<br />Email: <a href=""mailto:" & row.Cells(16).Text & """>" & row.Cells(16).Text & "</a><br /><br />" & row.Cells(9).Text & ",<br />" & row.Cells(10).Text & ",<br />" & row.Cells(11).Text & ",<br />" & row.Cells(12).Text & ",<br />" & row.Cells(13).Text & ",<br />" & row.Cells(14).Text & "<br /><br /><strong><u>Errors:</u></strong><br />" & Functions.GetErrorsForStatus1(CInt(row.Cells(2).Text)) & Functions.GetErrorsForStatus2(CInt(row.Cells(3).Text)) & Functions.GetErrorsForStatus3(CInt(row.Cells(4).Text))
                        ElseIf InStr(row.Cells(0).Text, "-3") Then
                            mm2.Info = "<strong><u><a href=""/Device-3.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a></u></strong><br />Contact: " & row.Cells(17).Text & "<br />Phone: " & row.Cells(15).Text & "<br />Email: <a href=""mailto:" & row.Cells(16).Text & """>" & row.Cells(16).Text & "</a><br /><br />" & row.Cells(9).Text & ",<br />" & row.Cells(10).Text & ",<br />" & row.Cells(11).Text & ",<br />" & row.Cells(12).Text & ",<br />" & row.Cells(13).Text & ",<br />" & row.Cells(14).Text & "<br /><br /><strong><u>Errors:</u></strong><br />" & Functions.GetErrorsForStatus1(CInt(row.Cells(2).Text)) & Functions.GetErrorsForStatus2(CInt(row.Cells(3).Text)) & Functions.GetErrorsForStatus3(CInt(row.Cells(4).Text))
                        Else
                            mm2.Info = "<strong><u><a href=""/Device.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a></u></strong><br />Contact: " & row.Cells(17).Text & "<br />Phone: " & row.Cells(15).Text & "<br />Email: <a href=""mailto:" & row.Cells(16).Text & """>" & row.Cells(16).Text & "</a><br /><br />" & row.Cells(9).Text & ",<br />" & row.Cells(10).Text & ",<br />" & row.Cells(11).Text & ",<br />" & row.Cells(12).Text & ",<br />" & row.Cells(13).Text & ",<br />" & row.Cells(14).Text & "<br /><br /><strong><u>Errors:</u></strong><br />" & Functions.GetErrorsForStatus1(CInt(row.Cells(2).Text)) & Functions.GetErrorsForStatus2(CInt(row.Cells(3).Text)) & Functions.GetErrorsForStatus3(CInt(row.Cells(4).Text))
                        End If

                        mm2.Icon.Url = "http://maps.google.com/mapfiles/ms/micons/red-dot.png"
                        ' Markers accumulate across rows. UpdateGrids clears the collection before
                        ' each bind, so a rebind does not add every marker twice.
                        GoogleMap1.Markers.Add(mm2)
                    End If
                Catch ex As Exception

                End Try

                ' One connection is opened per row. It is closed and disposed after the Try, so
                ' even a failed query releases it.
                Dim DBC2 As New SqlConnection(ConfigurationManager.ConnectionStrings("evocodbConnectionString").ConnectionString)
                Try
                    Dim CMD As New SqlCommand
                    Dim strSelect1, strtablename As String
                    strSelect1 = ""
                    ' Cell 0 still holds the plain hardware ID at this point, because it is turned
                    ' into a link further down. Doubling "]" keeps a bracket in the ID inside the
                    ' bracketed table name used in the query.
                    strtablename = row.Cells(0).Text.Replace("]", "]]")
                    Dim StartDate, EndDate As Date
                    StartDate = Date.Now
                    EndDate = Date.Now
                    ' The dropdown value picks the window: 0 today, 1 yesterday, 2 this month, 3
                    ' last month, 4 this year, 5 last year. Any other value falls back to today.
                    ' Every start time is 00:00:01 on its first day.
                    If drpDateRange.SelectedValue = 0 Then
                        StartDate = New Date(Date.Now.Year, Date.Now.Month, Date.Now.Day, 0, 0, 1)
                        EndDate = Date.Now
                    Else
                        If drpDateRange.SelectedValue = 1 Then
                            StartDate = New Date(Date.Now.AddDays(-1).Year, Date.Now.AddDays(-1).Month, Date.Now.AddDays(-1).Day, 0, 0, 1)
                            EndDate = New Date(Date.Now.AddDays(-1).Year, Date.Now.AddDays(-1).Month, Date.Now.AddDays(-1).Day, 23, 59, 59)
                        Else
                            If drpDateRange.SelectedValue = 2 Then
                                StartDate = New Date(Date.Now.Year, Date.Now.Month, 1, 0, 0, 1)
                                EndDate = Date.Now
                            Else
                                If drpDateRange.SelectedValue = 3 Then
                                    ' Last month's end is found by stepping days. For a page
                                    ' viewed in March, EndDate starts at 1 Feb 23:59:59, the loop
                                    ' stops at 1 Mar 23:59:59, and stepping back one day gives the
                                    ' last day of February, leap years included.
                                    StartDate = New Date(Date.Now.AddMonths(-1).Year, Date.Now.AddMonths(-1).Month, 1, 0, 0, 1)
                                    EndDate = New Date(Date.Now.AddMonths(-1).Year, Date.Now.AddMonths(-1).Month, 1, 23, 59, 59)
                                    Do While EndDate.Month = StartDate.Month
                                        EndDate = EndDate.AddDays(1)
                                    Loop
                                    EndDate = EndDate.AddDays(-1)
                                Else
                                    If drpDateRange.SelectedValue = 4 Then
                                        StartDate = New Date(Date.Now.Year, 1, 1, 0, 0, 1)
                                        EndDate = Date.Now
                                    Else
                                        If drpDateRange.SelectedValue = 5 Then
                                            StartDate = New Date(Date.Now.AddYears(-1).Year, 1, 1, 0, 0, 1)
                                            EndDate = New Date(Date.Now.AddYears(-1).Year, 12, 31, 23, 59, 59)
                                        Else
                                            StartDate = New Date(Date.Now.Year, Date.Now.Month, Date.Now.Day, 0, 0, 1)
                                            EndDate = Date.Now
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If

                    ' Generation over the window is the newest PM1 minus the oldest PM1 inside it,
                    ' divided by 1000. For example, 25500 - 20000 = 5500, which gives 5.5. Both
                    ' bounds are strict, so readings exactly at StartDate or EndDate are ignored.
                    strSelect1 = strSelect1 & "SELECT CAST ((SELECT TOP (1) PM1 AS TotalPowerGen FROM [" & strtablename & "] WHERE (LoggedTime > @StartDate) AND (LoggedTime < @EndDate) ORDER BY LoggedTime DESC) - " & _
                                 "(SELECT TOP (1) PM1 AS TotalPowerGen FROM [" & strtablename & "] AS [" & strtablename & "_1] WHERE (LoggedTime > @StartDate) AND (LoggedTime < @EndDate) ORDER BY LoggedTime) AS Float) / 1000 AS PwrGen"

                    CMD.CommandText = strSelect1
                    CMD.CommandType = CommandType.Text
                    CMD.Parameters.AddWithValue("@StartDate", StartDate)
                    CMD.Parameters.AddWithValue("@EndDate", EndDate)
                    CMD.Connection = DBC2
                    DBC2.Open()
                    Dim results As SqlDataReader = CMD.ExecuteReader()

                    ' The query returns one row. If the window has no readings the difference is
                    ' NULL, GetValue returns DBNull, and its ToString is an empty string.
                    While results.Read
                        row.Cells(8).Text = results.GetValue(0).ToString
                    End While
                Catch ex As Exception

                End Try

                DBC2.Close()
                DBC2.Dispose()

                ' An empty or "&nbsp;" result, including the NULL case above and any query
                ' failure, becomes 0, which shows as "0.00 KwHr".
                If row.Cells(8).Text = "&nbsp;" Or row.Cells(8).Text.Replace(" ", "") = "" Then
                    row.Cells(8).Text = "0"
                End If
                row.Cells(8).Text = String.Format("{0:n2}", CDbl(row.Cells(8).Text)) & " KwHr"
                row.Cells(8).Font.Size = FontUnit.Smaller

                Try
                    ' Cell 1 becomes a link to the device page chosen by the same suffix rule as
                    ' the marker. When the device has no name, the hardware ID is used as the link
                    ' text.
                    If row.Cells(1).Text = "&nbsp;" Then
                        If InStr(row.Cells(0).Text, "-1") Then
                            row.Cells(1).Text = "<a href=""/Device-1.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(0).Text & "</a>"
                        Else
                            If InStr(row.Cells(0).Text, "-2") Then
                                row.Cells(1).Text = "<a href=""/Device-2.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(0).Text & "</a>"
                            Else
                                If InStr(row.Cells(0).Text, "-3") Then
                                    row.Cells(1).Text = "<a href=""/Device-3.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(0).Text & "</a>"
                                Else
                                    row.Cells(1).Text = "<a href=""/Device.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(0).Text & "</a>"
                                End If
                            End If
                        End If
                    Else
                        If InStr(row.Cells(0).Text, "-1") Then
                            row.Cells(1).Text = "<a href=""/Device-1.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a>"
                        Else
                            If InStr(row.Cells(0).Text, "-2") Then
                                row.Cells(1).Text = "<a href=""/Device-2.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a>"
                            Else
                                If InStr(row.Cells(0).Text, "-3") Then
                                    row.Cells(1).Text = "<a href=""/Device-3.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a>"
                                Else
                                    row.Cells(1).Text = "<a href=""/Device.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(1).Text & "</a>"
                                End If
                            End If
                        End If
                    End If
                    row.Cells(1).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try

                Try
                    ' From here on cell 0 holds an anchor tag. The later InStr suffix checks still
                    ' work because the ID appears inside the link. This step must stay after the
                    ' table-name and marker code, which need the bare ID.
                    row.Cells(0).Text = "<a href=""RawData.aspx?HardwareID=" & row.Cells(0).Text & """>" & row.Cells(0).Text & "</a>"
                    row.Cells(0).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try

                Try
                    ' Status cells 2, 3 and 4 are each converted from an integer code to text by
                    ' the Functions method that matches their position. -1 devices use the Aurora
                    ' versions, and every other suffix uses the same plain version. A code that is
                    ' not numeric leaves the cell unchanged.
                    If InStr(row.Cells(0).Text, "-1") Then
                        row.Cells(2).Text = Functions.ConvertAuroraStatus1(CInt(row.Cells(2).Text))
                    Else
                        If InStr(row.Cells(0).Text, "-2") Then
                            row.Cells(2).Text = Functions.ConvertStatus1(CInt(row.Cells(2).Text))
                        Else
                            If InStr(row.Cells(0).Text, "-3") Then
                                row.Cells(2).Text = Functions.ConvertStatus1(CInt(row.Cells(2).Text))
                            Else
                                row.Cells(2).Text = Functions.ConvertStatus1(CInt(row.Cells(2).Text))
                            End If
                        End If
                    End If

                    row.Cells(2).HorizontalAlign = HorizontalAlign.Center
                    row.Cells(2).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try

                Try
                    If InStr(row.Cells(0).Text, "-1") Then
                        row.Cells(3).Text = Functions.ConvertAuroraStatus2(CInt(row.Cells(3).Text))
                    Else
                        If InStr(row.Cells(0).Text, "-2") Then
                            row.Cells(3).Text = Functions.ConvertStatus2(CInt(row.Cells(3).Text))
                        Else
                            If InStr(row.Cells(0).Text, "-3") Then
                                row.Cells(3).Text = Functions.ConvertStatus2(CInt(row.Cells(3).Text))
                            Else
                                row.Cells(3).Text = Functions.ConvertStatus2(CInt(row.Cells(3).Text))
                            End If
                        End If
                    End If

                    row.Cells(3).HorizontalAlign = HorizontalAlign.Center
                    row.Cells(3).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try

                Try
                    If InStr(row.Cells(0).Text, "-1") Then
                        row.Cells(4).Text = Functions.ConvertAuroraStatus3(CInt(row.Cells(4).Text))
                    Else
                        If InStr(row.Cells(0).Text, "-2") Then
                            row.Cells(4).Text = Functions.ConvertStatus3(CInt(row.Cells(4).Text))
                        Else
                            If InStr(row.Cells(0).Text, "-3") Then
                                row.Cells(4).Text = Functions.ConvertStatus3(CInt(row.Cells(4).Text))
                            Else
                                row.Cells(4).Text = Functions.ConvertStatus3(CInt(row.Cells(4).Text))
                            End If
                        End If
                    End If

                    row.Cells(4).HorizontalAlign = HorizontalAlign.Center

                    ' If cell 5 is not a valid date, CDate throws. The catch then skips the red
                    ' marking and the cell 4 and 5 font and alignment steps below.
                    Dim tempdate As Date = CDate(row.Cells(5).Text)

                    ' With MinutesCheck at -15, a time read at 10:00 is marked red and bold if the
                    ' page is built after 10:15.
                    If tempdate < Date.Now.AddMinutes(MinutesCheck) Then
                        row.Cells(5).ForeColor = Drawing.Color.Red
                        row.Cells(5).Font.Bold = True
                    End If
                    row.Cells(4).Font.Size = FontUnit.Smaller

                    row.Cells(5).Font.Size = FontUnit.Smaller
                    row.Cells(5).HorizontalAlign = HorizontalAlign.Center
                Catch ex As Exception

                End Try

                Try
                    ' Current power is shown as it is, with two decimals, e.g. 3.456 becomes "3.46
                    ' Kw". Unlike cells 7 and 8, it is not divided by 1000.
                    row.Cells(6).Text = String.Format("{0:n2}", CDbl(row.Cells(6).Text)) & " Kw"
                    row.Cells(6).HorizontalAlign = HorizontalAlign.Center
                    row.Cells(6).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try

                Try
                    ' Total production is divided by 1000 before formatting. For example, 1234567
                    ' becomes "1,234.57 KwHr" under a culture that groups with commas.
                    row.Cells(7).Text = String.Format("{0:n2}", (CDbl(row.Cells(7).Text) / 1000)) & " KwHr"
                    row.Cells(7).HorizontalAlign = HorizontalAlign.Center
                    row.Cells(7).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try

                Try
                    ' The stored value is multiplied by 5 before display, e.g. 120 becomes "600.00
                    ' RPM". Non-integer text leaves the cell as it was.
                    row.Cells(19).Text = String.Format("{0:n2}", CInt(row.Cells(19).Text) * 5) & " RPM"
                    row.Cells(19).HorizontalAlign = HorizontalAlign.Center
                    row.Cells(19).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try

                Try
                    ' Cell 22 gets only number formatting, e.g. 1500 becomes "1,500.00", and keeps
                    ' its generated header.
                    row.Cells(22).Text = String.Format("{0:n2}", CInt(row.Cells(22).Text))
                    row.Cells(22).HorizontalAlign = HorizontalAlign.Center
                    row.Cells(22).Font.Size = FontUnit.Smaller
                Catch ex As Exception

                End Try

                Dim y As Integer
                ' Cells 9 to 18 are hidden only after the marker code has read the address and
                ' contact fields from them.
                For y = 9 To 18
                    row.Cells(y).Visible = False
                Next

            Next

        Else
            GridView1.Visible = False

        End If
    End Sub

    Protected Sub lnkShowMap_Click(sender As Object, e As EventArgs) Handles lnkShowMap.Click

        ' The link's own text holds the toggle state. Each time the map is shown it is recentred
        ' to the same fixed zoom and coordinates.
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

    Private Sub drpSelectCompany_SelectedIndexChanged(sender As Object, e As EventArgs) Handles drpSelectCompany.SelectedIndexChanged
        ' On a postback this event runs after Page_Load has already rebound the grid for the new
        ' company. Clearing here removes the markers just added, and the map stays hidden until it
        ' is shown again.
        GoogleMap1.Markers.Clear()
        pnlGoogleMap.Visible = False
        lnkShowMap.Text = "Show Map"
    End Sub

    Protected Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick repeats the full rebuild: maintenance calls, grid binding, markers, per-device
        ' queries and totals.
        UpdateGrids()
    End Sub

    Private Sub UpdateGrids()
        'global update once a min
        Dim tempdate As Date = Date.Now.AddMinutes(MinutesCheck)

        ' UpdateHardware and ResetPowerGen run on every load and every tick. Each one's failure is
        ' caught separately, so the grid is still bound even if they fail.
        Dim HardwareTableAdapterTMP As New DataSet1TableAdapters.HardwareTableAdapter
        Try
            HardwareTableAdapterTMP.UpdateHardware()
        Catch ex As Exception

        End Try

        Try
            HardwareTableAdapterTMP.ResetPowerGen(tempdate)
        Catch ex As Exception

        End Try

        Dim gdt As New DataSet1.HardwareDataTable

        ' Superusers pick any company from drpSelectCompany. Everyone else is limited to the
        ' CompanyID in their profile.
        If HttpContext.Current.User.IsInRole("Superuser") Then
            pnlSuperuser.Visible = True
            ' The list is filled only while it is empty. It is then preselected with the user's
            ' own company, so a later choice in the list is not overwritten by this code.
            If drpSelectCompany.Items.Count = 0 Then
                Dim tta As New DataSet1TableAdapters.CompanyTableAdapter
                Dim tdt As New DataSet1.CompanyDataTable

                tdt = tta.GetData()
                For Each tr In tdt
                    Dim li As New ListItem(tr.CompanyName, tr.CompanyID)
                    drpSelectCompany.Items.Add(li)
                Next
                drpSelectCompany.SelectedValue = CurrentUserDetails.ProfileInfo.CompanyID
            End If

            ' CInt on SelectedValue assumes the list items carry numeric CompanyID values, as the
            ' loop above builds them.
            gdt = HardwareTableAdapterTMP.GetByCompanyID(CInt(drpSelectCompany.SelectedValue))

        Else
            pnlSuperuser.Visible = False
            gdt = HardwareTableAdapterTMP.GetByCompanyID(CurrentUserDetails.ProfileInfo.CompanyID)
        End If

        'the grids' binding adds the markers again
        GoogleMap1.Markers.Clear()
        ' Binding fires GridView1_DataBound, which does all row formatting and adds markers to the
        ' collection cleared just before.
        GridView1.DataSource = gdt.DefaultView
        GridView1.DataBind()

        Dim TotalsTA As New DataSet1TableAdapters.HardwareTotalsTableAdapter
        Dim Totals As New DataSet1.HardwareTotalsDataTable

        If HttpContext.Current.User.IsInRole("Superuser") Then
            Try
                ' For Superusers a failed totals query is caught and leaves Totals empty, so
                ' lblOverview keeps its previous text. The non-Superuser call has no such catch.
                Totals = TotalsTA.GetData(CInt(drpSelectCompany.SelectedValue))
            Catch ex As Exception

            End Try
        Else
            Totals = TotalsTA.GetData(CurrentUserDetails.ProfileInfo.CompanyID)
        End If

        ' The label is overwritten for each totals row, so the last row is the one shown. PowerGen
        ' is rounded to one decimal, and PM1 is divided by 1000, e.g. 2500000 becomes "2,500.00
        ' KwHr".
        For Each hd In Totals

            lblOverview.Text = "<table width=""90%"" align=""center""><tr><td align=""center""><strong>Total Turbines: " & hd.TotalCount & "</strong></td><td align=""center""><strong>Current Power Generation: " & Math.Round(hd.PowerGen, 1) & "Kw</strong></td><td align=""center""><strong>Total Power Generated: " & String.Format("{0:n2}", (hd.PM1 / 1000)) & " KwHr</strong></td></tr></table>"

        Next

    End Sub

End Class
