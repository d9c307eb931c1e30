Option Strict On
Option Explicit On


Partial Public Class OP_ParameterSettings

    '''<summary>
    '''divPatientTitle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divPatientTitle As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''hdntabid control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntabid As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ScriptManager1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ScriptManager1 As Global.System.Web.UI.ScriptManager

    '''<summary>
    '''ddlcharinpat control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlcharinpat As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''txtfirstchar control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtfirstchar As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtoutlet control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtoutlet As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnoutlet control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnoutlet As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtprocorderoutlet control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtprocorderoutlet As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnprocorderoutlet control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnprocorderoutlet As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtconsultbillingcounter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtconsultbillingcounter As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnconsultbillingcounter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnconsultbillingcounter As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''chkrefallow control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkrefallow As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtappointmentstopreq control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtappointmentstopreq As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''chksepcashcounter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chksepcashcounter As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''ddlissuedfiledetails control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlissuedfiledetails As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''txtvisitclosedays control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtvisitclosedays As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtNationalIDFormat control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtNationalIDFormat As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtMobileNoFormat control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtMobileNoFormat As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtregistrationfee control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtregistrationfee As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtregrenewalfee control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtregrenewalfee As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtrenewalperiod control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtrenewalperiod As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlregrenewperiod control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlregrenewperiod As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''txtadvbookingfee control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtadvbookingfee As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtspecialfee control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtspecialfee As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtobregproc control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtobregproc As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnobregproc control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnobregproc As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''chkuserwscashclose control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkuserwscashclose As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtpatno control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtpatno As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtvisitno control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtvisitno As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtmlcno control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtmlcno As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtadvbookno control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtadvbookno As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtpettycashno control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtpettycashno As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtbillserial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtbillserial As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnbillserial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnbillserial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''chkpharmacybillfrconsole control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkpharmacybillfrconsole As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtpharmacyoutlet control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtpharmacyoutlet As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnpharmacyoutlet control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnpharmacyoutlet As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtpharmacycounter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtpharmacycounter As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnpharmacycounter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnpharmacycounter As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddlbillserialtype control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlbillserialtype As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''txtbillingoutlet control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtbillingoutlet As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnbillingoutlet control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnbillingoutlet As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtbillingcounter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtbillingcounter As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnbillingcounter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnbillingcounter As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''chkcash control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkcash As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkcredit control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkcredit As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkcompli control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkcompli As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkopcredit control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkopcredit As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''ddlcreditexpiry control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlcreditexpiry As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''chkallvisitchkdinconsole control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkallvisitchkdinconsole As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''ddllistallhelp control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddllistallhelp As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''chkAdvanceRefundReq control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkAdvanceRefundReq As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkBlockConsolPend control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkBlockConsolPend As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''ddlweeklyholiday control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlweeklyholiday As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''ddlpatgeneratemode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlpatgeneratemode As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''chkcollectcharttakebyissu control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkcollectcharttakebyissu As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtbackdateediting control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtbackdateediting As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlEditmode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlEditmode As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''chkenableautochartout control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkenableautochartout As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''ddlkeeprecrdas control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlkeeprecrdas As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''chkchartwisepatient control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkchartwisepatient As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkdisccategoryforBill control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkdisccategoryforBill As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkdiscauthoforBill control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkdiscauthoforBill As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtforiegnerscheme control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtforiegnerscheme As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnforiegnerscheme control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnforiegnerscheme As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''chkrefwithreqonly control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkrefwithreqonly As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''ddlconfirmsginissufile control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlconfirmsginissufile As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''chkdocattachinconsole control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkdocattachinconsole As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkpassreqforsavingconsole control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkpassreqforsavingconsole As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkdepostgbankreq control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkdepostgbankreq As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''ddlFeedback control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlFeedback As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''ddlappomnttype control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlappomnttype As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''txtblockappotmntbefore control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtblockappotmntbefore As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtprevsbookvisitdetlfrm control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtprevsbookvisitdetlfrm As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlappbookigsms control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlappbookigsms As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''chkgeneratemrdserial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkgeneratemrdserial As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkresetmrdyearly control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkresetmrdyearly As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
End Class
