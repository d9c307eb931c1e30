' Holds the page's helper objects as fields; each is created anew for every page instance, before
' the empty constructor body runs.
Imports Cylaza.Mediware.CAS.Domain
Imports Cylaza.Mediware.CAS.Core
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Class OP_ParameterSettings
    Inherits System.Web.UI.Page

    Dim _SettingsBLL As New SettingsBLL()
    Dim _HospSettingDto As New HospitalSettingsDto()
    Dim _registrationBLL As New RegistrationBLL()
    Dim _genFun As New GenFunction()

    Public Sub New()
    End Sub

End Class
