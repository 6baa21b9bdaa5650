' Stand-in for the outside MKB TimePicker control, for local runs: two number boxes for the hour
' (UniqueID$Hour) and minute (UniqueID$Minute), kept across postbacks and read back from the posted form.
Imports System.Collections.Specialized
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace MKB.TimePicker

    Public Class TimeSelector
        Inherits WebControl
        Implements IPostBackDataHandler

        Public Property Hour As Integer
            Get
                Return If(ViewState("Hour") Is Nothing, 0, CInt(ViewState("Hour")))
            End Get
            Set(value As Integer)
                ViewState("Hour") = value
            End Set
        End Property

        Public Property Minute As Integer
            Get
                Return If(ViewState("Minute") Is Nothing, 0, CInt(ViewState("Minute")))
            End Get
            Set(value As Integer)
                ViewState("Minute") = value
            End Set
        End Property

        'the inputs are named UniqueID$Hour / $Minute, so ask the page to hand the posted form over
        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If Page IsNot Nothing Then Page.RegisterRequiresPostBack(Me)
        End Sub

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Span
            End Get
        End Property

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.Write(Box("Hour", Hour, 23) & ":" & Box("Minute", Minute, 59))
        End Sub

        Private Function Box(part As String, value As Integer, max As Integer) As String
            Return "<input type=""number"" min=""0"" max=""" & max & """ size=""2"" id=""" & ClientID & "_" & part &
                   """ name=""" & UniqueID & "$" & part & """ value=""" & value.ToString("00") & """ />"
        End Function

        'values out of range or not numbers leave the time as it was
        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim h, m As Integer
            Dim changed As Boolean = False
            If Integer.TryParse(postCollection(UniqueID & "$Hour"), h) AndAlso h >= 0 AndAlso h <= 23 AndAlso h <> Hour Then Hour = h : changed = True
            If Integer.TryParse(postCollection(UniqueID & "$Minute"), m) AndAlso m >= 0 AndAlso m <= 59 AndAlso m <> Minute Then Minute = m : changed = True
            Return changed
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

    End Class

End Namespace
