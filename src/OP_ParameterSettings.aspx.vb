' Saves the outpatient parameter screen for the head-office code held in Session("HoCode"). The
' save handler copies every control on the page into one OpParamDto. Most checkboxes become
' "Y"/"N" flags, and most typed text has its single quotes stripped. It also fills an ApplogDto
' that describes the change for the audit log. It then checks whether parameter data already
' exists for that head office: with none it inserts a new record, and otherwise it updates the
' existing one. The outcome is reported through a client-side ShowError call.
Imports Cylaza.Mediware.CAS.Core
Imports System.Data
Imports System.Web.UI

Partial Public Class OP_ParameterSettings
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Builds the whole parameter record from the posted form in one pass, then runs one validation
    ''' check and chooses insert or update. Nothing is saved until every field has been read, so an
    ''' exception while reading a control or a session value inside the Try goes to the Catch and
    ''' neither save method is called.
    ''' </summary>
    Protected Sub btnSave_ServerClick(sender As Object, e As EventArgs) Handles btnSave.ServerClick
        Dim _addparam As New OpParamDto
        Dim _AppUserAction As New ApplogDto
        ' Fetched before the Try block, so a missing HoCode session value or a failure in
        ' GetParamData is not handled by this method's Catch. Only its row count is used later:
        ' zero rows means no parameters exist yet for this head office.
        Dim oDT As DataTable = _registrationBLL.GetParamData(Session("HoCode").ToString())
        ' Holds the parsed minimum date of birth; it keeps Date's default value unless
        ' ConvertToDate assigns it.
        Dim mindobd As Date
        Try
            _addparam.OPC_INSCARDPATH = txtinspath.Value
            _addparam.PDC_DESC = txtobregproc.Value
            ' Besides setting the flag, this enables or disables the first-character textbox for
            ' the page rendered back, so the box follows the dropdown after the postback.
            If ddlcharinpat.Value = "Y" Then
                _addparam.OPC_CHAR = "Y"
                txtfirstchar.Disabled = False
            Else
                _addparam.OPC_CHAR = "N"
                txtfirstchar.Disabled = True
            End If
            ' Read whether or not OPC_CHAR is "Y", so a value left in the box is still stored when
            ' the option is off. Single quotes are removed here and in most typed fields below:
            ' input O'Neil is stored as ONeil.
            _addparam.OPC_FIRST = txtfirstchar.Value.Replace("'", "")
            _addparam.OPC_OUCODE = hdnoutlet.Value
            _addparam.OPC_BILLOUTLET = hdnprocorderoutlet.Value.Replace("'", "")
            _addparam.OPC_BILLOUTLET = hdnprocorderoutlet.Value.Replace("'", "")

            _addparam.opc_billcounter = hdnconsultbillingcounter.Value.Replace("'", "")

            If chkrefallow.Checked Then
                _addparam.mhc_retassamebilltype = "Y"
            Else
                _addparam.mhc_retassamebilltype = "N"
            End If

            _addparam.opc_docstopalertinterval = txtappointmentstopreq.Value.Replace("'", "")

            If chksepcashcounter.Checked Then
                _addparam.opc_sep_cashcollection = "Y"
            Else
                _addparam.opc_sep_cashcollection = "N"
            End If


            _addparam.OPC_ISSUNEW = ddlissuedfiledetails.Value.Replace("'", "")
            _addparam.OPN_REGFEE = txtregistrationfee.Value.Replace("'", "")
            _addparam.OPN_RENFEE = txtregrenewalfee.Value.Replace("'", "")
            _addparam.OPN_RENPRD = txtrenewalperiod.Value.Replace("'", "")
            ' Only "D" and "M" are mapped; any other dropdown value leaves OPC_RENTYPE at whatever
            ' a new OpParamDto holds by default.
            If ddlregrenewperiod.Value = "D" Then
                _addparam.OPC_RENTYPE = "D"
            ElseIf ddlregrenewperiod.Value = "M" Then
                _addparam.OPC_RENTYPE = "M"
            End If
            _addparam.OPN_ADVFEE = txtadvbookingfee.Value.Replace("'", "")
            _addparam.OPN_SPLFEE = txtspecialfee.Value.Replace("'", "")
            _addparam.opc_obproccode = hdnobregproc.Value.Replace("'", "")

            If chkuserwscashclose.Checked Then
                _addparam.MHC_USERWISECASHCLOSE = "Y"
            Else
                _addparam.MHC_USERWISECASHCLOSE = "N"
            End If

            ' The serial-number fields are copied as typed, minus single quotes; no numeric check
            ' is made here.
            _addparam.OPN_LAOPNO = txtpatno.Value.Replace("'", "")
            _addparam.OPN_VSNO = txtvisitno.Value.Replace("'", "")
            _addparam.OPN_MLC = txtmlcno.Value.Replace("'", "")
            _addparam.OPN_ADVBOOK = txtadvbookno.Value.Replace("'", "")
            _addparam.OPN_PETTYNO = txtpettycashno.Value.Replace("'", "")
            _addparam.bl_code = hdnbillserial.Value.Replace("'", "")
            ' This is the flag tested by the pharmacy-code validation just before saving.
            If chkpharmacybillfrconsole.Checked Then
                _addparam.OPC_PHBILLADD = "Y"
            Else
                _addparam.OPC_PHBILLADD = "N"
            End If


            _addparam.OPC_PHOUTLET = hdnpharmacyoutlet.Value.Replace("'", "")
            _addparam.OPC_PHCOUNTER = hdnpharmacycounter.Value.Replace("'", "")

            '******* Bill Header******** start
            _addparam.OPC_BILLSL = ddlbillserialtype.Value
            ' The bill header section keeps its billing outlet and counter in members of its own,
            ' apart from the procedure order outlet and the consultation billing counter.
            _addparam.OPC_BILLHDROUTLET = hdnbillingoutlet.Value.Replace("'", "")
            _addparam.OPC_BILLHDRCOUNTER = hdnbillingcounter.Value.Replace("'", "")
            ' Each of the four payment-type checkboxes becomes its own independent flag, so any
            ' combination, including none, is saved.
            If chkcash.Checked Then
                _addparam.CNC_CASHTYPE = "Y"
            Else
                _addparam.CNC_CASHTYPE = "N"
            End If
            If chkcredit.Checked Then
                _addparam.CNC_CREDITTYPE = "Y"
            Else
                _addparam.CNC_CREDITTYPE = "N"
            End If
            If chkcompli.Checked Then
                _addparam.CNC_COMPLITYPE = "Y"
            Else
                _addparam.CNC_COMPLITYPE = "N"
            End If
            If chkopcredit.Checked Then
                _addparam.CNC_OPCREDITTYPE = "Y"
            Else
                _addparam.CNC_OPCREDITTYPE = "N"
            End If
            _addparam.hoc_creditcardexpdt = ddlcreditexpiry.Value
            If chkallvisitchkdinconsole.Checked Then
                _addparam.OPC_ALLVISITSEL_CONSOLIDATE = "Y"
            Else
                _addparam.OPC_ALLVISITSEL_CONSOLIDATE = "N"
            End If


            _addparam.OPC_LISTALL = ddllistallhelp.Value
            _addparam.OPN_HOLIDAY = ddlweeklyholiday.Value
            _addparam.OPC_PATNOGENMODE = ddlpatgeneratemode.Value
            If chkcollectcharttakebyissu.Checked Then
                _addparam.OPC_TAKENUSERREQ = "Y"
            Else
                _addparam.OPC_TAKENUSERREQ = "N"
            End If
            _addparam.OPN_BACKDAYS = txtbackdateediting.Value.Replace("'", "")
            ' ddlEditmode is read through SelectedValue, while most selections on this page are
            ' read through Value.
            _addparam.OPC_BACKDAYSEDITMODE = ddlEditmode.SelectedValue
            If chkenableautochartout.Checked Then
                _addparam.OPC_AUTOCHAROUT = "Y"
            Else
                _addparam.OPC_AUTOCHAROUT = "N"
            End If
            _addparam.OPC_OPRECORD = ddlkeeprecrdas.Value
            If chkchartwisepatient.Checked Then
                _addparam.OPC_CHARTROOMWISE = "Y"
            Else
                _addparam.OPC_CHARTROOMWISE = "N"
            End If
            If chkdisccategoryforBill.Checked Then
                _addparam.OPC_ACCEPTDISCOUNTCATEGORY = "Y"
            Else
                _addparam.OPC_ACCEPTDISCOUNTCATEGORY = "N"
            End If
            If chkdiscauthoforBill.Checked Then
                _addparam.OPC_ACCEPTAUTHORITY = "Y"
            Else
                _addparam.OPC_ACCEPTAUTHORITY = "N"
            End If
            _addparam.OPC_FOREIGNSCCODE = hdnforiegnerscheme.Value

            If chkrefwithreqonly.Checked Then
                _addparam.OPC_REFUNDWITHREQ = "Y"
            Else
                _addparam.OPC_REFUNDWITHREQ = "N"
            End If
            _addparam.OPC_MARKMESSAGE = ddlconfirmsginissufile.Value
            If chkdocattachinconsole.Checked Then
                _addparam.OPC_DOCATTACH_CONSOLIDATE = "Y"
            Else
                _addparam.OPC_DOCATTACH_CONSOLIDATE = "N"
            End If

            If chkdepostgbankreq.Checked Then
                _addparam.MHC_DEPOSITBANKREQ = "Y"
            Else
                _addparam.MHC_DEPOSITBANKREQ = "N"
            End If
            _addparam.OPC_TOKEN_CHK = ddlappomnttype.Value
            _addparam.OPC_VISIT_GRACEMINUTES = txtblockappotmntbefore.Value.Replace("'", "")
            _addparam.OPN_LASTVISIT = txtprevsbookvisitdetlfrm.Value.Replace("'", "")
            _addparam.opc_appointmentsms = ddlappbookigsms.Value
            If chkgeneratemrdserial.Checked Then
                _addparam.OPC_MRDYEARLYSERNO_REQ = "Y"
            Else
                _addparam.OPC_MRDYEARLYSERNO_REQ = "N"
            End If
            If chkresetmrdyearly.Checked Then
                _addparam.OPC_RESETMRDYEARLYSERNO = "Y"
            Else
                _addparam.OPC_RESETMRDYEARLYSERNO = "N"
            End If

            If chkincltyp2patientinissufile.Checked Then
                _addparam.opc_issfiletype2 = "Y"
            Else
                _addparam.opc_issfiletype2 = "N"
            End If
            _addparam.OPC_REGVISIT = ddlcomplvisitatreg.Value
            _addparam.OPC_NATION = hidtxtnationality.Value.Replace("'", "")
            _addparam.opc_patinfofromcardreader = ddlregwithemiratescard.Value
            If chkregionmandatory.Checked Then
                _addparam.OPC_REGREQ_NEWREG = "Y"
            Else
                _addparam.OPC_REGREQ_NEWREG = "N"
            End If
            If chkmobmandatory.Checked Then
                _addparam.OPC_MOBILEREQ_NEWREG = "Y"
            Else
                _addparam.OPC_MOBILEREQ_NEWREG = "N"
            End If

            _addparam.OPN_CROSSCONSULTDAYS = txtcrosconsultgracedays.Value

            ' The checkbox state is written into the hidden field first and the DTO reads it back
            ' from there, so the hidden field carries the same Y/N value when the page is rendered
            ' again.
            If chkpatientphoto.Checked Then
                hdnpatphoto.Value = "Y"
            Else
                hdnpatphoto.Value = "N"
            End If

            _addparam.OPC_SHOWIMAGE = hdnpatphoto.Value

            _addparam.OPC_PTCODE = ddlgeneralpattype.Value
            ' Only "C" and "U" are mapped; with no radio button selected, SelectedValue is an
            ' empty string and OPC_NEWREGTYPE keeps its default.
            If rdRegtype.SelectedValue = "C" Then
                _addparam.OPC_NEWREGTYPE = "C"
            ElseIf rdRegtype.SelectedValue = "U" Then
                _addparam.OPC_NEWREGTYPE = "U"
            End If
            If chkautodobcalc.Checked Then
                _addparam.DOB_AUTOCAL = "Y"
            Else
                _addparam.DOB_AUTOCAL = "N"
            End If

            _addparam.OPN_SENCITIZEN_AGELIMIT = txtseniorcitizagelimit.Value
            _addparam.OPC_SENCITIZEN_PTCODE = hdnsenrcitiztype.Value

            '* Admission Parameter
            If chknamesplitinregscreen.Checked Then
                _addparam.OPC_PATNAMESPLIT = "Y"
            Else
                _addparam.OPC_PATNAMESPLIT = "N"
            End If
            If chkdocwiseregrenewal.Checked Then
                _addparam.mhc_docwiseregren = "Y"
            Else
                _addparam.mhc_docwiseregren = "N"
            End If

            ' Overwrites the OPC_REGVISIT set earlier from the same dropdown: "Y" stays "Y", and
            ' any other value, including an empty one, becomes "N".
            If ddlcomplvisitatreg.Value = "Y" Then
                _addparam.OPC_REGVISIT = "Y"
            Else
                _addparam.OPC_REGVISIT = "N"
            End If

            If ddlblockvstadmittpatient.Value = "Y" Then
                _addparam.OPC_ADMISSCHK = "Y"
            Else
                _addparam.OPC_ADMISSCHK = "N"
            End If
            If chkpassreqforregandvisit.Checked Then
                _addparam.OPC_PASSREQ = "Y"
            Else
                _addparam.OPC_PASSREQ = "N"
            End If
            ' The minimum date of birth is parsed as day/month/year, so 05/03/1990 means 5 March
            ' 1990. Whatever mindobd holds after the call goes into OPD_MINDOB.
            _genFun.ConvertToDate(txtminimumdob.Value, mindobd, "dd/MM/yyyy")
            _addparam.OPD_MINDOB = mindobd

            If chkpassreqforsavingconsole.Checked Then
                _addparam.OPC_PASSREQ_CONSOLIDATE = "Y"
            Else
                _addparam.OPC_PASSREQ_CONSOLIDATE = "N"
            End If
            ' These service codes come from hidden fields and are stored as they are, without the
            ' quote stripping applied to the typed fields.
            _addparam.OPC_REGCODE = hdnregistration.Value
            _addparam.OPC_CONCODE = hdnconsultation.Value
            _addparam.OPC_RENCODE = hdnregrenewal.Value
            _addparam.OPC_ADVCODE = hdnadvbooking.Value
            _addparam.OPC_SPLCODE = hdnspecial.Value
            _addparam.OPC_MLCCODE = hdnmlc.Value
            _addparam.OPC_CROSSCODE = hdncrossconsultation.Value
            _addparam.OPC_ZEROBILLPDCODE = hdnzeroamtconsolebillproc.Value
            If chkrecordprint.Checked Then
                _addparam.OPC_RECPRINT = "Y"
            Else
                _addparam.OPC_RECPRINT = "N"
            End If
            If chkbarcodeprint.Checked Then
                _addparam.OPC_BARCODEPRINT = "Y"
            Else
                _addparam.OPC_BARCODEPRINT = "N"
            End If
            If chkbillprint.Checked Then
                _addparam.OPC_BILLPRINT = "Y"
            Else
                _addparam.OPC_BILLPRINT = "N"
            End If
            If chkbillpreprint.Checked Then
                _addparam.OPC_PREPRINT = "Y"
            Else
                _addparam.OPC_PREPRINT = "N"
            End If

            ' Printer ports and the forward and backward skip counts are passed as typed, with no
            ' quote stripping or numeric check.
            _addparam.OPC_BILLPORT = txtbillport.Value
            _addparam.OPC_RECPORT = txtrecordport.Value
            _addparam.OPC_BARCODEPORT = txtbarcodeport.Value


            _addparam.OPN_FORWARD = txtbillfwdskiping.Value
            _addparam.OPN_BILLFORWARD = txtopbillfwdskipping.Value
            _addparam.OPN_FORWREC = txtrecordfwdskipping.Value
            _addparam.STICKER_FW = txtstickerfwdskipping.Value

            _addparam.OPN_BACKWARD = txtbillbkwdskipping.Value
            _addparam.OPN_BILLBACKWARD = txtopbillbkwdskipping.Value
            _addparam.OPN_BACKREC = txtrecordbkwdskipping.Value
            _addparam.STICKER_BW = txtstickerbkwdskipping.Value

            If chkstickerprint.Checked Then
                _addparam.OPC_CARD_REGSCREEN = "Y"
            Else
                _addparam.OPC_CARD_REGSCREEN = "N"
            End If
            If chkrecordpreprint.Checked Then
                _addparam.OPC_PREREC = "Y"
            Else
                _addparam.OPC_PREREC = "N"
            End If
            If chkstickerpreprint.Checked Then
                _addparam.OPC_PRINT = "Y"
            Else
                _addparam.OPC_PRINT = "N"
            End If
            If chkbarcodeinregscreen.Checked Then
                _addparam.OPC_BARCODE_REGSCREEN = "Y"
            Else
                _addparam.OPC_BARCODE_REGSCREEN = "N"
            End If
            If chkopcreditaccptonvisit.Checked Then
                _addparam.OPC_VISITBASEDOPCREDIT = "Y"
            Else
                _addparam.OPC_VISITBASEDOPCREDIT = "N"
            End If
            _addparam.OPC_OPER = hdnoperationchrg.Value
            _addparam.OPC_THER = hdntheatrecharg.Value
            _addparam.OPC_ANEST = hdnanes1st.Value
            _addparam.OPC_ANEST2 = hdnanes2nd.Value
            ' hdnpharmacy must be non-empty when OPC_PHBILLADD is "Y", or the save is refused
            ' before either save method is called.
            _addparam.OPC_MEDCCODE = hdnpharmacy.Value
            _addparam.OPC_CHIEF = hdnchiefdoctr.Value
            _addparam.OPC_1STASST = hdn1stassistant.Value
            _addparam.OPC_2NDASST = hdn2ndassistant.Value
            _addparam.OPC_3RDASST = hdn3rdassistant.Value
            _addparam.OPC_GUEST = hdnguest.Value
            If chkavoidfee.Checked Then
                _addparam.OPC_DOCFEES = "Y"
            Else
                _addparam.OPC_DOCFEES = "N"
            End If

            If chktokenoverlimit.Checked Then
                _addparam.OPC_DOCVISIT = "Y"
            Else
                _addparam.OPC_DOCVISIT = "N"
            End If

            ' The dropdown's "N" choice is stored as an empty string, so no insurance pay mode is
            ' recorded; any other selection is stored as is.
            If ddlOpPayMode.SelectedValue = "N" Then
                _addparam.OPC_INSPAYMODE = ""
            Else
                _addparam.OPC_INSPAYMODE = ddlOpPayMode.SelectedValue
            End If

            If chkstaffintegration.Checked Then
                _addparam.OPC_PAYROLL = "Y"
            Else
                _addparam.OPC_PAYROLL = "N"
            End If
            _addparam.OPC_STAFFCRCOCODE = hdncreditaccforstaff.Value
            _addparam.OPC_STAFFSCCODE = hdnstaffscheme.Value

            If chkconsultfeemodi.Checked Then
                _addparam.OPC_MODIFYCONSULT = "Y"
            Else
                _addparam.OPC_MODIFYCONSULT = "N"
            End If
            If chkadvbookfee.Checked Then
                _addparam.OPC_MODIFYADVBOOK = "Y"
            Else
                _addparam.OPC_MODIFYADVBOOK = "N"
            End If
            If chkmodirateinbilling.Checked Then
                _addparam.OPC_MODIFYRATE_BILLING = "Y"
            Else
                _addparam.OPC_MODIFYRATE_BILLING = "N"
            End If
            If chkfeemarkconsultinvist.Checked Then
                _addparam.OPC_FEEMARKCONSULT = "Y"
            Else
                _addparam.OPC_FEEMARKCONSULT = "N"
            End If
            If chkregfeemodi.Checked Then
                _addparam.OPC_MODIFYADMFEES = "Y"
            Else
                _addparam.OPC_MODIFYADMFEES = "N"
            End If
            If chkspclfee.Checked Then
                _addparam.OPC_MODIFYSPLFEE = "Y"
            Else
                _addparam.OPC_MODIFYSPLFEE = "N"
            End If
            If chkmoditokeninvisit.Checked Then
                _addparam.OPC_TOKENENTRY = "Y"
            Else
                _addparam.OPC_TOKENENTRY = "N"
            End If


            If chkcptbsdselecbilling.Checked Then
                _addparam.opc_cptentryinbilling = "Y"
            Else
                _addparam.opc_cptentryinbilling = "N"
            End If


            ' OPC_INSCARDPATH was first filled from txtinspath near the top of the handler. This
            ' assignment replaces it with txtpath, and txtinspath's value is stored instead as the
            ' patient image path.
            _addparam.OPC_INSCARDPATH = txtpath.Value
            _addparam.OPC_INSCARDSAVEMODE = ddlinscardsavemode.Value
            _addparam.OPC_PATIENTIMAGEPATH = txtinspath.Value
            _addparam.opvisitclosedays = txtvisitclosedays.Value

            _addparam.OPC_PTBILLFEEBACK = ddlFeedback.Value

            ' Unlike the other text fields, single quotes here are doubled rather than removed, so
            ' input a'b is stored as a''b.
            _addparam.NationalIdFormat = txtNationalIDFormat.Value.Replace("'", "''")
            _addparam.MobileNumberFormat = txtMobileNoFormat.Value

            ' Audit entry for the change: type "Op Parameter", module "OP", action "M", dated
            ' today with no time part. It is attributed to the logged-in user as both the acting
            ' and the creating user. A missing UserCode session value throws here and is caught
            ' below, so nothing is saved.
            _AppUserAction.APC_TYPE = "Op Parameter"
            _AppUserAction.APC_MODULE = "OP"
            _AppUserAction.APC_ACTION = "M"
            _AppUserAction.APD_DATE = Today
            _AppUserAction.US_CODE = Session("UserCode").ToString()
            _AppUserAction.CREATED_US_CODE = Session("UserCode").ToString()
            _AppUserAction.apc_mhcode = Session("HoCode").ToString()

            If chkAdvanceRefundReq.Checked Then
                _addparam.AdvanceRefundWithRequest = "Y"
            Else
                _addparam.AdvanceRefundWithRequest = "N"
            End If
            ' IIf evaluates to Object; here it always yields the string "Y" or "N".
            _addparam.Opc_Rounding = IIf(chkEnableRound.Checked, "Y", "N")
            _addparam.Opc_Rndtype = ddlOpc_Rndtype.SelectedValue
            ' Val reads the leading number of the text and ignores the rest, and CInt rounds
            ' halves to even. So "2.5" gives 2, "3.5" gives 4, "7 units" gives 7, and an empty box
            ' gives 0. A value beyond Integer range throws and is caught below.
            _addparam.Opn_Round = CInt(Val(txtOpn_Round.Value))
            _addparam.OPC_BLOCKCONSOLBILLPEND = IIf(chkBlockConsolPend.Checked, "Y", "N")

            ' This is the only validation in the handler, and it runs after the whole DTO is
            ' built. It applies when pharmacy bills are added from the console but no pharmacy
            ' code is set in the OP surgery settings. The script then shows a warning, switches
            ' the client to the third tab and focuses the pharmacy box, and the handler returns
            ' without saving.
            If chkpharmacybillfrconsole.Checked Then
                If hdnpharmacy.Value = "" Then
                    _genFun.RunScript(Me, "ShowError('Warning','Please set Pharmacy in OP Surgery Setting');$('#hdntabid').val('third');Tabsetting();$('#txtpharmacy').focus();", False)
                    Exit Sub
                End If
            End If

            ' With no existing row for the head office, the parameters are created through
            ' GenerateParamData; otherwise SaveParamData is used. Both take the same DTO and audit
            ' entry, and a False result shows a generic error message with no reason.
            If oDT.Rows.Count = 0 Then
                If _registrationBLL.GenerateParamData(_addparam, _AppUserAction) Then
                    _genFun.RunScript(Me, "ShowError('Info','Data saved successfully');", False)
                Else
                    _genFun.RunScript(Me, "ShowError('Error','Data cannot be saved');", False)
                End If
            Else
                If _registrationBLL.SaveParamData(_addparam, _AppUserAction) Then
                    _genFun.RunScript(Me, "ShowError('Info','Data saved successfully');", False)
                Else
                    _genFun.RunScript(Me, "ShowError('Error','Data cannot be saved');", False)
                End If
            End If

        Catch ex As Exception
            ' The exception is only written to the log with the method name, message and requested
            ' URL. The user sees no message, and the built DTO is discarded unsaved.
            _genFun.AddToLogFile("Method : " + System.Reflection.MethodBase.GetCurrentMethod().Name + " , Exception: " + ex.Message + " Exception Path : " + System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try
    End Sub

End Class
