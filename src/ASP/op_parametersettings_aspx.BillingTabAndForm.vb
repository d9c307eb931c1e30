Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class op_parametersettings_aspx
    Inherits Global.OP_ParameterSettings

    ''' <summary>
    ''' Builds the checkbox and stores it in the page's chkmoditokeninvisit field before any other
    ''' setup, so page code can read its Checked state once the update panel's template has run.
    ''' Like the other checkboxes in this tab it carries tabindex 22, and equal positive tabindex
    ''' values are visited in document order. The order of AddParsedSubObject calls in
    ''' __BuildControl__control11 is therefore also the keyboard order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlchkmoditokeninvisit() As HtmlInputCheckBox
        Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
        chkmoditokeninvisit = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "chkmoditokeninvisit"
        CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chkmoditokeninvisit"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds chkfeemarkconsultinvist with the same attributes as chkmoditokeninvisit; only the
    ''' field, ID and Name differ. On postback its state is read from the posted form, and an
    ''' unticked HTML checkbox posts nothing, so an untouched box reads back as False.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlchkfeemarkconsultinvist() As HtmlInputCheckBox
        Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
        chkfeemarkconsultinvist = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "chkfeemarkconsultinvist"
        CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chkfeemarkconsultinvist"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds chkcptbsdselecbilling in the same field-first pattern. The field has to be assigned
    ''' here because the caller only adds the returned object to the control tree and never sets the
    ''' field itself.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlchkcptbsdselecbilling() As HtmlInputCheckBox
        Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
        chkcptbsdselecbilling = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "chkcptbsdselecbilling"
        CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chkcptbsdselecbilling"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds chkEnableRound. In __BuildControl__control11 it comes just before ddlOpc_Rndtype and
    ''' txtOpn_Round, so the checkbox, the rounding-type list and the rounding text box render as
    ''' one group in that order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlchkEnableRound() As HtmlInputCheckBox
        Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
        chkEnableRound = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "chkEnableRound"
        CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chkEnableRound"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
        Return ctrl
    End Function

    ''' <summary>
    ''' One list entry: the text "Normal" is shown and "N" is posted. SelectedValue returns Value,
    ''' so changing Text alone does not change what page code receives.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As ListItem
        Dim item As ListItem = New ListItem()
        item.Text = "Normal"
        item.Value = "N"
        Return item
    End Function

    ''' <summary>
    ''' Entry shown as "Backward" and posting "B"; second in the list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As ListItem
        Dim item As ListItem = New ListItem()
        item.Text = "Backward"
        item.Value = "B"
        Return item
    End Function

    ''' <summary>
    ''' Entry shown as "Forward" and posting "F"; third and last.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control69() As ListItem
        Dim item As ListItem = New ListItem()
        item.Text = "Forward"
        item.Value = "F"
        Return item
    End Function

    ''' <summary>
    ''' Fills the rounding-type list by adding Normal, Backward and Forward, in that order, to the
    ''' collection passed in. The add order is the display order. A DropDownList with nothing
    ''' selected renders its first item as selected, so "N" is what a fresh page shows and posts
    ''' unless page code picks another value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control66(ByVal __ctrl As ListItemCollection)
        Dim normalItem As ListItem = __BuildControl__control67()
        __ctrl.Add(normalItem)
        Dim backwardItem As ListItem = __BuildControl__control68()
        __ctrl.Add(backwardItem)
        Dim forwardItem As ListItem = __BuildControl__control69()
        __ctrl.Add(forwardItem)
    End Sub

    ''' <summary>
    ''' Builds ddlOpc_Rndtype as a DropDownList. Unlike the Html* controls in this tab it is a
    ''' WebControl, so ApplyStyleSheetSkin runs first to take any stylesheet-theme skin, and the
    ''' explicit 62 percent Width set afterwards overrides a skin width. Its items go straight into
    ''' ctrl.Items through __BuildControl__control66 rather than through AddParsedSubObject.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlOpc_Rndtype() As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddlOpc_Rndtype = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlOpc_Rndtype"
        Dim list As DropDownList = ctrl
        ' A Unit with UnitType.Percentage renders as a width of "62%", measured against the
        ' containing element.
        Dim listWidth As Unit = New Unit(62.0R, UnitType.Percentage)
        list.Width = listWidth
        __BuildControl__control66(ctrl.Items)
        Return ctrl
    End Function

    ''' <summary>
    ''' Text box for txtOpn_Round, right-aligned and 20 percent wide. No maxlength or key filter is
    ''' set here, so any text the user types is posted exactly as entered.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtOpn_Round() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtOpn_Round = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "txtOpn_Round"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "text-align: right; width: 20%")
        Return ctrl
    End Function

    ''' <summary>
    ''' Plain text box txtpath with the shared "textbox " class. The trailing space in the class
    ''' value is only a separator in an HTML class list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtpath() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtpath = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtpath"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
        Return ctrl
    End Function

    ''' <summary>
    ''' Entry posting "D" with the text "Databse " kept as written, trailing space included. The
    ''' posted value is "D" whatever the text says.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "D"
        item.Text = "Databse "
        Return item
    End Function

    ''' <summary>
    ''' Entry posting "F" with the text "Folder ".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "F"
        item.Text = "Folder "
        Return item
    End Function

    ''' <summary>
    ''' Builds ddlinscardsavemode as an HtmlSelect. AddParsedSubObject on an HtmlSelect puts
    ''' ListItem objects into its Items, so "D" is first and is the browser's default selection when
    ''' page code sets nothing. txtinspath follows it directly in the markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlinscardsavemode() As HtmlSelect
        Dim ctrl As HtmlSelect = New HtmlSelect()
        ddlinscardsavemode = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "ddlinscardsavemode"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "ddltext ")
        Dim databaseItem As ListItem = __BuildControl__control70()
        Dim folderItem As ListItem
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(databaseItem)
        folderItem = __BuildControl__control71()
        parser.AddParsedSubObject(folderItem)
        Return ctrl
    End Function

    ''' <summary>
    ''' txtinspath text box, built the same way as txtpath; it follows ddlinscardsavemode in
    ''' __BuildControl__control11.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtinspath() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtinspath = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtinspath"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds btnSave and stores it in the page field. With type "button" the browser does not
    ''' submit the form on its own when the button is clicked, so a postback happens only through a
    ''' click script attached to it. The accesskey "S" matches the "[Alt+S]" in its label, though
    ''' the modifier key a browser uses for access keys varies.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnSave() As HtmlButton
        Dim ctrl As HtmlButton = New HtmlButton()
        btnSave = ctrl
        ctrl.ID = "btnSave"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
        CType(ctrl, IAttributeAccessor).SetAttribute("accesskey", "S")
        ' The style value includes a line break and indentation; CSS treats that whitespace as a
        ' separator, so it still reads as a width of 100px and a height of 30px.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100px;" & vbCrLf & "                        height: 30px")
        Dim parser As IParserAccessor = ctrl
        ' The label is one literal child with line breaks around it; whitespace collapses when the
        ' button is rendered, so the visible text is "Save [Alt+S]".
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        Save [Alt+S]" & vbCrLf & "                    "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds Div1, a right-floated container with class ftr_btn that holds only the save button
    ''' between two whitespace literals. Because btnSave is built inside this method, and this
    ''' method runs inside the update panel template, btnSave is not assigned until that template is
    ''' instantiated.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDiv1() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Div1 = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "Div1"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: right;")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "ftr_btn")
        Dim saveButton As HtmlButton
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        saveButton = __BuildControlbtnSave()
        parser.AddParsedSubObject(saveButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the content of UpdatePanel1 when its template is instantiated. It walks the page
    ''' markup from top to bottom, adding a literal for each fixed stretch of markup and then the
    ''' next server control, so the order of calls here is the order of the rendered page. Each
    ''' control's builder also assigns that control's page field, which means none of these fields
    ''' are set until this method runs. The locals declared up front only hold each built control
    ''' until the AddParsedSubObject call that follows it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As Control)
        Dim ctlddlcharinpat As HtmlSelect
        Dim ctltxtappointmentstopreq As HtmlInputText
        Dim ctlchksepcashcounter As HtmlInputCheckBox
        Dim ctlddlissuedfiledetails As HtmlSelect
        Dim ctltxtvisitclosedays, ctltxtNationalIDFormat, ctltxtMobileNoFormat, ctltxtregistrationfee, ctltxtregrenewalfee, ctltxtrenewalperiod As HtmlInputText
        Dim ctlddlregrenewperiod As HtmlSelect
        Dim ctltxtfirstchar, ctltxtadvbookingfee, ctltxtspecialfee, ctltxtobregproc As HtmlInputText
        Dim ctlhdnobregproc As HtmlInputHidden
        Dim ctlchkuserwscashclose As HtmlInputCheckBox
        Dim ctltxtpatno, ctltxtvisitno, ctltxtmlcno, ctltxtadvbookno, ctltxtpettycashno, ctltxtoutlet, ctltxtbillserial As HtmlInputText
        Dim ctlhdnbillserial As HtmlInputHidden
        Dim ctlchkpharmacybillfrconsole As HtmlInputCheckBox
        Dim ctltxtpharmacyoutlet As HtmlInputText
        Dim ctlhdnpharmacyoutlet As HtmlInputHidden
        Dim ctltxtpharmacycounter As HtmlInputText
        Dim ctlhdnpharmacycounter As HtmlInputHidden
        Dim ctlddlbillserialtype As HtmlSelect
        Dim ctltxtbillingoutlet As HtmlInputText
        Dim ctlhdnbillingoutlet, ctlhdnoutlet As HtmlInputHidden
        Dim ctltxtbillingcounter As HtmlInputText
        Dim ctlhdnbillingcounter As HtmlInputHidden
        Dim ctlchkcash, ctlchkcredit, ctlchkcompli, ctlchkopcredit As HtmlInputCheckBox
        Dim ctlddlcreditexpiry As HtmlSelect
        Dim ctlchkallvisitchkdinconsole As HtmlInputCheckBox
        Dim ctlddllistallhelp As HtmlSelect
        Dim ctlchkAdvanceRefundReq As HtmlInputCheckBox
        Dim ctltxtprocorderoutlet As HtmlInputText
        Dim ctlchkBlockConsolPend As HtmlInputCheckBox
        Dim ctltab_2_contents, ctltab_3_contents As HtmlGenericControl
        Dim ctlchkstaffintegration As HtmlInputCheckBox
        Dim ctltxtcreditaccforstaff As HtmlInputText
        Dim ctlhdncreditaccforstaff As HtmlInputHidden
        Dim ctltxtstaffscheme As HtmlInputText
        Dim ctlhdnstaffscheme As HtmlInputHidden
        Dim ctlchkconsultfeemodi, ctlchkregfeemodi As HtmlInputCheckBox
        Dim ctlhdnprocorderoutlet As HtmlInputHidden
        Dim ctlchkadvbookfee, ctlchkspclfee, ctlchkmodirateinbilling, ctlchkmoditokeninvisit, ctlchkfeemarkconsultinvist, ctlchkcptbsdselecbilling, ctlchkEnableRound As HtmlInputCheckBox
        Dim ctlddlOpc_Rndtype As DropDownList
        Dim ctltxtOpn_Round, ctltxtpath, ctltxtconsultbillingcounter As HtmlInputText
        Dim ctlddlinscardsavemode As HtmlSelect
        Dim ctltxtinspath As HtmlInputText
        Dim ctlDiv1 As HtmlGenericControl
        Dim ctlhdnconsultbillingcounter As HtmlInputHidden
        Dim ctlchkrefallow As HtmlInputCheckBox
        Dim parser As IParserAccessor = __ctrl
        ' Each CreateResourceBasedLiteralControl call takes an offset and a length in this page's
        ' string resource, and the segments follow one another end to end. For example, 86631 +
        ' 3530 = 90161, which is the offset of the next call, and 90161 + 442 = 90603 is the one
        ' after that. Inserting markup means shifting every later offset, because a gap or overlap
        ' would emit the wrong text. The final True argument marks the segment as ASCII-only.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(86631, 3530, True))
        ctlddlcharinpat = __BuildControlddlcharinpat()
        parser.AddParsedSubObject(ctlddlcharinpat)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(90161, 442, True))
        ctltxtfirstchar = __BuildControltxtfirstchar()
        parser.AddParsedSubObject(ctltxtfirstchar)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(90603, 433, True))
        ctltxtoutlet = __BuildControltxtoutlet()
        parser.AddParsedSubObject(ctltxtoutlet)
        ' Whitespace-only literals keep each visible text box directly followed by its hidden
        ' companion field. The same text-then-hidden pairing recurs below for the order outlet,
        ' consult counter, bill serial, pharmacy and billing fields, and the staff fields.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        ctlhdnoutlet = __BuildControlhdnoutlet()
        parser.AddParsedSubObject(ctlhdnoutlet)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(91036, 498, True))
        ctltxtprocorderoutlet = __BuildControltxtprocorderoutlet()
        parser.AddParsedSubObject(ctltxtprocorderoutlet)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        ctlhdnprocorderoutlet = __BuildControlhdnprocorderoutlet()
        parser.AddParsedSubObject(ctlhdnprocorderoutlet)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(91534, 455, True))
        ctltxtconsultbillingcounter = __BuildControltxtconsultbillingcounter()
        parser.AddParsedSubObject(ctltxtconsultbillingcounter)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        ctlhdnconsultbillingcounter = __BuildControlhdnconsultbillingcounter()
        parser.AddParsedSubObject(ctlhdnconsultbillingcounter)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(91989, 463, True))
        ctlchkrefallow = __BuildControlchkrefallow()
        parser.AddParsedSubObject(ctlchkrefallow)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(92452, 506, True))
        ctltxtappointmentstopreq = __BuildControltxtappointmentstopreq()
        parser.AddParsedSubObject(ctltxtappointmentstopreq)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(92958, 506, True))
        ctlchksepcashcounter = __BuildControlchksepcashcounter()
        parser.AddParsedSubObject(ctlchksepcashcounter)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(93464, 570, True))
        ctlddlissuedfiledetails = __BuildControlddlissuedfiledetails()
        parser.AddParsedSubObject(ctlddlissuedfiledetails)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(94034, 500, True))
        ctltxtvisitclosedays = __BuildControltxtvisitclosedays()
        parser.AddParsedSubObject(ctltxtvisitclosedays)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(94534, 552, True))
        ctltxtNationalIDFormat = __BuildControltxtNationalIDFormat()
        parser.AddParsedSubObject(ctltxtNationalIDFormat)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(95086, 479, True))
        ctltxtMobileNoFormat = __BuildControltxtMobileNoFormat()
        parser.AddParsedSubObject(ctltxtMobileNoFormat)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(95565, 805, True))
        ctltxtregistrationfee = __BuildControltxtregistrationfee()
        parser.AddParsedSubObject(ctltxtregistrationfee)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(96370, 479, True))
        ctltxtregrenewalfee = __BuildControltxtregrenewalfee()
        parser.AddParsedSubObject(ctltxtregrenewalfee)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(96849, 486, True))
        ctltxtrenewalperiod = __BuildControltxtrenewalperiod()
        parser.AddParsedSubObject(ctltxtrenewalperiod)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        ctlddlregrenewperiod = __BuildControlddlregrenewperiod()
        parser.AddParsedSubObject(ctlddlregrenewperiod)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(97335, 474, True))
        ctltxtadvbookingfee = __BuildControltxtadvbookingfee()
        parser.AddParsedSubObject(ctltxtadvbookingfee)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(97809, 466, True))
        ctltxtspecialfee = __BuildControltxtspecialfee()
        parser.AddParsedSubObject(ctltxtspecialfee)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(98275, 566, True))
        ctltxtobregproc = __BuildControltxtobregproc()
        parser.AddParsedSubObject(ctltxtobregproc)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        ctlhdnobregproc = __BuildControlhdnobregproc()
        parser.AddParsedSubObject(ctlhdnobregproc)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(98841, 479, True))
        ctlchkuserwscashclose = __BuildControlchkuserwscashclose()
        parser.AddParsedSubObject(ctlchkuserwscashclose)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(99320, 1164, True))
        ctltxtpatno = __BuildControltxtpatno()
        parser.AddParsedSubObject(ctltxtpatno)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(100484, 455, True))
        ctltxtvisitno = __BuildControltxtvisitno()
        parser.AddParsedSubObject(ctltxtvisitno)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(100939, 453, True))
        ctltxtmlcno = __BuildControltxtmlcno()
        parser.AddParsedSubObject(ctltxtmlcno)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(101392, 458, True))
        ctltxtadvbookno = __BuildControltxtadvbookno()
        parser.AddParsedSubObject(ctltxtadvbookno)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(101850, 459, True))
        ctltxtpettycashno = __BuildControltxtpettycashno()
        parser.AddParsedSubObject(ctltxtpettycashno)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(102309, 782, True))
        ctltxtbillserial = __BuildControltxtbillserial()
        parser.AddParsedSubObject(ctltxtbillserial)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        ctlhdnbillserial = __BuildControlhdnbillserial()
        parser.AddParsedSubObject(ctlhdnbillserial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(103091, 486, True))
        ctlchkpharmacybillfrconsole = __BuildControlchkpharmacybillfrconsole()
        parser.AddParsedSubObject(ctlchkpharmacybillfrconsole)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(103577, 462, True))
        ctltxtpharmacyoutlet = __BuildControltxtpharmacyoutlet()
        parser.AddParsedSubObject(ctltxtpharmacyoutlet)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        ctlhdnpharmacyoutlet = __BuildControlhdnpharmacyoutlet()
        parser.AddParsedSubObject(ctlhdnpharmacyoutlet)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(104039, 463, True))
        ctltxtpharmacycounter = __BuildControltxtpharmacycounter()
        parser.AddParsedSubObject(ctltxtpharmacycounter)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        ctlhdnpharmacycounter = __BuildControlhdnpharmacycounter()
        parser.AddParsedSubObject(ctlhdnpharmacycounter)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(104502, 459, True))
        ctlddlbillserialtype = __BuildControlddlbillserialtype()
        parser.AddParsedSubObject(ctlddlbillserialtype)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(104961, 461, True))
        ctltxtbillingoutlet = __BuildControltxtbillingoutlet()
        parser.AddParsedSubObject(ctltxtbillingoutlet)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        ctlhdnbillingoutlet = __BuildControlhdnbillingoutlet()
        parser.AddParsedSubObject(ctlhdnbillingoutlet)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(105422, 462, True))
        ctltxtbillingcounter = __BuildControltxtbillingcounter()
        parser.AddParsedSubObject(ctltxtbillingcounter)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        ctlhdnbillingcounter = __BuildControlhdnbillingcounter()
        parser.AddParsedSubObject(ctlhdnbillingcounter)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(105884, 516, True))
        ctlchkcash = __BuildControlchkcash()
        parser.AddParsedSubObject(ctlchkcash)
        ' The words "Credit", "Complimentary" and "OP Credit" are inline literals placed right
        ' before chkcredit, chkcompli and chkopcredit, so each word sits immediately ahead of its
        ' own checkbox.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    Credit" & vbCrLf & "                                                    "))
        ctlchkcredit = __BuildControlchkcredit()
        parser.AddParsedSubObject(ctlchkcredit)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    Complimentary" & vbCrLf & "                                                    "))
        ctlchkcompli = __BuildControlchkcompli()
        parser.AddParsedSubObject(ctlchkcompli)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    OP Credit" & vbCrLf & "                                                    "))
        ctlchkopcredit = __BuildControlchkopcredit()
        parser.AddParsedSubObject(ctlchkopcredit)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(106400, 470, True))
        ctlddlcreditexpiry = __BuildControlddlcreditexpiry()
        parser.AddParsedSubObject(ctlddlcreditexpiry)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(106870, 489, True))
        ctlchkallvisitchkdinconsole = __BuildControlchkallvisitchkdinconsole()
        parser.AddParsedSubObject(ctlchkallvisitchkdinconsole)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(107359, 486, True))
        ctlddllistallhelp = __BuildControlddllistallhelp()
        parser.AddParsedSubObject(ctlddllistallhelp)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(107845, 479, True))
        ctlchkAdvanceRefundReq = __BuildControlchkAdvanceRefundReq()
        parser.AddParsedSubObject(ctlchkAdvanceRefundReq)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(108324, 500, True))
        ctlchkBlockConsolPend = __BuildControlchkBlockConsolPend()
        parser.AddParsedSubObject(ctlchkBlockConsolPend)
        ' Offsets stay continuous across the two tab containers: 108824 + 377 = 109201, the offset
        ' used after tab 3. The literal between the two containers is written inline rather than
        ' taken from the resource, so it uses up no resource range.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(108824, 377, True))
        ' __BuildControltab_2_contents and __BuildControltab_3_contents each return a single
        ' HtmlGenericControl that is added whole, so whatever they hold sits inside those elements
        ' rather than directly in the panel.
        ctltab_2_contents = __BuildControltab_2_contents()
        parser.AddParsedSubObject(ctltab_2_contents)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <!-- Tab 3 Contents -->" & vbCrLf & "                                "))
        ctltab_3_contents = __BuildControltab_3_contents()
        parser.AddParsedSubObject(ctltab_3_contents)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(109201, 1053, True))
        ctlchkstaffintegration = __BuildControlchkstaffintegration()
        parser.AddParsedSubObject(ctlchkstaffintegration)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(110254, 471, True))
        ctltxtcreditaccforstaff = __BuildControltxtcreditaccforstaff()
        parser.AddParsedSubObject(ctltxtcreditaccforstaff)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        ctlhdncreditaccforstaff = __BuildControlhdncreditaccforstaff()
        parser.AddParsedSubObject(ctlhdncreditaccforstaff)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(110725, 459, True))
        ctltxtstaffscheme = __BuildControltxtstaffscheme()
        parser.AddParsedSubObject(ctltxtstaffscheme)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        ctlhdnstaffscheme = __BuildControlhdnstaffscheme()
        parser.AddParsedSubObject(ctlhdnstaffscheme)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(111184, 1130, True))
        ctlchkconsultfeemodi = __BuildControlchkconsultfeemodi()
        parser.AddParsedSubObject(ctlchkconsultfeemodi)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(112314, 438, True))
        ctlchkregfeemodi = __BuildControlchkregfeemodi()
        parser.AddParsedSubObject(ctlchkregfeemodi)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(112752, 570, True))
        ctlchkadvbookfee = __BuildControlchkadvbookfee()
        parser.AddParsedSubObject(ctlchkadvbookfee)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(113322, 433, True))
        ctlchkspclfee = __BuildControlchkspclfee()
        parser.AddParsedSubObject(ctlchkspclfee)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(113755, 577, True))
        ctlchkmodirateinbilling = __BuildControlchkmodirateinbilling()
        parser.AddParsedSubObject(ctlchkmodirateinbilling)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(114332, 443, True))
        ' The resource ranges keep chaining through this run of checkboxes: 114332 + 443 = 114775
        ' and 114775 + 594 = 115369, the offsets of the next two segments.
        ctlchkmoditokeninvisit = __BuildControlchkmoditokeninvisit()
        parser.AddParsedSubObject(ctlchkmoditokeninvisit)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(114775, 594, True))
        ctlchkfeemarkconsultinvist = __BuildControlchkfeemarkconsultinvist()
        parser.AddParsedSubObject(ctlchkfeemarkconsultinvist)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(115369, 452, True))
        ctlchkcptbsdselecbilling = __BuildControlchkcptbsdselecbilling()
        parser.AddParsedSubObject(ctlchkcptbsdselecbilling)
        ' The 1111-character segment comes just before chkEnableRound, which, together with the
        ' next two controls, forms the rounding group. ddlOpc_Rndtype is the only DropDownList
        ' this template builds; every other list here is an HtmlSelect.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(115821, 1111, True))
        ctlchkEnableRound = __BuildControlchkEnableRound()
        parser.AddParsedSubObject(ctlchkEnableRound)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(116932, 467, True))
        ctlddlOpc_Rndtype = __BuildControlddlOpc_Rndtype()
        parser.AddParsedSubObject(ctlddlOpc_Rndtype)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(117399, 472, True))
        ctltxtOpn_Round = __BuildControltxtOpn_Round()
        parser.AddParsedSubObject(ctltxtOpn_Round)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(117871, 454, True))
        ctltxtpath = __BuildControltxtpath()
        parser.AddParsedSubObject(ctltxtpath)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(118325, 473, True))
        ctlddlinscardsavemode = __BuildControlddlinscardsavemode()
        parser.AddParsedSubObject(ctlddlinscardsavemode)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(118798, 472, True))
        ctltxtinspath = __BuildControltxtinspath()
        parser.AddParsedSubObject(ctltxtinspath)
        ' The last resource segment, 891 characters long starting at 119270, runs up to the footer
        ' Div1 that holds the save button.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(119270, 891, True))
        ctlDiv1 = __BuildControlDiv1()
        parser.AddParsedSubObject(ctlDiv1)
        ' Ends the template with a literal containing a closing div tag. It must stay the final
        ' child so that the tag is written after the footer.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </div>" & vbCrLf & "        "))
    End Sub

    ''' <summary>
    ''' Builds UpdatePanel1 and gives it a template that calls __BuildControl__control11 later, when
    ''' the panel instantiates its content, instead of building those controls now. All the settings
    ''' controls of the tabs therefore live inside this one panel, and an asynchronous postback
    ''' through it re-renders all of its content.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel1() As UpdatePanel
        Dim ctrl As UpdatePanel = New UpdatePanel()
        UpdatePanel1 = ctrl
        ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control11))
        ctrl.ID = "UpdatePanel1"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the form in a fixed order: the hidden hdntabid, then ScriptManager1, then
    ''' UpdatePanel1, with whitespace literals between them. ScriptManager1 has to come before
    ''' UpdatePanel1 because an UpdatePanel needs a ScriptManager on the page ahead of it. hdntabid
    ''' sits outside the panel, so its value is still posted on asynchronous postbacks, but a value
    ''' set on the server during one of them is not sent back to the browser.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim ctrl As HtmlForm = New HtmlForm()
        form1 = ctrl
        ctrl.ID = "form1"
        Dim tabIdField As HtmlInputHidden
        Dim scriptManager As ScriptManager
        Dim updatePanel As UpdatePanel
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        tabIdField = __BuildControlhdntabid()
        parser.AddParsedSubObject(tabIdField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        scriptManager = __BuildControlScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        updatePanel = __BuildControlUpdatePanel1()
        parser.AddParsedSubObject(updatePanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

End Class
End Namespace
