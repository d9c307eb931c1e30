#Region "Class Imports"
Imports CylazaFx40.Sysatro.CAS.Domain
Imports CylazaFx40.Sysatro.CAS.Core
Imports System.IO
Imports System
Imports System.Data
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web
Imports System.Math
Imports System.Web.UI.HtmlControls
#End Region

Partial Class OP_ParameterSettings
    Inherits System.Web.UI.Page
#Region "To LoadData"
    ''' <summary>
    ''' Fills the page controls from four sources: the branch's parameter row (Session "HoCode"),
    ''' the counter's sub-row (Session "OpCounter"), the card-expiry row, and the branch's user-wise
    ''' cash-close row. Flags are stored as text such as "Y" or "N". Any failure stops loading at
    ''' that point and is handled by the Catch.
    ''' </summary>
    Sub LoadData()
        ' This one Try also covers the card-expiry and cash-close lookups after the branch block.
        ' A throw while filling any branch field therefore also leaves the counter fields, the
        ' expiry list and the cash-close box unloaded.
        Try
            ' Session("HoCode") must be set. If it is missing, ToString throws, the Catch logs it
            ' and no field is filled. Reading a column the result does not have also throws,
            ' because DataRow.Item raises ArgumentException, and loading stops at that field.
            Dim dtParamData As DataTable = _registrationBLL.GetParamData(Session("HoCode").ToString)
            ' Only the first row is read. With no rows every branch-level field keeps its markup
            ' default, but the card-expiry and cash-closing lookups after End If still run.
            If dtParamData.Rows.Count > 0 Then

                ' A null column arrives as "" because DBNull.ToString() returns an empty string.
                ' The same holds for every text and hidden field filled this way below.
                txtfirstchar.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_FIRST").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_FIRST").ToString())
                ' Descriptions such as OUC_DESC are columns of v_op_parameter itself, so no
                ' separate lookup runs for them. The help lookup page answers with
                ' code|description, which matches this split between the hidden code and the
                ' visible description.
                txtoutlet.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OUC_DESC").ToString()) = True, "", dtParamData.Rows(0).Item("OUC_DESC").ToString())
                ' Each hidden field holds the code behind the description shown in the text box
                ' before it.
                hdnoutlet.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_OUCODE").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_OUCODE").ToString())
                ' The billing counter is a column of the branch's view row, distinct from the
                ' session counter whose settings load later from mst_counter. Its help list reads
                ' mst_counter filtered by branch.
                txtconsultbillingcounter.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("CNC_DESC").ToString()) = True, "", dtParamData.Rows(0).Item("CNC_DESC").ToString())
                hdnconsultbillingcounter.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("opc_billcounter").ToString()) = True, "", dtParamData.Rows(0).Item("opc_billcounter").ToString())
                ' The help list for this outlet reads mst_billoutlet, where the bcc_ columns
                ' supply the BCC_DESC description shown here.
                txtprocorderoutlet.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("BCC_DESC").ToString()) = True, "", dtParamData.Rows(0).Item("BCC_DESC").ToString())
                hdnprocorderoutlet.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("opc_billoutlet").ToString()) = True, "", dtParamData.Rows(0).Item("opc_billoutlet").ToString())
                ' Each fee becomes text through the column value's own ToString. A numeric value
                ' therefore follows the current thread culture, so 150.5 shows as "150,5" under a
                ' culture with a comma decimal.
                txtregistrationfee.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPN_REGFEE").ToString()) = True, "", dtParamData.Rows(0).Item("OPN_REGFEE").ToString())
                txtregrenewalfee.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPN_RENFEE").ToString()) = True, "", dtParamData.Rows(0).Item("OPN_RENFEE").ToString())
                txtadvbookingfee.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPN_ADVFEE").ToString()) = True, "", dtParamData.Rows(0).Item("OPN_ADVFEE").ToString())
                txtspecialfee.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPN_SPLFEE").ToString()) = True, "", dtParamData.Rows(0).Item("OPN_SPLFEE").ToString())
                ' PDC_DESC is the procedure description the view joins in. On save, OtherColumns
                ' keeps PDC_DESC out of op_parameter, so only opc_obproccode is stored.
                txtobregproc.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("PDC_DESC").ToString()) = True, "", dtParamData.Rows(0).Item("PDC_DESC").ToString())
                hdnobregproc.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("opc_obproccode").ToString()) = True, "", dtParamData.Rows(0).Item("opc_obproccode").ToString())
                ' The renewal period number is shown as stored. Its unit comes from OPC_RENTYPE,
                ' which is loaded into ddlregrenewperiod below.
                txtrenewalperiod.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPN_RENPRD").ToString()) = True, "", dtParamData.Rows(0).Item("OPN_RENPRD").ToString())
                ' The number fields from here to the petty cash box are shown as stored, with no
                ' check that they hold numbers. An empty column gives an empty box, not 0.
                txtpatno.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPN_LAOPNO").ToString()) = True, "", dtParamData.Rows(0).Item("OPN_LAOPNO").ToString())
                txtvisitno.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPN_VSNO").ToString()) = True, "", dtParamData.Rows(0).Item("OPN_VSNO").ToString())
                txtmlcno.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPN_MLC").ToString()) = True, "", dtParamData.Rows(0).Item("OPN_MLC").ToString())
                txtadvbookno.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPN_ADVBOOK").ToString()) = True, "", dtParamData.Rows(0).Item("OPN_ADVBOOK").ToString())
                txtpettycashno.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPN_PETTYNO").ToString()) = True, "", dtParamData.Rows(0).Item("OPN_PETTYNO").ToString())
                txtappointmentstopreq.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("opc_docstopalertinterval").ToString()) = True, "", dtParamData.Rows(0).Item("opc_docstopalertinterval").ToString())
                ' Save writes this setting from the DTO member opvisitclosedays, which
                ' RenamedColumns maps to opn_visitclosedays, the column read here.
                txtvisitclosedays.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPN_VISITCLOSEDAYS").ToString()) = True, "", dtParamData.Rows(0).Item("OPN_VISITCLOSEDAYS").ToString())

                ' These two skip the IIf wrapper, but a null column still gives "".
                txtNationalIDFormat.Value() = dtParamData.Rows(0).Item("OPC_NATIONALIDFORMAT").ToString()
                ' These two formats are saved through the DTO members NationalIdFormat and
                ' MobileNumberFormat. RenamedColumns maps those to opc_nationalidformat and
                ' opc_mobilenoformat, the columns read here.
                txtMobileNoFormat.Value() = dtParamData.Rows(0).Item("OPC_MOBILENOFORMAT").ToString()


                ' Any value other than "M", including null or empty, selects "D".
                If dtParamData.Rows(0).Item("OPC_RENTYPE").ToString() = "M" Then
                    ddlregrenewperiod.Value = "M"
                Else
                    ddlregrenewperiod.Value = "D"
                End If


                ' Only "Y" enables the first-character box. A disabled HTML input is not posted
                ' with the form, so while this setting is off the loaded prefix is not submitted.
                If dtParamData.Rows(0).Item("OPC_CHAR").ToString() = "Y" Then
                    ddlcharinpat.Value = "Y"
                    txtfirstchar.Disabled() = False
                Else
                    ddlcharinpat.Value = "N"
                    txtfirstchar.Disabled() = True
                End If

                ' Each two-way flag like this one unticks on anything but "Y", including null.
                ' Every reload therefore replaces whatever state the box had before.
                If dtParamData.Rows(0).Item("mhc_retassamebilltype").ToString() = "Y" Then
                    chkrefallow.Checked() = True
                Else
                    chkrefallow.Checked() = False
                End If
                ' OPC_CARD_REGSCREEN drives chkstickerprint, while OPC_PRINT further down drives
                ' chkstickerpreprint. The two boxes come from different columns.
                If dtParamData.Rows(0).Item("OPC_CARD_REGSCREEN").ToString() = "Y" Then
                    chkstickerprint.Checked() = True
                Else
                    chkstickerprint.Checked() = False
                End If

                ' Only "Y", "N" and "A" are mapped. With no Else, any other stored value leaves
                ' the list at the selection it already had. The other dropdowns and boxes below
                ' that have no Else follow the same rule.
                If dtParamData.Rows(0).Item("opc_issunew").ToString() = "Y" Then
                    ddlissuedfiledetails.Value = "Y"
                ElseIf dtParamData.Rows(0).Item("opc_issunew").ToString() = "N" Then
                    ddlissuedfiledetails.Value = "N"
                ElseIf dtParamData.Rows(0).Item("opc_issunew").ToString() = "A" Then
                    ddlissuedfiledetails.Value = "A"
                End If

                ' The boxes from here through the discount, refund and password flags all use the
                ' two-way "Y" rule, so null loads as unticked.
                If dtParamData.Rows(0).Item("opc_sep_cashcollection").ToString = "Y" Then
                    chksepcashcounter.Checked() = True
                Else
                    chksepcashcounter.Checked() = False
                End If
                If dtParamData.Rows(0).Item("MHC_DEPOSITBANKREQ").ToString = "Y" Then
                    chkdepostgbankreq.Checked() = True
                Else
                    chkdepostgbankreq.Checked() = False
                End If

                ' The back-date days box is filled before the edit mode on the next statement. If
                ' that mode throws, this box still keeps its loaded value.
                txtbackdateediting.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPN_BACKDAYS").ToString()) = True, "", dtParamData.Rows(0).Item("OPN_BACKDAYS").ToString())
                ' SelectedValue on a DropDownList throws ArgumentOutOfRangeException when the list
                ' has items and none of them match. A stored mode that is not in the list
                ' therefore ends in the Catch, and every later field stays unloaded.
                ddlEditmode.SelectedValue = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_BACKDAYSEDITMODE").ToString()) = True, "D", dtParamData.Rows(0).Item("OPC_BACKDAYSEDITMODE").ToString())
                If dtParamData.Rows(0).Item("OPC_ACCEPTDISCOUNTCATEGORY").ToString = "Y" Then
                    chkdisccategoryforBill.Checked() = True
                Else
                    chkdisccategoryforBill.Checked() = False
                End If
                If dtParamData.Rows(0).Item("OPC_ACCEPTAUTHORITY").ToString = "Y" Then
                    chkdiscauthoforBill.Checked() = True
                Else
                    chkdiscauthoforBill.Checked() = False
                End If
                ' OPC_REFUNDWITHREQ and MHC_ADVANCEREFUNDREQ, read further down, are separate
                ' columns with different load rules. This box is two-way, while
                ' chkAdvanceRefundReq may keep its earlier state.
                If dtParamData.Rows(0).Item("OPC_REFUNDWITHREQ").ToString = "Y" Then
                    chkrefwithreqonly.Checked() = True
                Else
                    chkrefwithreqonly.Checked() = False
                End If
                ' OPC_PASSREQ_CONSOLIDATE here and OPC_PASSREQ two blocks down are separate
                ' columns that drive separate boxes.
                If dtParamData.Rows(0).Item("OPC_PASSREQ_CONSOLIDATE").ToString = "Y" Then
                    chkpassreqforsavingconsole.Checked() = True
                Else
                    chkpassreqforsavingconsole.Checked() = False
                End If

                ' OPC_PATNAMESPLIT is read into chknamesplitinregscreen three times in this
                ' method. The row does not change between reads, so the later reads set the same
                ' state again.
                If dtParamData.Rows(0).Item("OPC_PATNAMESPLIT").ToString = "Y" Then
                    chknamesplitinregscreen.Checked() = True
                Else
                    chknamesplitinregscreen.Checked() = False
                End If
                If dtParamData.Rows(0).Item("OPC_PASSREQ").ToString = "Y" Then
                    chkpassreqforregandvisit.Checked() = True
                Else
                    chkpassreqforregandvisit.Checked() = False
                End If

                If dtParamData.Rows(0).Item("OPC_AUTOCHAROUT").ToString = "Y" Then
                    chkenableautochartout.Checked() = True
                Else
                    chkenableautochartout.Checked() = False
                End If

                If dtParamData.Rows(0).Item("OPC_DOCATTACH_CONSOLIDATE").ToString = "Y" Then
                    chkdocattachinconsole.Checked() = True
                Else
                    chkdocattachinconsole.Checked() = False
                End If

                ' The general patient type is held in the list only as its code, with no
                ' description pair. A null column gives "" here.
                ddlgeneralpattype.Value = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_PTCODE").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_PTCODE").ToString())
                txtseniorcitizagelimit.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPN_SENCITIZEN_AGELIMIT").ToString()) = True, "", dtParamData.Rows(0).Item("OPN_SENCITIZEN_AGELIMIT").ToString())
                ' Unlike the general patient type above, the senior citizen patient type uses a
                ' text and hidden pair: the description in the box, the code in the hidden field.
                txtsenrcitiztype.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_SENCITIZEN_PTCODEDesc").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_SENCITIZEN_PTCODEDesc").ToString())
                hdnsenrcitiztype.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_SENCITIZEN_PTCODE").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_SENCITIZEN_PTCODE").ToString())

                txtforiegnerscheme.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_FOREIGNSCCODEDesc").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_FOREIGNSCCODEDesc").ToString())
                hdnforiegnerscheme.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_FOREIGNSCCODE").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_FOREIGNSCCODE").ToString())

                ' Stored text "1" to "7" is copied straight to the list. Any other value,
                ' including null, leaves the current selection.
                If dtParamData.Rows(0).Item("opn_holiday").ToString() = "1" Then
                    ddlweeklyholiday.Value = "1"
                ElseIf dtParamData.Rows(0).Item("opn_holiday").ToString() = "2" Then
                    ddlweeklyholiday.Value = "2"
                ElseIf dtParamData.Rows(0).Item("opn_holiday").ToString() = "3" Then
                    ddlweeklyholiday.Value = "3"
                ElseIf dtParamData.Rows(0).Item("opn_holiday").ToString() = "4" Then
                    ddlweeklyholiday.Value = "4"
                ElseIf dtParamData.Rows(0).Item("opn_holiday").ToString() = "5" Then
                    ddlweeklyholiday.Value = "5"
                ElseIf dtParamData.Rows(0).Item("opn_holiday").ToString() = "6" Then
                    ddlweeklyholiday.Value = "6"
                ElseIf dtParamData.Rows(0).Item("opn_holiday").ToString() = "7" Then
                    ddlweeklyholiday.Value = "7"
                End If

                ' Patient number generation has four mapped modes. Any other stored value keeps
                ' the list's current choice, under the no-Else rule noted earlier.
                If dtParamData.Rows(0).Item("opc_patnogenmode").ToString() = "D" Then
                    ddlpatgeneratemode.Value = "D"
                ElseIf dtParamData.Rows(0).Item("opc_patnogenmode").ToString() = "M" Then
                    ddlpatgeneratemode.Value = "M"
                ElseIf dtParamData.Rows(0).Item("opc_patnogenmode").ToString() = "A" Then
                    ddlpatgeneratemode.Value = "A"
                ElseIf dtParamData.Rows(0).Item("opc_patnogenmode").ToString() = "S" Then
                    ddlpatgeneratemode.Value = "S"
                End If


                If dtParamData.Rows(0).Item("opc_oprecord").ToString() = "C" Then
                    ddlkeeprecrdas.Value = "C"
                ElseIf dtParamData.Rows(0).Item("opc_oprecord").ToString() = "F" Then
                    ddlkeeprecrdas.Value = "F"
                End If
                ' A value other than "Y" or "N" leaves the box unchanged rather than unticked.
                If dtParamData.Rows(0).Item("opc_chartroomwise").ToString() = "Y" Then
                    chkchartwisepatient.Checked = True
                ElseIf dtParamData.Rows(0).Item("opc_chartroomwise").ToString() = "N" Then
                    chkchartwisepatient.Checked = False
                End If

                If dtParamData.Rows(0).Item("opc_markmessage").ToString() = "Y" Then
                    ddlconfirmsginissufile.Value = "Y"
                ElseIf dtParamData.Rows(0).Item("opc_markmessage").ToString() = "N" Then
                    ddlconfirmsginissufile.Value = "N"
                End If

                ' Like chkchartwisepatient, this box changes only for "Y" or "N". A null column
                ' leaves its earlier state.
                If dtParamData.Rows(0).Item("opc_takenuserreq").ToString() = "Y" Then
                    chkcollectcharttakebyissu.Checked = True
                ElseIf dtParamData.Rows(0).Item("opc_takenuserreq").ToString = "N" Then
                    chkcollectcharttakebyissu.Checked = False
                End If
                txtblockappotmntbefore.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("opc_visit_graceminutes").ToString()) = True, "", dtParamData.Rows(0).Item("opc_visit_graceminutes").ToString())
                ' The grace minutes above and the previous-visit value here are copied as stored
                ' text, with no check that they are numbers.
                txtprevsbookvisitdetlfrm.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("opn_lastvisit").ToString()) = True, "", dtParamData.Rows(0).Item("opn_lastvisit").ToString())

                ' The appointment type maps a third value, "T", besides "Y" and "N". The SMS list
                ' below likewise maps "Y", "R" and "N".
                If dtParamData.Rows(0).Item("opc_token_chk").ToString = "Y" Then
                    ddlappomnttype.Value = "Y"
                ElseIf dtParamData.Rows(0).Item("opc_token_chk").ToString = "T" Then
                    ddlappomnttype.Value = "T"
                ElseIf dtParamData.Rows(0).Item("opc_token_chk").ToString = "N" Then
                    ddlappomnttype.Value = "N"
                End If
                If dtParamData.Rows(0).Item("opc_appointmentsms").ToString = "Y" Then
                    ddlappbookigsms.Value = "Y"
                ElseIf dtParamData.Rows(0).Item("opc_appointmentsms").ToString = "R" Then
                    ddlappbookigsms.Value = "R"
                ElseIf dtParamData.Rows(0).Item("opc_appointmentsms").ToString = "N" Then
                    ddlappbookigsms.Value = "N"
                End If
                ' The MRD serial flag and its yearly reset are separate columns loaded
                ' independently. Nothing here stops reset from loading ticked while the serial
                ' flag is unticked.
                If dtParamData.Rows(0).Item("opc_mrdyearlyserno_req").ToString = "Y" Then
                    chkgeneratemrdserial.Checked() = True
                Else
                    chkgeneratemrdserial.Checked() = False
                End If
                If dtParamData.Rows(0).Item("opc_resetmrdyearlyserno").ToString = "Y" Then
                    chkresetmrdyearly.Checked() = True
                Else
                    chkresetmrdyearly.Checked() = False
                End If

                If dtParamData.Rows(0).Item("opc_issfiletype2").ToString = "Y" Then
                    chkincltyp2patientinissufile.Checked() = True
                ElseIf dtParamData.Rows(0).Item("opc_issfiletype2").ToString = "N" Then
                    ' With no Else, a null opc_issfiletype2 keeps whatever state the box had when
                    ' LoadData began.
                    chkincltyp2patientinissufile.Checked() = False
                End If

                txtdefaultnationality.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("opc_nation").ToString()) = True, "", dtParamData.Rows(0).Item("opc_nation").ToString())
                ' One nationality column fills both the visible box and its hidden partner.
                hidtxtnationality.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("opc_nation").ToString()) = True, "", dtParamData.Rows(0).Item("opc_nation").ToString())

                If dtParamData.Rows(0).Item("DOB_AUTOCAL").ToString = "Y" Then
                    chkautodobcalc.Checked() = True
                Else
                    chkautodobcalc.Checked() = False
                End If

                ' This second read of OPC_PATNAMESPLIT repeats the state already set.
                If dtParamData.Rows(0).Item("OPC_PATNAMESPLIT").ToString = "Y" Then
                    chknamesplitinregscreen.Checked() = True
                Else
                    chknamesplitinregscreen.Checked() = False
                End If
                ' Any value but "Y", including null, puts "N" in the list, so this list never
                ' keeps an earlier selection.
                If dtParamData.Rows(0).Item("OPC_ADMISSCHK").ToString = "Y" Then
                    ddlblockvstadmittpatient.Value = "Y"
                Else
                    ddlblockvstadmittpatient.Value = "N"
                End If
                If dtParamData.Rows(0).Item("OPC_INSPAYMODE").ToString = "O" Then
                    ' Anything other than "O" or "R", including null, selects "N". The list must
                    ' contain all three values, or SelectedValue throws and loading stops.
                    ddlOpPayMode.SelectedValue = "O"
                ElseIf dtParamData.Rows(0).Item("OPC_INSPAYMODE").ToString = "R" Then
                    ddlOpPayMode.SelectedValue = "R"
                Else
                    ddlOpPayMode.SelectedValue = "N"
                End If
                If dtParamData.Rows(0).Item("opc_regvisit").ToString = "Y" Then
                    ddlcomplvisitatreg.Value = "Y"
                ElseIf dtParamData.Rows(0).Item("opc_regvisit").ToString = "N" Then
                    ddlcomplvisitatreg.Value = "N"
                End If

                ' Six charge codes follow as text and hidden pairs. Each Desc column is the
                ' description the view gives for the code column of the same stem, for example
                ' OPC_REGCODEDesc for OPC_REGCODE.
                txtregistration.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_REGCODEDesc").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_REGCODEDesc").ToString())
                hdnregistration.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_REGCODE").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_REGCODE").ToString())
                txtconsultation.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_CONCODEDesc").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_CONCODEDesc").ToString())
                hdnconsultation.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_CONCODE").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_CONCODE").ToString())
                txtregrenewal.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_RENCODEDesc").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_RENCODEDesc").ToString())
                hdnregrenewal.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_RENCODE").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_RENCODE").ToString())
                txtadvbooking.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_ADVCODEDesc").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_ADVCODEDesc").ToString())
                hdnadvbooking.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_ADVCODE").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_ADVCODE").ToString())
                txtspecial.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_SPLCODEDesc").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_SPLCODEDesc").ToString())
                hdnspecial.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_SPLCODE").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_SPLCODE").ToString())
                txtmlc.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_MLCCODEDesc").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_MLCCODEDesc").ToString())
                hdnmlc.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_MLCCODE").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_MLCCODE").ToString())

                txtcrossconsultation.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_CROSSCODEDesc").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_CROSSCODEDesc").ToString())
                hdncrossconsultation.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_CROSSCODE").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_CROSSCODE").ToString())

                ' The hidden field keeps the raw OPC_SHOWIMAGE text. The photo box below is ticked
                ' only when that text is exactly "Y".
                hdnpatphoto.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_SHOWIMAGE").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_SHOWIMAGE").ToString())

                ' chkbillprint and chkopbillprint are both driven by OPC_BILLPRINT, so they always
                ' load equal.
                If dtParamData.Rows(0).Item("OPC_BILLPRINT").ToString() = "Y" Then
                    chkbillprint.Checked() = True
                Else
                    chkbillprint.Checked() = False
                End If
                If dtParamData.Rows(0).Item("OPC_BILLPRINT").ToString() = "Y" Then
                    chkopbillprint.Checked() = True
                Else
                    chkopbillprint.Checked() = False
                End If

                If dtParamData.Rows(0).Item("OPC_SHOWIMAGE").ToString() = "Y" Then
                    chkpatientphoto.Checked() = True
                Else
                    chkpatientphoto.Checked() = False
                End If

                txtcrosconsultgracedays.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPN_CROSSCONSULTDAYS").ToString()) = True, "", dtParamData.Rows(0).Item("OPN_CROSSCONSULTDAYS").ToString())

                If dtParamData.Rows(0).Item("OPC_PREREC").ToString() = "Y" Then
                    chkrecordpreprint.Checked() = True
                Else
                    chkrecordpreprint.Checked() = False
                End If
                If dtParamData.Rows(0).Item("OPC_RECPRINT").ToString() = "Y" Then
                    chkrecordprint.Checked() = True
                Else
                    chkrecordprint.Checked() = False
                End If
                ' When there is no exact-case match, column lookup by name falls back to a
                ' case-insensitive one. So "opc_prerec" reads the same OPC_PREREC column as above
                ' and sets chkrecordpreprint to the same value again.
                If dtParamData.Rows(0).Item("opc_prerec").ToString() = "Y" Then
                    chkrecordpreprint.Checked() = True
                Else
                    chkrecordpreprint.Checked() = False
                End If
                ' Barcode printing, sticker pre-printing and the registration-screen barcode flag
                ' are three separate columns, each using the two-way "Y" rule.
                If dtParamData.Rows(0).Item("OPC_BARCODEPRINT").ToString() = "Y" Then
                    chkbarcodeprint.Checked() = True
                Else
                    chkbarcodeprint.Checked() = False
                End If
                If dtParamData.Rows(0).Item("OPC_PRINT").ToString() = "Y" Then
                    chkstickerpreprint.Checked() = True
                Else
                    chkstickerpreprint.Checked() = False
                End If

                If dtParamData.Rows(0).Item("OPC_BARCODE_REGSCREEN").ToString() = "Y" Then
                    chkbarcodeinregscreen.Checked() = True
                Else
                    chkbarcodeinregscreen.Checked() = False
                End If
                ' The barcode port is assigned here and again, from the same column, next to the
                ' other ports further down.
                txtbarcodeport.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_BARCODEPORT").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_BARCODEPORT").ToString())
                ' Here the hidden code is set before its description box. The order has no effect,
                ' because neither assignment reads the other.
                hdnzeroamtconsolebillproc.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("opc_zerobillpdcode").ToString()) = True, "", dtParamData.Rows(0).Item("opc_zerobillpdcode").ToString())
                txtzeroamtconsolebillproc.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("opc_zerobillpdcodeDesc").ToString()) = True, "", dtParamData.Rows(0).Item("opc_zerobillpdcodeDesc").ToString())
                ' The theatre, operation and pharmacy charge codes use the same text and hidden
                ' pairing as the charge codes above.
                txttheatrecharg.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_THERDesc").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_THERDesc").ToString())
                hdntheatrecharg.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_THER").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_THER").ToString())
                txtoperationchrg.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_OPERDesc").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_OPERDesc").ToString())
                hdnoperationchrg.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_OPER").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_OPER").ToString())
                txtpharmacy.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_MEDCCODEDesc").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_MEDCCODEDesc").ToString())
                hdnpharmacy.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_MEDCCODE").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_MEDCCODE").ToString())
                ' The If operator evaluates only the chosen branch, so GetDateString is never
                ' called with DBNull. IIf, used on the other lines, evaluates both of its
                ' arguments.
                txtminimumdob.Value() = If(IsDBNull(dtParamData.Rows(0).Item("OPD_MINDOB")), "", _genFun.GetDateString(dtParamData.Rows(0).Item("OPD_MINDOB"), "dd/MM/yyyy"))
                ' Only "C" or "U" change the selection. Other values keep the current one.
                If dtParamData.Rows(0).Item("OPC_NEWREGTYPE").ToString() = "C" Then
                    rdRegtype.SelectedValue() = "C"
                End If
                If dtParamData.Rows(0).Item("OPC_NEWREGTYPE").ToString() = "U" Then
                    rdRegtype.SelectedValue() = "U"
                End If

                ' This third read of OPC_PATNAMESPLIT sets the same state once more.
                If dtParamData.Rows(0).Item("OPC_PATNAMESPLIT").ToString = "Y" Then
                    chknamesplitinregscreen.Checked() = True
                Else
                    chknamesplitinregscreen.Checked() = False
                End If

                If dtParamData.Rows(0).Item("mhc_docwiseregren").ToString = "Y" Then
                    chkdocwiseregrenewal.Checked() = True
                Else
                    chkdocwiseregrenewal.Checked() = False
                End If

                ' Any value but "Y" selects "N", so unlike the no-Else lists this one is always
                ' overwritten.
                If dtParamData.Rows(0).Item("opc_patinfofromcardreader").ToString = "Y" Then
                    ddlregwithemiratescard.Value = "Y"
                Else
                    ddlregwithemiratescard.Value = "N"
                End If


                ' The mobile and region mandatory flags for new registration each use the two-way
                ' "Y" rule.
                If dtParamData.Rows(0).Item("opc_mobilereq_newreg").ToString = "Y" Then
                    chkmobmandatory.Checked() = True
                Else
                    chkmobmandatory.Checked() = False
                End If

                If dtParamData.Rows(0).Item("opc_regreq_newreg").ToString = "Y" Then
                    chkregionmandatory.Checked() = True
                Else
                    chkregionmandatory.Checked() = False
                End If

                ' The OPC_CHIEF through OPC_ANEST2 codes each load as a description box plus a
                ' hidden code. The description comes from the column with the Desc suffix.
                txtchiefdoctr.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_CHIEFDesc").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_CHIEFDesc").ToString())
                hdnchiefdoctr.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_CHIEF").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_CHIEF").ToString())

                txtguest.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_GUESTDesc").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_GUESTDesc").ToString())
                hdnguest.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_GUEST").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_GUEST").ToString())
                txt1stassistant.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_1STASSTDesc").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_1STASSTDesc").ToString())
                hdn1stassistant.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_1STASST").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_1STASST").ToString())
                txt2ndassistant.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_2NDASSTDesc").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_2NDASSTDesc").ToString())
                hdn2ndassistant.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_2NDASST").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_2NDASST").ToString())

                txt3rdassistant.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_3RDASSTDesc").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_3RDASSTDesc").ToString())
                hdn3rdassistant.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_3RDASST").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_3RDASST").ToString())
                txtanes1st.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_ANESTDesc").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_ANESTDesc").ToString())
                hdnanes1st.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_ANEST").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_ANEST").ToString())
                txtanes2nd.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_ANEST2Desc").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_ANEST2Desc").ToString())
                hdnanes2nd.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_ANEST2").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_ANEST2").ToString())

                ' The six bill, OP bill and record skipping values and the two sticker ones are
                ' copied as text. An empty column gives an empty box, not 0.
                txtbillfwdskiping.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("opn_forward").ToString()) = True, "", dtParamData.Rows(0).Item("opn_forward").ToString())
                txtbillbkwdskipping.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("opn_backward").ToString()) = True, "", dtParamData.Rows(0).Item("opn_backward").ToString())
                txtopbillfwdskipping.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("opn_billforward").ToString()) = True, "", dtParamData.Rows(0).Item("opn_billforward").ToString())
                txtopbillbkwdskipping.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("opn_billbackward").ToString()) = True, "", dtParamData.Rows(0).Item("opn_billbackward").ToString())
                txtrecordfwdskipping.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("opn_forwrec").ToString()) = True, "", dtParamData.Rows(0).Item("opn_forwrec").ToString())
                txtrecordbkwdskipping.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("opn_backrec").ToString()) = True, "", dtParamData.Rows(0).Item("opn_backrec").ToString())
                txtstickerfwdskipping.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("sticker_fw").ToString()) = True, "", dtParamData.Rows(0).Item("sticker_fw").ToString())
                txtstickerbkwdskipping.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("sticker_bw").ToString()) = True, "", dtParamData.Rows(0).Item("sticker_bw").ToString())
                ' OPC_BILLPORT fills both the OP bill port box and the bill port box.
                txtopbillport.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_BILLPORT").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_BILLPORT").ToString())
                txtbillport.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_BILLPORT").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_BILLPORT").ToString())
                ' This second assignment of txtbarcodeport from OPC_BARCODEPORT writes the same
                ' text as before.
                txtbarcodeport.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_BARCODEPORT").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_BARCODEPORT").ToString())
                txtrecordport.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_RECPORT").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_RECPORT").ToString())

                ' OPC_DOCFEES drives chkavoidfee, and opc_docvisit drives chktokenoverlimit. Box
                ' and column names differ, so match them by these statements when changing either.
                If dtParamData.Rows(0).Item("OPC_DOCFEES").ToString() = "Y" Then
                    chkavoidfee.Checked() = True
                Else
                    chkavoidfee.Checked() = False
                End If
                If dtParamData.Rows(0).Item("OPC_VISITBASEDOPCREDIT").ToString() = "Y" Then
                    chkopcreditaccptonvisit.Checked() = True
                Else
                    chkopcreditaccptonvisit.Checked() = False
                End If
                If dtParamData.Rows(0).Item("opc_docvisit").ToString() = "Y" Then
                    chktokenoverlimit.Checked() = True
                Else
                    chktokenoverlimit.Checked() = False
                End If

                ' chkopbillpreprint and chkbillpreprint share OPC_PREPRINT and always load equal.
                If dtParamData.Rows(0).Item("OPC_PREPRINT").ToString() = "Y" Then
                    chkopbillpreprint.Checked() = True
                Else
                    chkopbillpreprint.Checked() = False
                End If

                If dtParamData.Rows(0).Item("OPC_PREPRINT").ToString() = "Y" Then
                    chkbillpreprint.Checked() = True
                Else
                    chkbillpreprint.Checked() = False
                End If

                ' OPC_PAYROLL drives chkstaffintegration. The staff credit account and staff
                ' scheme pairs below load whether or not it is ticked.
                If dtParamData.Rows(0).Item("OPC_PAYROLL").ToString() = "Y" Then
                    chkstaffintegration.Checked() = True
                Else
                    chkstaffintegration.Checked() = False
                End If

                ' Staff credit account and staff scheme load as Desc and code pairs. The mixed
                ' spellings, such as opc_staffsccodeDesc, need no care, because lookup by name
                ' ignores case when there is no exact match.
                txtcreditaccforstaff.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_STAFFCRCOCODEDesc").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_STAFFCRCOCODEDesc").ToString())
                hdncreditaccforstaff.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_STAFFCRCOCODE").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_STAFFCRCOCODE").ToString())

                txtstaffscheme.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("opc_staffsccodeDesc").ToString()) = True, "", dtParamData.Rows(0).Item("opc_staffsccodeDesc").ToString())
                hdnstaffscheme.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_STAFFSCCODE").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_STAFFSCCODE").ToString())

                ' This value does not last: txtinspath is reassigned from opc_patientimagepath
                ' further down. The insurance card path therefore shows here only if loading stops
                ' before that point.
                txtinspath.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_INSCARDPATH").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_INSCARDPATH").ToString())


                ' The fee-modification flags from here to the fee-mark box each use the two-way
                ' "Y" rule.
                If dtParamData.Rows(0).Item("OPC_MODIFYCONSULT").ToString() = "Y" Then
                    chkconsultfeemodi.Checked() = True
                Else
                    chkconsultfeemodi.Checked() = False
                End If

                If dtParamData.Rows(0).Item("OPC_MODIFYADVBOOK").ToString() = "Y" Then
                    chkadvbookfee.Checked() = True
                Else
                    chkadvbookfee.Checked() = False
                End If

                ' chkregfeemodi is driven by OPC_MODIFYADMFEES. Match this box and its column by
                ' this statement, not by their names.
                If dtParamData.Rows(0).Item("OPC_MODIFYADMFEES").ToString() = "Y" Then
                    chkregfeemodi.Checked() = True
                Else
                    chkregfeemodi.Checked() = False
                End If

                If dtParamData.Rows(0).Item("OPC_MODIFYSPLFEE").ToString() = "Y" Then
                    chkspclfee.Checked() = True
                Else
                    chkspclfee.Checked() = False
                End If
                If dtParamData.Rows(0).Item("OPC_MODIFYRATE_BILLING").ToString() = "Y" Then
                    chkmodirateinbilling.Checked() = True
                Else
                    chkmodirateinbilling.Checked() = False
                End If

                If dtParamData.Rows(0).Item("OPC_TOKENENTRY").ToString() = "Y" Then
                    chkmoditokeninvisit.Checked() = True
                Else
                    chkmoditokeninvisit.Checked() = False
                End If
                If dtParamData.Rows(0).Item("opc_feemarkconsult").ToString() = "Y" Then
                    chkfeemarkconsultinvist.Checked() = True
                Else
                    chkfeemarkconsultinvist.Checked() = False
                End If

                ' "opc_inscardpath" is the same column as OPC_INSCARDPATH, which was read into
                ' txtinspath above.
                txtpath.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("opc_inscardpath").ToString()) = True, "", dtParamData.Rows(0).Item("opc_inscardpath").ToString())

                ' Only "D" or "F" change the insurance card save mode. Anything else keeps the
                ' current choice.
                If dtParamData.Rows(0).Item("opc_inscardsavemode").ToString() = "D" Then
                    ddlinscardsavemode.Value = "D"
                ElseIf dtParamData.Rows(0).Item("opc_inscardsavemode").ToString() = "F" Then
                    ddlinscardsavemode.Value = "F"
                End If
                If dtParamData.Rows(0).Item("opc_cptentryinbilling").ToString() = "Y" Then
                    chkcptbsdselecbilling.Checked() = True
                Else
                    chkcptbsdselecbilling.Checked() = False
                End If
                ' This overwrites the value set from OPC_INSCARDPATH earlier, so txtinspath ends
                ' up showing the patient image path. The insurance card path stays visible only in
                ' txtpath.
                txtinspath.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("opc_patientimagepath").ToString()) = True, "", dtParamData.Rows(0).Item("opc_patientimagepath").ToString())

                ' The feedback list takes the stored value directly, with no mapping as the other
                ' lists have. A null column gives "".
                ddlFeedback.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("Opc_Ptbillfeeback").ToString()) = True, "", dtParamData.Rows(0).Item("Opc_Ptbillfeeback").ToString())


                ' Pharmacy, payment-type and bill-serial settings are keyed by both the branch and
                ' the session's counter. A counter with no row leaves those fields at their
                ' defaults. Both session values are passed as objects, without ToString.
                Dim dtParamSettingsSub As DataTable = _registrationBLL.GetParamDataSub(Session("HoCode"), Session("OpCounter"))

                ' If Session("OpCounter") is missing, it is bound as NULL and cnc_code = NULL
                ' matches no row. This block is then skipped and every counter field keeps its
                ' default.
                If dtParamSettingsSub.Rows.Count > 0 Then

                    ' The query selects phc_name in lower case, and PHC_NAME reaches it through
                    ' the case-insensitive lookup. A pharmacy code with no matching pharmacy gets
                    ' a null name from the LEFT JOIN, so the box is empty while the hidden field
                    ' still holds the code.
                    txtpharmacyoutlet.Value() = IIf(IsDBNull(dtParamSettingsSub.Rows(0).Item("PHC_NAME").ToString()) = True, "", dtParamSettingsSub.Rows(0).Item("PHC_NAME").ToString())
                    hdnpharmacyoutlet.Value() = IIf(IsDBNull(dtParamSettingsSub.Rows(0).Item("OPC_PHOUTLET").ToString()) = True, "", dtParamSettingsSub.Rows(0).Item("OPC_PHOUTLET").ToString())

                    ' The pharmacy counter works the same way: pcc_desc is null when OPC_PHCOUNTER
                    ' matches no pharmacy counter.
                    txtpharmacycounter.Value() = IIf(IsDBNull(dtParamSettingsSub.Rows(0).Item("PCC_DESC").ToString()) = True, "", dtParamSettingsSub.Rows(0).Item("PCC_DESC").ToString())
                    hdnpharmacycounter.Value() = IIf(IsDBNull(dtParamSettingsSub.Rows(0).Item("OPC_PHCOUNTER").ToString()) = True, "", dtParamSettingsSub.Rows(0).Item("OPC_PHCOUNTER").ToString())


                    ' OPC_PHOUTLET, OPC_PHCOUNTER, OPC_PHBILLADD, the four CNC_ payment types and
                    ' bl_code are the CounterColumns. Save writes them back to mst_counter for the
                    ' same session counter.
                    If dtParamSettingsSub.Rows(0).Item("OPC_PHBILLADD").ToString() = "Y" Then
                        chkpharmacybillfrconsole.Checked() = True
                    Else
                        chkpharmacybillfrconsole.Checked() = False
                    End If

                    ' The four payment-type boxes are independent, so any combination, including
                    ' none ticked, can load.
                    If dtParamSettingsSub.Rows(0).Item("CNC_CASHTYPE").ToString() = "Y" Then
                        chkcash.Checked() = True
                    Else
                        chkcash.Checked() = False
                    End If


                    If dtParamSettingsSub.Rows(0).Item("CNC_CREDITTYPE").ToString() = "Y" Then
                        chkcredit.Checked() = True
                    Else
                        chkcredit.Checked() = False
                    End If
                    If dtParamSettingsSub.Rows(0).Item("CNC_COMPLITYPE").ToString() = "Y" Then
                        chkcompli.Checked() = True
                    Else
                        chkcompli.Checked() = False
                    End If

                    If dtParamSettingsSub.Rows(0).Item("CNC_OPCREDITTYPE").ToString() = "Y" Then
                        chkopcredit.Checked() = True
                    Else
                        chkopcredit.Checked() = False
                    End If
                    ' The bill serial name comes from the LEFT JOIN on bl_code. An unmatched code
                    ' gives an empty box, while the code stays in the hidden field.
                    txtbillserial.Value() = IIf(IsDBNull(dtParamSettingsSub.Rows(0).Item("BLC_DESC").ToString()) = True, "", dtParamSettingsSub.Rows(0).Item("BLC_DESC").ToString())
                    hdnbillserial.Value() = IIf(IsDBNull(dtParamSettingsSub.Rows(0).Item("bl_code").ToString()) = True, "", dtParamSettingsSub.Rows(0).Item("bl_code").ToString())
                End If
                ' This sits outside the counter block, so it runs whether or not the counter has a
                ' row.
                If dtParamData.Rows(0).Item("opc_allvisitsel_consolidate").ToString = "Y" Then
                    chkallvisitchkdinconsole.Checked() = True
                Else
                    chkallvisitchkdinconsole.Checked() = False
                End If


                If dtParamData.Rows(0).Item("OPC_LISTALL").ToString = "Y" Then
                    ddllistallhelp.Value = "Y"
                Else
                    ddllistallhelp.Value = "N"
                End If
                ' The bill header outlet and counter are branch settings from the view row. They
                ' are separate from the session counter's pharmacy outlet and counter above.
                txtbillingoutlet.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_BILLHDROUTLETDesc").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_BILLHDROUTLETDesc").ToString())
                hdnbillingoutlet.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("opc_billhdroutlet").ToString()) = True, "", dtParamData.Rows(0).Item("opc_billhdroutlet").ToString())
                txtbillingcounter.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("OPC_BILLHDRCOUNTERDesc").ToString()) = True, "", dtParamData.Rows(0).Item("OPC_BILLHDRCOUNTERDesc").ToString())
                hdnbillingcounter.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("opc_billhdrcounter").ToString()) = True, "", dtParamData.Rows(0).Item("opc_billhdrcounter").ToString())

                ' OPC_BILLSL also decides below whether chkAdvanceRefundReq may be cleared, so
                ' changing its values affects that box too.
                If dtParamData.Rows(0).Item("OPC_BILLSL").ToString() = "C" Then
                    ddlbillserialtype.Value = "C"
                ElseIf dtParamData.Rows(0).Item("OPC_BILLSL").ToString() = "D" Then
                    ' Only "C" and "D" are mapped. With any other value the list keeps its choice,
                    ' and the advance refund box below can then be ticked but never cleared.
                    ddlbillserialtype.Value = "D"
                End If

                ' The IsDBNull test comes first and AndAlso stops there, so the late-bound
                ' comparison with "Y" never sees a null column. When the flag is not "Y", the box
                ' is cleared only if OPC_BILLSL is "D". For any other bill serial type it keeps
                ' the state it already had.
                If Not IsDBNull(dtParamData.Rows(0).Item("MHC_ADVANCEREFUNDREQ")) AndAlso dtParamData.Rows(0).Item("MHC_ADVANCEREFUNDREQ") = "Y" Then
                    ' The DTO member AdvanceRefundWithRequest is stored under
                    ' mhc_advancerefundreq, through RenamedColumns, which is the column read here.
                    chkAdvanceRefundReq.Checked() = True
                ElseIf dtParamData.Rows(0).Item("OPC_BILLSL").ToString() = "D" Then
                    ' Example: with MHC_ADVANCEREFUNDREQ null and OPC_BILLSL "C", neither branch
                    ' runs and the box keeps its earlier state. With OPC_BILLSL "D", it is
                    ' unticked.
                    chkAdvanceRefundReq.Checked() = False
                End If
                If dtParamData.Rows(0).Item("OPC_BLOCKCONSOLBILLPEND").ToString = "Y" Then
                    chkBlockConsolPend.Checked() = True
                Else
                    chkBlockConsolPend.Checked() = False
                End If
                ' IIf always evaluates both arguments. The inner IIf yields the column text, which
                ' is empty for a null column, and only an exact "Y" ticks the box.
                chkEnableRound.Checked = IIf(IIf(IsDBNull(dtParamData.Rows(0).Item("Opc_Rounding").ToString()) = True, "", dtParamData.Rows(0).Item("Opc_Rounding").ToString()) = "Y", True, False)
                ' The same throwing rule as ddlEditmode applies here. A rounding type with no
                ' matching list item stops loading, and the rounding amount below is then not
                ' filled.
                ddlOpc_Rndtype.SelectedValue = IIf(IsDBNull(dtParamData.Rows(0).Item("Opc_Rndtype").ToString()) = True, "", dtParamData.Rows(0).Item("Opc_Rndtype").ToString())
                ' The raw text lasts only until the zero test on the next statement rewrites it.
                ' Val("2.5abc") is 2.5, so text like that stays in full.
                txtOpn_Round.Value() = IIf(IsDBNull(dtParamData.Rows(0).Item("Opn_Round").ToString()) = True, "", dtParamData.Rows(0).Item("Opn_Round").ToString())


                ' Val reads the leading number and gives 0 for blank or non-numeric text. So "0",
                ' "0.00", "" and "abc" all leave the box empty, while "0.5" or "5" stay. A zero
                ' rounding amount is shown as blank, not as 0.
                txtOpn_Round.Value() = IIf(Val(txtOpn_Round.Value) = 0, "", txtOpn_Round.Value)
            End If


            ' This lookup takes no branch key. Only its first row is read, and only "Y", "N" or
            ' "H" change the expiry list.
            Dim dtParamuserCashClose As DataTable = _registrationBLL.GetUserCashClose
            ' With no hospital row, the expiry list keeps its default.
            If dtParamuserCashClose.Rows.Count > 0 Then
                ' GetUserCashClose selects this column, and Save writes one value to it on every
                ' hospital row, so after a save the first row holds the saved value.
                If dtParamuserCashClose.Rows(0).Item("hoc_creditcardexpdt").ToString() = "Y" Then
                    ddlcreditexpiry.Value = "Y"
                ElseIf dtParamuserCashClose.Rows(0).Item("hoc_creditcardexpdt").ToString() = "N" Then
                    ddlcreditexpiry.Value = "N"
                ElseIf dtParamuserCashClose.Rows(0).Item("hoc_creditcardexpdt").ToString() = "H" Then
                    ddlcreditexpiry.Value = "H"
                End If


            End If

            ' This lookup is keyed by branch. A value other than "Y" or "N" leaves the box as it
            ' was.
            Dim dtuserwscashclose As DataTable = _registrationBLL.GetUserCashCloseMultiHospital(Session("HoCode"))

            ' An unknown branch returns no row, and the box then keeps its default.
            If dtuserwscashclose.Rows.Count > 0 Then
                ' The query names this column in lower case, and the case-insensitive lookup
                ' described earlier finds it.
                If dtuserwscashclose.Rows(0).Item("MHC_USERWISECASHCLOSE").ToString() = "Y" Then
                    chkuserwscashclose.Checked = True
                ElseIf dtuserwscashclose.Rows(0).Item("MHC_USERWISECASHCLOSE").ToString() = "N" Then
                    chkuserwscashclose.Checked = False
                End If
            End If

        Catch ex As Exception
            ' The exception is logged with the method name, the message and the request URL, and
            ' then swallowed. The page renders with whatever fields were filled before the
            ' failure, and no error is shown.
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name() & " , Exception: " & ex.Message & " Exception Path : " & HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try
    End Sub

#End Region
End Class
