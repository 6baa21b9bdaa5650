Imports System.Web
Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Globalization

Public Class AdjustPM1
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Anyone outside the Superuser role is redirected to the site root, and the redirect ends
        ' the request before any button handler runs.
        If HttpContext.Current.User.IsInRole("Superuser") Then
        Else
            Response.Redirect("/")
        End If

    End Sub


    Private Sub Page_PreInit(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PreInit
        ' PreInit is the latest event where MasterPageFile can be set.
        Page.MasterPageFile = Functions.SetMaster(Request.ServerVariables("HTTP_HOST").ToLower)
    End Sub

    ''' <summary>
    ''' Only builds and shows the statement; nothing reaches the database until btnRunQuery executes
    ''' whatever Label1 then holds.
    ''' </summary>
    Protected Sub btnDisplayQuery_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDisplayQuery.Click
        Dim adjustAmount As Decimal
        Dim whereAmount As Decimal
        ' If either amount fails to parse, empty text included, the preview panel is hidden and
        ' Label1 keeps its previous text.
        If Not Decimal.TryParse(txtAdjustAmount.Text, adjustAmount) OrElse Not Decimal.TryParse(txtWhereAmount.Text, whereAmount) Then
            pnlShowQuery.Visible = False
            Return
        End If
        ' The invariant culture always writes a dot as the decimal separator, so table H1 with 2.5
        ' and 10 gives Update [dbo].[H1] Set PM1 = PM1 + 2.5 Where PM1 < 10;. Doubling ']' keeps a
        ' name like a]b inside one bracketed identifier as [a]]b].
        Dim theCommand As String = "Update [dbo].[" & txtHardwareID.Text.Replace("]", "]]") & "] " & _
            "Set PM1 = PM1 + " & adjustAmount.ToString(CultureInfo.InvariantCulture) & " Where PM1 < " & whereAmount.ToString(CultureInfo.InvariantCulture) & ";"
        Label1.Text = theCommand
        pnlShowQuery.Visible = True
    End Sub

    Private Sub UpdateData()
        Dim theCommand As String = ""
        Dim dbConnection As New SqlConnection _
(ConfigurationManager.ConnectionStrings("evocodbConnectionString").ConnectionString)

        Dim cmd As New SqlCommand

        Try
            ' The button is disabled before the statement runs and stays disabled on success and
            ' on failure.
            btnRunQuery.Enabled = False
            ' The statement is read back from Label1, whose text survives the postback, so
            ' btnDisplayQuery must have run first.
            theCommand = Label1.Text

            cmd.CommandText = theCommand
            cmd.CommandType = CommandType.Text
            cmd.Connection = dbConnection

            dbConnection.Open()
            cmd.ExecuteNonQuery()
            cmd.Connection.Close()
            cmd.Dispose()
            dbConnection.Close()
            dbConnection.Dispose()
            Label1.Text = "Update Complete"
            btnRunQuery.Enabled = False
        Catch ex As Exception
            btnRunQuery.Enabled = False
            cmd.Connection.Close()
            cmd.Dispose()
            dbConnection.Close()
            dbConnection.Dispose()
            ' Putting the error in front of the old label text keeps the failed statement visible
            ' below it.
            Label1.Text = "<strong>Error:</strong> " & ex.Message & "<br />" & Label1.Text
        End Try


    End Sub

    Protected Sub btnRunQuery_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRunQuery.Click
        UpdateData()
    End Sub
End Class
