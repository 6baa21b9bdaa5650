' Stand-in for the outside BasicFrame BDPLite date picker, for local runs: a text box holding the
' date as yyyy-MM-dd, kept across postbacks and read back from the posted form.
Imports System.Collections.Specialized
Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace BasicFrame.WebControls

    Public Class BDPLite
        Inherits WebControl
        Implements IPostBackDataHandler

        'New Date (Date.MinValue) while no date is chosen
        Public Property SelectedDate As Date
            Get
                Return If(ViewState("SelectedDate") Is Nothing, New Date, CDate(ViewState("SelectedDate")))
            End Get
            Set(value As Date)
                ViewState("SelectedDate") = value
            End Set
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If Page IsNot Nothing Then Page.RegisterRequiresPostBack(Me)
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            Dim value As String = If(SelectedDate = New Date, "", SelectedDate.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture))
            writer.Write("<input type=""text"" id=""" & ClientID & """ name=""" & UniqueID & """ value=""" & value & """ placeholder=""yyyy-mm-dd""" &
                         If(CssClass <> "", " class=""" & HttpUtility.HtmlAttributeEncode(CssClass) & """", "") & " />")
        End Sub

        'an empty field clears the date; text that is not a date leaves it as it was
        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted As String = postCollection(UniqueID)
            If posted Is Nothing Then Return False
            Dim d As Date
            If posted.Trim() = "" Then
                d = New Date
            ElseIf Not Date.TryParseExact(posted.Trim(), "yyyy-MM-dd", CultureInfo.InvariantCulture, DateTimeStyles.None, d) AndAlso
                   Not Date.TryParse(posted.Trim(), CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then
                Return False
            End If
            If d.Date = SelectedDate.Date Then Return False
            SelectedDate = d.Date
            Return True
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

    End Class

End Namespace
