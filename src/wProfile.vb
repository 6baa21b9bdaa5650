Imports System.Web.Profile

'the profile of the site's users; Web.config names it as the profile's base
Public Class wProfile
    Inherits ProfileBase

    Public Shared Function GetProfile(ByVal username As String) As wProfile
        Return CType(Create(username), wProfile)
    End Function

    <SettingsAllowAnonymous(False), Global.System.Configuration.SettingsSerializeAs(Global.System.Configuration.SettingsSerializeAs.Xml)> _
    Public Overridable Property ProfileInfo() As ProfileInfo
        Get
            'a profile that was never saved starts with empty details
            If GetPropertyValue("ProfileInfo") Is Nothing Then
                SetPropertyValue("ProfileInfo", New ProfileInfo)
            End If
            Return CType(GetPropertyValue("ProfileInfo"), ProfileInfo)
        End Get
        Set(ByVal value As ProfileInfo)
            SetPropertyValue("ProfileInfo", value)
        End Set
    End Property

    'the pages change the details in place, which marks nothing as changed, so they are handed back before saving
    Public Overrides Sub Save()
        SetPropertyValue("ProfileInfo", ProfileInfo)
        MyBase.Save()
    End Sub

End Class

<Serializable()> _
Public Class ProfileInfo
    Public Property FirstName As String = ""
    Public Property LastName As String = ""
    Public Property Mobile As String = ""
    Public Property Telephone As String = ""
    Public Property Salutation As String = ""
    Public Property CompanyID As Integer
End Class
