' Fills the general patient-type dropdown and then calls LoadData, only on the first request for
' the page. Postbacks skip both steps, so controls keep the values restored from view state.
Imports System
Imports Microsoft.Reporting.WebForms
Imports Cylaza.Mediware.CAS.Core.Parameter.Entities
Imports CylazaFx40.Mediware.CAS.Core
Imports CylazaFx40.Mediware.CAS.Core.Parameter.Entities
Imports CylazaFx40.Mediware.CAS.Domain
Imports CylazaFx40.Mediware.CAS.Domain.Util
Imports System.Web
Imports System.Web.Mail
Imports CylazaFx40.Mediware.CAS.App.Util

Partial Class OP_ParameterSettings
    Inherits System.Web.UI.Page

#Region "Public Properties"


    ''' <summary>
    ''' Casts the request's profile to DefaultProfile so the page gets typed access to it.
    ''' </summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile(), System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Context.ApplicationInstance(), ASP.global_asax)
        End Get
    End Property



#End Region

#Region "PageLoad"



    Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Re-binding on postback would rebuild the dropdown items and discard the user's
        ' selection. Calling patientType first means the list is filled before LoadData runs.
        If Not Page.IsPostBack Then
            patientType()
            LoadData()

        End If

    End Sub

#End Region

#Region "Load Patient Type"
    Sub patientType()
        Dim Pt_type As DataTable
        Pt_type = _registrationBLL.Getpatienttype("")

        ' If the lookup returns Nothing, the dropdown is left unbound.
        If (Not IsNothing(Pt_type)) Then
            ddlgeneralpattype.DataSource = Pt_type
            ' SelectedValue yields the PT_CODE of the chosen row, while users see its PTC_DESC
            ' text.
            ddlgeneralpattype.DataValueField = "PT_CODE"
            ddlgeneralpattype.DataTextField = "PTC_DESC"
            ddlgeneralpattype.DataBind()
        End If

    End Sub
#End Region

#Region "Control declaration"



#End Region

End Class
