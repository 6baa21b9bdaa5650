' On load, calls Functions.AssignElasticIP with the script timeout raised to its maximum, then
' restores the previous timeout.
Imports System.Data.SqlClient


Public Class ElasticIP
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim oldTimeout As Integer = Server.ScriptTimeout
        Server.ScriptTimeout = Integer.MaxValue

        Functions.AssignElasticIP()

        Server.ScriptTimeout = oldTimeout
    End Sub

End Class
