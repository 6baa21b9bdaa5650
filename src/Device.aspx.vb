Imports System.Drawing
Imports System.Web.UI.WebControls
Imports System.Data.SqlClient
Imports System.Web
Imports Artem.Google.UI
Public Class Device
    Inherits System.Web.UI.Page
    Dim MinutesCheck As Integer = -15

    Dim CurrentUserDetails As wProfile
    Dim HardwareTable As New DataSet1.HardwareDataTable
    Private Sub Page_PreInit(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PreInit
        Page.MasterPageFile = Functions.SetMaster(Request.ServerVariables("HTTP_HOST").ToLower())
    End Sub
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Without a HardwareID in the query string there is nothing to show, so the request is
        ' sent back to the hardware list.
        If Request.QueryString("HardwareID") = "" Then
            Response.Redirect("/Hardware.aspx")
        End If
        ' An anonymous user goes to the login page, unless the current URL already contains the
        ' login path.
        If HttpContext.Current.User.Identity.Name = "" Then
            If Request.Url.ToString.Contains("/Login.aspx") = True Then
            Else
                Response.Redirect("/Account/Login.aspx")
            End If
        End If
        ' The hidden field keeps the ID for the postback handlers and for the note links built in
        ' GridView1_DataBound.
        txtHardwareID.Value = Request.QueryString("HardwareID")
        Dim timenow = DateTime.Now
        ' MinutesCheck is -15, so TimeCheck is fifteen minutes before this request and marks the
        ' newest acceptable LastUpdate for a green map marker.
        Dim TimeCheck = timenow.AddMinutes(MinutesCheck)
        CurrentUserDetails = wProfile.GetProfile(HttpContext.Current.User.Identity.Name)
        Dim HardwareAdapter As New DataSet1TableAdapters.HardwareTableAdapter
        HardwareAdapter.UpdateByHardwareID(txtHardwareID.Value)
        ' A Superuser may load any device, while everyone else only gets a row whose company
        ' matches their profile. If nothing matches, the loop below never runs and the labels keep
        ' their markup defaults. HardwareTable is also checked later before a note is shown or
        ' added, so it is the page's record of what this user may see.
        If HttpContext.Current.User.IsInRole("Superuser") Then
            HardwareTable = HardwareAdapter.GetByHardwareID(Request.QueryString("HardwareID"))
        Else
            HardwareTable = HardwareAdapter.GetByHardwareIDCompanyID(Request.QueryString("HardwareID"), CurrentUserDetails.ProfileInfo.CompanyID)
        End If
        For Each Hardware As DataSet1.HardwareRow In HardwareTable
            If HttpContext.Current.User.IsInRole("Superuser") Or HttpContext.Current.User.IsInRole("Administrator") Then
                ' Administrators and Superusers get an Edit Details link in front of the
                ' HTML-encoded name and the admin tab panels, and other users get the user tab
                ' panel.
                lblDeviceName.Text = "<div style=""float:Right""><small><a href=""/Admin/Hardware.aspx?HardwareID=" & HttpUtility.UrlEncode(Hardware.HardwareID.ToString()) & """>Edit Details</a></small>&nbsp;&nbsp;</div>" & HttpUtility.HtmlEncode(Hardware.DeviceName)
                pnlAdminTabs1.Visible = True
                pnlAdminTabs2.Visible = True
                pnlUserTabs1.Visible = False
            Else
                lblDeviceName.Text = HttpUtility.HtmlEncode(Hardware.DeviceName)
                pnlUserTabs1.Visible = True
                pnlAdminTabs1.Visible = False
                pnlAdminTabs2.Visible = False
            End If
            ' PeakFreq is multiplied by five to get RPM, so 12 shows as "60 RPM" and 300 as "1,500
            ' RPM" with the n0 group separator.
            lblRPM.Text = String.Format("{0:n0}", Convert.ToInt32(Hardware.PeakFreq) * 5) & " RPM"
            ' PM1 is divided by 1000 and Offset is added, so PM1 12340 with Offset 100 shows
            ' "112.34 KwHr". The label on the next line leaves Offset out.
            lblTotalProd.Text = String.Format("{0:n2}", Hardware.PM1 / 1000 + Hardware.Offset) & " KwHr"
            lblMCProd.Text = String.Format("{0:n2}", Hardware.PM1 / 1000) & " KwHr"
            lblOffset.Text = String.Format("{0:n2}", CDbl(Hardware.Offset)) & " KwHr"
            lblPwrGrn.Text = Hardware.PowerGen & "Kw"
            lblLastUpdate.Text = Hardware.LastUpdate
            ' The warning text from the three status codes is joined as returned and is not
            ' HTML-encoded here.
            lblWarnings.Text = "<br />" & Functions.GetPublicErrorsForStatus1(Hardware.Status1) & Functions.GetPublicErrorsForStatus2(Hardware.Status2) & Functions.GetPublicErrorsForStatus3(Hardware.Status3)
            lblMCStart.Text = Hardware.FirstReadingDate
            lblContactName.Text = HttpUtility.HtmlEncode(Hardware.ContactUserName)
            lblAddress.Text = HttpUtility.HtmlEncode(Hardware.Address1) & "<br />" & HttpUtility.HtmlEncode(Hardware.Address2) & "<br />" & HttpUtility.HtmlEncode(Hardware.Address3) & "<br />" & HttpUtility.HtmlEncode(Hardware.Town) & "<br />" & HttpUtility.HtmlEncode(Hardware.County) & "<br />" & HttpUtility.HtmlEncode(Hardware.Postcode)
            ' Empty address parts leave runs of breaks. Each Replace pass roughly halves a run, so
            ' all six parts empty (five breaks) goes 5 to 3 to 2 to 1, and five passes are more
            ' than enough.
            lblAddress.Text = lblAddress.Text.Replace("<br /><br />", "<br />").Replace("<br /><br />", "<br />").Replace("<br /><br />", "<br />").Replace("<br /><br />", "<br />").Replace("<br /><br />", "<br />")
            lblEmail.Text = "<a href=""mailto:" & HttpUtility.HtmlAttributeEncode(Hardware.Email) & """>" & HttpUtility.HtmlEncode(Hardware.Email) & "</a>"
            ' An empty Address1 leaves one leading break, and its six characters are cut off here.
            If lblAddress.Text.StartsWith("<br />") = True Then
                lblAddress.Text = lblAddress.Text.Remove(0, 6)
            End If
            lblPhone.Text = HttpUtility.HtmlEncode(Hardware.Phone)
            ' Only "Red", "Orange" and "Green" change the status label. Any other value leaves its
            ' text and colour unchanged.
            Dim TurbineStatus As String = Functions.GetTurbineColour(Hardware.Status1, Hardware.Status2, Hardware.Status3)
            If TurbineStatus = "Red" Then
                lblTurbineStatus.BackColor = Color.Red
                lblTurbineStatus.Text = "Critical Error"
            ElseIf TurbineStatus = "Orange" Then
                lblTurbineStatus.BackColor = Color.Orange
                lblTurbineStatus.Text = "Errors Detected"
            ElseIf TurbineStatus = "Green" Then
                lblTurbineStatus.BackColor = Color.Lime
                lblTurbineStatus.Text = "Running"
            End If
            Dim notesadapter2 As New DataSet1TableAdapters.HardwareNotesTableAdapter
            Dim notestable2 As New DataSet1.HardwareNotesDataTable
            notestable2 = notesadapter2.GetByHardwareID(Hardware.HardwareID)
            GridView1.DataSource = notestable2
            GridView1.DataBind()
            ' A reading older than fifteen minutes shows its time in red. The cutoff is taken from
            ' the clock again here, not from TimeCheck.
            If Hardware.LastUpdate < DateTime.Now.AddMinutes(MinutesCheck) Then
                lblLastUpdate.ForeColor = Color.Red
            End If
            ' The map is hidden only when all six address parts are empty. Otherwise the parts are
            ' joined with ", ", empty ones included, for both the map centre and the marker.
            If Hardware.Address1 = "" And Hardware.Address2 = "" And Hardware.Address3 = "" And Hardware.Town = "" And Hardware.County = "" And Hardware.Postcode = "" Then
                pnlNoMap.Visible = True
                pnlShowMap.Visible = False
            Else
                pnlNoMap.Visible = False
                pnlShowMap.Visible = True
                GoogleMap1.Address = Hardware.Address1 & ", " & Hardware.Address2 & ", " & Hardware.Address3 & ", " & Hardware.Town & ", " & Hardware.County & ", " & Hardware.Postcode
                GoogleMap1.Zoom = 14
                Dim location As New Marker
                location.Address = Hardware.Address1 & ", " & Hardware.Address2 & ", " & Hardware.Address3 & ", " & Hardware.Town & ", " & Hardware.County & ", " & Hardware.Postcode

                ' A green marker needs Status1 0, Status2 either 0 or from 2 to 63, Status3 below
                ' 5, and an update within fifteen minutes. So Status2 of 1 or 64 gives red.
                If Hardware.Status1 = 0 And (Hardware.Status2 = 0 Or (Hardware.Status2 > 1 And Hardware.Status2 < 64)) And Hardware.Status3 < 5 And Hardware.LastUpdate > TimeCheck Then
                    location.Icon.Url = "http://maps.google.com/mapfiles/ms/micons/green-dot.png"
                Else
                    location.Icon.Url = "http://maps.google.com/mapfiles/ms/micons/red-dot.png"
                End If
                GoogleMap1.Markers.Add(location)
            End If
        Next
        ' The chart parameters are rebuilt on every request, postbacks included, before any event
        ' handler runs.
        UpdateChart()
        lblRawDataLink.Text = "<a href=""/RawData.aspx?HardwareID=" & HttpUtility.UrlEncode(Request.QueryString("HardwareID")) & """>Raw Data</a>"
        ' Without a NoteID the note panel is hidden. With one, the panel is shown even when no
        ' permitted note matched, and its labels keep their defaults.
        If Request.QueryString("NoteID") = "" Then
            pnlViewNote.Visible = False
        Else
            Dim adapter As DataSet1TableAdapters.HardwareNotesTableAdapter = New DataSet1TableAdapters.HardwareNotesTableAdapter
            Dim NotesTable As DataSet1.HardwareNotesDataTable = New DataSet1.HardwareNotesDataTable
            NotesTable = adapter.GetByNoteID(Request.QueryString("NoteID"))
            For Each note As DataSet1.HardwareNotesRow In NotesTable
                'only a note of the device shown, which the user may see
                If HardwareTable.FindByHardwareID(note.HardwareID) IsNot Nothing Then
                    lblNoteSubject.Text = HttpUtility.HtmlEncode(note.Subject)
                    ' Details are encoded first and only then have their line breaks turned into
                    ' HTML breaks, so the inserted tags stay intact.
                    lblNoteDetails.Text = HttpUtility.HtmlEncode(note.Details).Replace(Environment.NewLine, "<br />")
                End If
            Next
            pnlViewNote.Visible = True
        End If

        ' The fetchData0 call is registered once under the key "alert" for the client to load the
        ' chart data.
        If Not Page.ClientScript.IsStartupScriptRegistered("alert") Then
            Page.ClientScript.RegisterStartupScript(Me.GetType(), "alert", "fetchData0();", True)
        End If

    End Sub
    ''' <summary>
    ''' UpdateChart only sets txtDateParams, a query string with Start, End and GroupHours, and
    ''' toggles the custom-date and daily-power panels. The chart itself is fetched on the client.
    ''' </summary>
    Private Sub UpdateChart()
        Dim NumHours As Integer = 0

        If drpTimeFrame.SelectedValue = "Custom" Then
            ' The first time Custom is chosen, the pickers are preset to the last three hours.
            ' After that, the user's own values are kept.
            If pnlCustomDate.Visible = False Then
                pnlCustomDate.Visible = True
                Startdate.SelectedDate = DateTime.Now.AddHours(-3)
                StartTime.Hour = DateTime.Now.AddHours(-3).Hour
                EndDate.SelectedDate = DateTime.Now
                EndTime.Hour = DateTime.Now.Hour

            Else
            End If
            Dim StartDateValue As New DateTime(Startdate.SelectedDate.Year, Startdate.SelectedDate.Month, Startdate.SelectedDate.Day, StartTime.Hour, StartTime.Minute, 0)
            Dim EndDateValue As New DateTime(EndDate.SelectedDate.Year, EndDate.SelectedDate.Month, EndDate.SelectedDate.Day, EndTime.Hour, EndTime.Minute, 0)
            Dim DateTimeSpan As TimeSpan = EndDateValue - StartDateValue
            ' Spans over 24 hours show the daily power panel.
            If DateTimeSpan.TotalHours > 24 Then
                pnlDailyPower.Visible = True
            Else
                pnlDailyPower.Visible = False
            End If
            If DateTimeSpan.TotalHours > (72) Then

            Else

            End If
            ' Dates are written as year-month-day without zero padding and with %20 for the space,
            ' and seconds are fixed at 00.
            txtDateParams.Value = "&Start=" & Startdate.SelectedDate.Year & "-" & Startdate.SelectedDate.Month & "-" & Startdate.SelectedDate.Day & "%20" & StartTime.Hour & ":" & StartTime.Minute & ":00" & "&End=" & EndDate.SelectedDate.Year & "-" & EndDate.SelectedDate.Month & "-" & EndDate.SelectedDate.Day & "%20" & EndTime.Hour & ":" & EndTime.Minute & ":00"
            ' Grouping is capped at 72 hours. Shorter spans pass their exact hours, so a span of
            ' an hour and a half gives "GroupHours=1.5".
            If DateTimeSpan.TotalHours > (72) Then
                txtDateParams.Value += "&GroupHours=72"
            Else
                txtDateParams.Value += "&GroupHours=" & CStr(DateTimeSpan.TotalHours)
            End If

        Else
            pnlCustomDate.Visible = False
            ' The dropdown value is a number of hours, so "24" gives -24 and a start time 24 hours
            ' back. CInt rounds any fraction.
            NumHours = CInt(CDbl(drpTimeFrame.SelectedValue) * -1)
            Dim StartDateValue As DateTime = DateTime.Now.AddHours(NumHours)
            If CDbl(drpTimeFrame.SelectedValue) > 24 Then
                pnlDailyPower.Visible = True
            Else
                pnlDailyPower.Visible = False
            End If
            txtDateParams.Value = "&Start=" & StartDateValue.Year & "-" & StartDateValue.Month & "-" & StartDateValue.Day & "%20" & StartDateValue.Hour & ":" & StartDateValue.Minute & ":" & StartDateValue.Second & "&End=" & DateTime.Now.Year & "-" & DateTime.Now.Month & "-" & DateTime.Now.Day & "%20" & DateTime.Now.Hour & ":" & DateTime.Now.Minute & ":" & DateTime.Now.Second & ""
            ' GroupHours is the dropdown value exactly as selected.
            txtDateParams.Value += "&GroupHours=" & drpTimeFrame.SelectedValue
        End If
    End Sub

    ''' <summary>
    ''' Page_Load has already rebuilt the parameters on this postback, so this call refreshes them
    ''' again after the chart markup label is cleared.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblChartCode.Text = ""
        UpdateChart()
    End Sub

    Protected Sub drpTimeFrame_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles drpTimeFrame.SelectedIndexChanged
        UpdateChart()
    End Sub

    Private Sub GridView1_DataBound(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.DataBound
        ' Columns are used by position: 0 holds the note ID, 2 the logged date and 3 the subject,
        ' and 1 and 4 are hidden.
        GridView1.HeaderRow.Cells(2).Width = 200
        GridView1.HeaderRow.Cells(0).Visible = False
        GridView1.HeaderRow.Cells(1).Visible = False
        GridView1.HeaderRow.Cells(2).Text = "Logged Date"
        GridView1.HeaderRow.Cells(2).HorizontalAlign = HorizontalAlign.Left
        GridView1.HeaderRow.Cells(3).Text = "Subject"
        GridView1.HeaderRow.Cells(3).HorizontalAlign = HorizontalAlign.Left
        GridView1.HeaderRow.Cells(4).Visible = False

        For Each row As GridViewRow In GridView1.Rows
            row.Cells(0).Visible = False
            row.Cells(1).Visible = False
            row.Cells(2).Width = 200
            ' Hidden cells still keep their text, so cell 0 supplies the NoteID. The #tabs-3
            ' anchor opens the notes tab.
            row.Cells(2).Text = "<a href=""/Device.aspx?HardwareID=" & HttpUtility.UrlEncode(txtHardwareID.Value) & "&NoteID=" & row.Cells(0).Text & "#tabs-3"">" & row.Cells(2).Text & "</a>"
            row.Cells(4).Visible = False
            row.Cells(3).Text = "<a href=""/Device.aspx?HardwareID=" & HttpUtility.UrlEncode(txtHardwareID.Value) & "&NoteID=" & row.Cells(0).Text & "#tabs-3"">" & row.Cells(3).Text & "</a>"
        Next

    End Sub
    Protected Sub btnAddNote_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddNote.Click
        Dim DA As New DataSet1TableAdapters.HardwareNotesTableAdapter
        ' On a postback Page_Load runs before this handler and fills HardwareTable with only the
        ' rows this user may see, so a note is stored only for such a device.
        If HardwareTable.FindByHardwareID(txtHardwareID.Value) IsNot Nothing Then
            DA.Insert(txtHardwareID.Value, DateTime.Now, txtSubject.Text, txtDetails.Text)
        End If

        ' Redirecting reloads the page with a plain GET on the notes tab, and the new note appears
        ' in the grid.
        Response.Redirect("/Device.aspx?HardwareID=" & txtHardwareID.Value & "#tabs-3")
    End Sub

    Protected Sub btnCloseNotes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseNotes.Click
        ' The redirect leaves out NoteID, so Page_Load hides the note panel.
        Response.Redirect("/Device.aspx?HardwareID=" & txtHardwareID.Value & "#tabs-3")
    End Sub
End Class
