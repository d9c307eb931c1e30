Option Strict On
Option Explicit On


Partial Public Class OP_ParameterSettings
    Inherits System.Web.UI.Page

    '''<summary>
    '''chkincltyp2patientinissufile control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkincltyp2patientinissufile As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''ddlcomplvisitatreg control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlcomplvisitatreg As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''txtdefaultnationality control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtdefaultnationality As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdndefaultnationality control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdndefaultnationality As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidtxtnationality control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidtxtnationality As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddlregwithemiratescard control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlregwithemiratescard As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''chkregionmandatory control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkregionmandatory As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkmobmandatory control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkmobmandatory As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtcrosconsultgracedays control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtcrosconsultgracedays As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''chkpatientphoto control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkpatientphoto As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''hdnpatphoto control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnpatphoto As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddlgeneralpattype control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlgeneralpattype As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''hdngeneralpattype control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdngeneralpattype As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''rdRegtype control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents rdRegtype As Global.System.Web.UI.WebControls.RadioButtonList

    '''<summary>
    '''chkautodobcalc control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkautodobcalc As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''ddlOpPayMode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlOpPayMode As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''txtseniorcitizagelimit control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtseniorcitizagelimit As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtsenrcitiztype control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsenrcitiztype As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnsenrcitiztype control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnsenrcitiztype As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''chknamesplitinregscreen control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chknamesplitinregscreen As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkdocwiseregrenewal control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkdocwiseregrenewal As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''ddlblockvstadmittpatient control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlblockvstadmittpatient As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''chkpassreqforregandvisit control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkpassreqforregandvisit As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtminimumdob control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtminimumdob As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''tab_2_contents control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tab_2_contents As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''txtregistration control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtregistration As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnregistration control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnregistration As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtconsultation control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtconsultation As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnconsultation control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnconsultation As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtregrenewal control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtregrenewal As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnregrenewal control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnregrenewal As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtadvbooking control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtadvbooking As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnadvbooking control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnadvbooking As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtspecial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtspecial As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnspecial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnspecial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtmlc control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtmlc As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnmlc control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnmlc As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtcrossconsultation control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtcrossconsultation As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdncrossconsultation control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdncrossconsultation As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtzeroamtconsolebillproc control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtzeroamtconsolebillproc As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnzeroamtconsolebillproc control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnzeroamtconsolebillproc As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''chkbillprint control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkbillprint As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtbillport control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtbillport As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtbillfwdskiping control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtbillfwdskiping As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtbillbkwdskipping control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtbillbkwdskipping As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''chkbillpreprint control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkbillpreprint As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkopbillprint control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkopbillprint As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtopbillport control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtopbillport As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtopbillfwdskipping control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtopbillfwdskipping As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtopbillbkwdskipping control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtopbillbkwdskipping As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''chkopbillpreprint control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkopbillpreprint As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkrecordprint control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkrecordprint As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtrecordport control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtrecordport As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtrecordfwdskipping control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtrecordfwdskipping As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtrecordbkwdskipping control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtrecordbkwdskipping As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''chkrecordpreprint control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkrecordpreprint As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkstickerprint control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkstickerprint As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtstickerfwdskipping control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtstickerfwdskipping As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtstickerbkwdskipping control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtstickerbkwdskipping As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''chkstickerpreprint control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkstickerpreprint As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkbarcodeprint control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkbarcodeprint As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtbarcodeport control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtbarcodeport As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''chkbarcodeinregscreen control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkbarcodeinregscreen As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkavoidfee control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkavoidfee As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkopcreditaccptonvisit control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkopcreditaccptonvisit As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chktokenoverlimit control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chktokenoverlimit As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txttheatrecharg control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txttheatrecharg As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdntheatrecharg control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntheatrecharg As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtoperationchrg control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtoperationchrg As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnoperationchrg control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnoperationchrg As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtpharmacy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtpharmacy As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnpharmacy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnpharmacy As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtchiefdoctr control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtchiefdoctr As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnchiefdoctr control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnchiefdoctr As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtguest control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtguest As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnguest control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnguest As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txt1stassistant control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txt1stassistant As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdn1stassistant control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdn1stassistant As Global.System.Web.UI.HtmlControls.HtmlInputHidden

End Class
