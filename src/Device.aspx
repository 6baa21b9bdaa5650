<%@ Page Title="Device" Language="VB" AutoEventWireup="false" CodeBehind="Device.aspx.vb" Inherits="Torroza.Device" %>
<%@ Register Assembly="Artem.Google.UI" Namespace="Artem.Google.UI" TagPrefix="artem" %>
<%@ Register Assembly="BasicFrame.WebControls.BDPLite" Namespace="BasicFrame.WebControls" TagPrefix="BDP" %>
<%@ Register Assembly="MKB.TimePicker" Namespace="MKB.TimePicker" TagPrefix="MKB" %>

<asp:Content ID="HeaderContent" runat="server" ContentPlaceHolderID="HeadContent">
    <style type="text/css">
        .tabs { list-style: none; margin: 0 0 8px 0; padding: 0; }
        .tabs li { display: inline; margin-right: 12px; }
        .tab { border-top: 1px solid #ccc; padding: 8px 0; }
        .chart { display: block; border: 1px solid #ddd; margin-bottom: 8px; }
    </style>
</asp:Content>
<asp:Content ID="BodyContent" runat="server" ContentPlaceHolderID="MainContent">
    <asp:ScriptManager ID="ScriptManager1" runat="server" />
    <h2><asp:Label ID="lblDeviceName" runat="server" /></h2>
    <asp:Panel ID="pnlAdminTabs1" runat="server" Visible="false">
        <ul class="tabs">
            <li><a href="#tabs-1">Details</a></li>
            <li><a href="#tabs-2">Chart</a></li>
            <li><a href="#tabs-3">Notes</a></li>
        </ul>
    </asp:Panel>
    <asp:Panel ID="pnlUserTabs1" runat="server" Visible="false">
        <ul class="tabs">
            <li><a href="#tabs-1">Details</a></li>
            <li><a href="#tabs-2">Chart</a></li>
        </ul>
    </asp:Panel>

    <div id="tabs-1" class="tab">
        <table>
            <tr><td>Status:</td><td><asp:Label ID="lblTurbineStatus" runat="server" /><asp:Label ID="lblWarnings" runat="server" /></td></tr>
            <tr><td>Last Update:</td><td><asp:Label ID="lblLastUpdate" runat="server" /></td></tr>
            <tr><td>Turbine Speed:</td><td><asp:Label ID="lblRPM" runat="server" /></td></tr>
            <tr><td>Power Generated:</td><td><asp:Label ID="lblPwrGrn" runat="server" /></td></tr>
            <tr><td>Machine Production:</td><td><asp:Label ID="lblMCProd" runat="server" /></td></tr>
            <tr><td>Offset:</td><td><asp:Label ID="lblOffset" runat="server" /></td></tr>
            <tr><td>Total Production:</td><td><asp:Label ID="lblTotalProd" runat="server" /></td></tr>
            <tr><td>Machine Start:</td><td><asp:Label ID="lblMCStart" runat="server" /></td></tr>
            <tr><td>Contact:</td><td><asp:Label ID="lblContactName" runat="server" /></td></tr>
            <tr><td valign="top">Address:</td><td><asp:Label ID="lblAddress" runat="server" /></td></tr>
            <tr><td>Phone:</td><td><asp:Label ID="lblPhone" runat="server" /></td></tr>
            <tr><td>Email:</td><td><asp:Label ID="lblEmail" runat="server" /></td></tr>
        </table>
        <asp:Panel ID="pnlShowMap" runat="server">
            <artem:GoogleMap ID="GoogleMap1" runat="server" Width="600px" Height="300px" />
        </asp:Panel>
        <asp:Panel ID="pnlNoMap" runat="server" Visible="false">No address</asp:Panel>
    </div>

    <div id="tabs-2" class="tab">
        <p><asp:Label ID="lblRawDataLink" runat="server" /></p>
        <asp:UpdatePanel ID="UpdatePanel1" runat="server">
            <ContentTemplate>
                <asp:Timer ID="Timer1" runat="server" Interval="60000" />
                Time Frame:
                <asp:DropDownList ID="drpTimeFrame" runat="server" AutoPostBack="true">
                    <asp:ListItem Value="1">1 Hour</asp:ListItem>
                    <asp:ListItem Value="3" Selected="True">3 Hours</asp:ListItem>
                    <asp:ListItem Value="6">6 Hours</asp:ListItem>
                    <asp:ListItem Value="12">12 Hours</asp:ListItem>
                    <asp:ListItem Value="24">24 Hours</asp:ListItem>
                    <asp:ListItem Value="72">3 Days</asp:ListItem>
                    <asp:ListItem Value="168">1 Week</asp:ListItem>
                    <asp:ListItem Value="Custom">Custom</asp:ListItem>
                </asp:DropDownList>
                <asp:Panel ID="pnlCustomDate" runat="server" Visible="false">
                    From <BDP:BDPLite ID="Startdate" runat="server" /> <MKB:TimeSelector ID="StartTime" runat="server" />
                    To <BDP:BDPLite ID="EndDate" runat="server" /> <MKB:TimeSelector ID="EndTime" runat="server" />
                    <asp:Button ID="btnCustomGraph" runat="server" Text="Show" />
                </asp:Panel>
                <asp:Label ID="lblChartCode" runat="server" />
                <asp:Panel ID="pnlDailyPower" runat="server" Visible="false">
                    <canvas id="chartDaily" class="chart" width="900" height="200"></canvas>
                </asp:Panel>
                <asp:HiddenField ID="txtDateParams" runat="server" />
                <asp:HiddenField ID="txtHardwareID" runat="server" />
            </ContentTemplate>
        </asp:UpdatePanel>
        <canvas id="chart0" class="chart" width="900" height="200"></canvas>
        <canvas id="chart1" class="chart" width="900" height="200"></canvas>
        <canvas id="chart2" class="chart" width="900" height="200"></canvas>
    </div>

    <asp:Panel ID="pnlAdminTabs2" runat="server" Visible="false">
        <div id="tabs-3" class="tab">
            <asp:GridView ID="GridView1" runat="server" AutoGenerateColumns="True" ShowHeaderWhenEmpty="True" GridLines="None" CellPadding="3" />
            <asp:Panel ID="pnlViewNote" runat="server" Visible="false">
                <h3><asp:Label ID="lblNoteSubject" runat="server" /></h3>
                <p><asp:Label ID="lblNoteDetails" runat="server" /></p>
                <asp:Button ID="btnCloseNotes" runat="server" Text="Close" />
            </asp:Panel>
            <asp:Panel ID="pnlAddNote" runat="server">
                <h3>Add Note</h3>
                <p>Subject:<br /><asp:TextBox ID="txtSubject" runat="server" Width="400px" /></p>
                <p>Details:<br /><asp:TextBox ID="txtDetails" runat="server" TextMode="MultiLine" Rows="5" Width="400px" /></p>
                <asp:Button ID="btnAddNote" runat="server" Text="Add Note" />
            </asp:Panel>
        </div>
    </asp:Panel>

    <script type="text/javascript">
        // fields charted from /DataLayer.aspx: field, group type
        var chartFields = [['PwrGen', 'AVG'], ['AvgWindSpeed', 'AVG'], ['TurbFreq', 'MAX']];
        function fetchData0() {
            if (!window.chartHooked && typeof Sys !== 'undefined' && Sys.WebForms) {
                Sys.WebForms.PageRequestManager.getInstance().add_endRequest(fetchData0);
                window.chartHooked = true;
            }
            var id = document.getElementById('<%= txtHardwareID.ClientID %>').value;
            var params = document.getElementById('<%= txtDateParams.ClientID %>').value;
            var url = '/DataLayer.aspx?HardwareID=' + encodeURIComponent(id);
            for (var i = 0; i < chartFields.length; i++)
                getSeries(url + '&Field=' + chartFields[i][0] + '&GroupType=' + chartFields[i][1] + params, 'chart' + i, false);
            getSeries(url + '&Field=DailyPwrGen&GroupType=SUM' + params, 'chartDaily', true);
        }
        function getSeries(url, canvasId, bars) {
            var canvas = document.getElementById(canvasId);
            if (!canvas) return;
            var seq = canvas.seq = (canvas.seq || 0) + 1;
            var req = new XMLHttpRequest();
            req.onreadystatechange = function () {
                if (req.readyState !== 4 || seq !== canvas.seq) return;
                var s = null;
                try { if (req.status === 200) s = JSON.parse(req.responseText); } catch (e) { }
                drawSeries(canvas, s || { label: 'No data', data: [] }, bars);
            };
            req.open('GET', url, true);
            req.send();
        }
        function timeText(ms, days) {
            var t = new Date(ms).toISOString().replace('T', ' ');
            return days ? t.substring(0, 10) : t.substring(0, 16);
        }
        function drawSeries(canvas, s, bars) {
            var ctx = canvas.getContext('2d'), w = canvas.width, h = canvas.height, d = (s.data || []).slice();
            var left = 60, right = w - 10, top = 20, bottom = h - 25, i;
            ctx.clearRect(0, 0, w, h);
            ctx.font = '11px Verdana'; ctx.fillStyle = '#000'; ctx.strokeStyle = '#888';
            ctx.fillText(String(s.label).trim() + (d.length ? '' : ' - no data'), left, 12);
            ctx.beginPath(); ctx.moveTo(left, top); ctx.lineTo(left, bottom); ctx.lineTo(right, bottom); ctx.stroke();
            if (!d.length) return;
            d.sort(function (a, b) { return a[0] - b[0]; });
            var minX = d[0][0], maxX = d[d.length - 1][0], minY = bars ? 0 : d[0][1], maxY = d[0][1];
            for (i = 0; i < d.length; i++) { minY = Math.min(minY, d[i][1]); maxY = Math.max(maxY, d[i][1]); }
            if (maxX === minX) maxX = minX + 1;
            if (maxY === minY) maxY = minY + 1;
            var bw = bars ? Math.max(2, (right - left) / d.length - 4) : 0;
            function px(x) { return left + bw / 2 + 2 + (x - minX) / (maxX - minX) * (right - left - bw - 4); }
            function py(y) { return bottom - (y - minY) / (maxY - minY) * (bottom - top); }
            ctx.fillText(String(+maxY.toFixed(2)), 2, top + 4);
            ctx.fillText(String(+minY.toFixed(2)), 2, bottom);
            ctx.fillText(timeText(minX, bars), left, h - 8);
            var last = timeText(d[d.length - 1][0], bars);
            ctx.fillText(last, right - ctx.measureText(last).width, h - 8);
            ctx.fillStyle = ctx.strokeStyle = '#1c4e6b';
            ctx.beginPath();
            for (i = 0; i < d.length; i++) {
                if (bars) ctx.fillRect(px(d[i][0]) - bw / 2, py(d[i][1]), bw, py(minY) - py(d[i][1]));
                else if (i === 0) ctx.moveTo(px(d[i][0]), py(d[i][1]));
                else ctx.lineTo(px(d[i][0]), py(d[i][1]));
            }
            if (!bars) ctx.stroke();
        }
    </script>
</asp:Content>
