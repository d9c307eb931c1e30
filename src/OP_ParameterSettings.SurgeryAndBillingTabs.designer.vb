Imports Cylaza.Sysatro.CAS.Domain
Imports Cylaza.Sysatro.CAS.Core
Imports System.Web

Partial Public Class OP_ParameterSettings
    Inherits System.Web.UI.Page

    Protected WithEvents txt2ndassistant As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents hdn2ndassistant As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txt3rdassistant As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents hdn3rdassistant As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtanes1st As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents hdnanes1st As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtanes2nd As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents hdnanes2nd As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents tab_3_contents As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents chkstaffintegration As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents txtcreditaccforstaff As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents hdncreditaccforstaff As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtstaffscheme As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents hdnstaffscheme As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents chkconsultfeemodi As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkregfeemodi As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkadvbookfee As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkspclfee As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkmodirateinbilling As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkmoditokeninvisit As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkfeemarkconsultinvist As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkcptbsdselecbilling As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkEnableRound As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents ddlOpc_Rndtype As Global.System.Web.UI.WebControls.DropDownList
    Protected WithEvents txtOpn_Round As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtpath As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents ddlinscardsavemode As Global.System.Web.UI.HtmlControls.HtmlSelect
    Protected WithEvents txtinspath As Global.System.Web.UI.HtmlControls.HtmlInputText
    ''' <summary>
    ''' HtmlButton reports its click on the server through the ServerClick event, which a Handles
    ''' btnSave.ServerClick clause can receive.
    ''' </summary>
    Protected WithEvents btnSave As Global.System.Web.UI.HtmlControls.HtmlButton
    Protected WithEvents Div1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Postbacks from inside this panel are partial. The full page lifecycle still runs on the
    ''' server, but only the panel's markup is sent back, so changes that code makes to controls
    ''' outside the panel never reach the browser.
    ''' </summary>
    Protected WithEvents UpdatePanel1 As Global.System.Web.UI.UpdatePanel
    ''' <summary>
    ''' A Web Forms page may hold only one server-side form. Every input declared above is posted
    ''' only if it sits inside this form in the markup.
    ''' </summary>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

End Class
