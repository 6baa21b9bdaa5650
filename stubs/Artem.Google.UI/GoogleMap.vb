' Stand-in for the outside Artem.Google.UI map control, for local runs: Google's map service can't be
' reached here, so the map renders as plain HTML (centre or address, zoom, and a list of its markers).
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Artem.Google.UI

    Public Class GoogleMap
        Inherits WebControl

        Private ReadOnly _markers As New List(Of Marker)

        Public Property Zoom As Integer
            Get
                Return If(ViewState("Zoom") Is Nothing, 0, CInt(ViewState("Zoom")))
            End Get
            Set(value As Integer)
                ViewState("Zoom") = value
            End Set
        End Property

        Public Property Latitude As Double
            Get
                Return If(ViewState("Latitude") Is Nothing, 0, CDbl(ViewState("Latitude")))
            End Get
            Set(value As Double)
                ViewState("Latitude") = value
            End Set
        End Property

        Public Property Longitude As Double
            Get
                Return If(ViewState("Longitude") Is Nothing, 0, CDbl(ViewState("Longitude")))
            End Get
            Set(value As Double)
                ViewState("Longitude") = value
            End Set
        End Property

        Public Property Address As String
            Get
                Return If(CStr(ViewState("Address")), "")
            End Get
            Set(value As String)
                ViewState("Address") = value
            End Set
        End Property

        'markers are not kept across postbacks: the pages add them again each time
        Public ReadOnly Property Markers As List(Of Marker)
            Get
                Return _markers
            End Get
        End Property

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        ''' <summary>
        ''' Writes the centre, zoom and markers as plain HTML inside a div. The Artem control
        ''' instead emits script that draws an interactive Google map in the browser, so no map
        ''' appears and nothing loads Google's API here.
        ''' </summary>
        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim centre As String = If(Address <> "", Address,
                Latitude.ToString(CultureInfo.InvariantCulture) & ", " & Longitude.ToString(CultureInfo.InvariantCulture))
            writer.Write("<div class=""map-centre"">Map centre: " & HttpUtility.HtmlEncode(centre) & " (zoom " & Zoom & ")</div>")
            writer.Write("<ul class=""map-markers"">")
            For Each m As Marker In _markers
                writer.Write("<li class=""map-marker"">")
                If m.Icon.Url <> "" Then writer.Write("<img src=""" & HttpUtility.HtmlAttributeEncode(m.Icon.Url) & """ alt="""" /> ")
                writer.Write("<span class=""map-address"">" & HttpUtility.HtmlEncode(m.Address) & "</span>")
                writer.Write("<div class=""map-info"">" & m.Info & "</div></li>")
            Next
            writer.Write("</ul>")
        End Sub

    End Class

    Public Class Marker
        Public Property Address As String = ""
        'HTML shown for the marker
        Public Property Info As String = ""
        Public Property Icon As New MarkerIcon
    End Class

    Public Class MarkerIcon
        Public Property Url As String = ""
    End Class

End Namespace
