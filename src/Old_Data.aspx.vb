''' <summary>
''' Web page whose Timer1 ticks rebind GridView1, re-reading its bound data on each tick.
''' </summary>
Public Class Data
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        GridView1.DataBind()
    End Sub

End Class
