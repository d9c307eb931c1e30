Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class op_parametersettings_aspx
        Inherits Global.OP_ParameterSettings

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtspecialfee() As HtmlInputText
            ' The new input is stored in the page field txtspecialfee before any attribute is set.
            ' The field and the returned object are therefore the same instance, so page code that
            ' reads txtspecialfee later sees every setting made in this method.
            Dim ctrl As New HtmlInputText()
            txtspecialfee = ctrl
            ' Setting TemplateControl to Me makes this page the control's owning template. Paths
            ' and template-relative lookups from the control then resolve against this page rather
            ' than against whatever container it is added to.
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtspecialfee"
            ' Right alignment suits an amount field: digits line up on the right edge, as in a
            ' numeric column.
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "text-align: right")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            ' MaxLength is rendered as the HTML maxlength attribute. The browser then stops typing
            ' after 13 characters, so an entry such as 1234567890.12 (13 characters) fits exactly.
            ctrl.MaxLength = 13
            ' The handler returns whatever the client-side NumbersOnly function returns. In
            ' browsers a false return from an inline onkeypress cancels that key, so which
            ' characters are accepted is decided by that script function.
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtobregproc() As HtmlInputText
            ' This text box gets only the shared textbox class. It has no maxlength and no key
            ' filtering, unlike the number fields below, so any text can be typed into it.
            Dim ctrl As New HtmlInputText()
            txtobregproc = ctrl
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtobregproc"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnobregproc() As HtmlInputHidden
            ' This hidden input is built right after txtobregproc and shares its suffix. Its value
            ' is posted back with the form but is never displayed, so page code can carry a value
            ' alongside the visible text box.
            Dim ctrl As New HtmlInputHidden()
            hdnobregproc = ctrl
            ctrl.TemplateControl = Me
            ' The type is also written into the attribute collection, so the rendered tag carries
            ' type="hidden" explicitly, matching how the other inputs in this class are declared.
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnobregproc"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkuserwscashclose() As HtmlInputCheckBox
            ' Checked is never set here, so the box renders unchecked unless page code sets it
            ' after the control tree is built.
            Dim ctrl As New HtmlInputCheckBox()
            chkuserwscashclose = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "chkuserwscashclose"
            ' Several checkboxes in this class share tabindex 22. Browsers break ties between
            ' equal tabindex values by their order in the document, so keyboard order among them
            ' follows page layout.
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ' The name is set to the same text as the ID, so the posted form key and the control's
            ' ID read the same in markup.
            ctrl.Name = "chkuserwscashclose"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtpatno() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtpatno = ctrl
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtpatno"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            ' On every key release the script removes each non-digit character. For example,
            ' typing 12a-3 leaves 123 in the box. Because it runs on key release, a non-digit can
            ' appear briefly before it is stripped.
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("onkeyup", "this.value=this.value.replace(/[^0-9]/g,'');")
            ' Together with the digit filter, the limit of 10 caps the entry at ten digits, so the
            ' largest number that can be typed is 9999999999.
            ctrl.MaxLength = 10
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtvisitno() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            ' Same pattern as txtpatno: the field is assigned first, and digits are enforced on
            ' key release by the same regular expression.
            txtvisitno = ctrl
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtvisitno"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("onkeyup", "this.value=this.value.replace(/[^0-9]/g,'');")
            ' A six-character limit plus digit-only filtering allows numbers from 0 up to 999999.
            ' A seventh keystroke is refused by the browser.
            ctrl.MaxLength = 6
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtmlcno() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            ' Built exactly like txtvisitno: digit-only on key release with a six-character
            ' maxlength, so the same 999999 ceiling applies.
            txtmlcno = ctrl
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtmlcno"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("onkeyup", "this.value=this.value.replace(/[^0-9]/g,'');")
            ctrl.MaxLength = 6
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtadvbookno() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtadvbookno = ctrl
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtadvbookno"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("onkeyup", "this.value=this.value.replace(/[^0-9]/g,'');")
            ' Six digits at most, as for the other number-series boxes in this class. An entry of
            ' 000123 keeps its leading zeros in the text.
            ctrl.MaxLength = 6
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtpettycashno() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtpettycashno = ctrl
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtpettycashno"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("onkeyup", "this.value=this.value.replace(/[^0-9]/g,'');")
            ' The same six-digit ceiling and the same key-release filter as the neighbouring
            ' number fields.
            ctrl.MaxLength = 6
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtbillserial() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            ' This box has no maxlength or key filter, so free text is allowed. It is followed by
            ' the hidden input hdnbillserial, built with the matching suffix.
            txtbillserial = ctrl
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtbillserial"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnbillserial() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ' This hidden input's value travels with each postback without being shown. It is
            ' assigned to hdnbillserial before its type and ID are set.
            hdnbillserial = ctrl
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnbillserial"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkpharmacybillfrconsole() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            ' Same checkbox pattern as chkuserwscashclose: vertical-align middle keeps the box
            ' centred on the text line beside it.
            chkpharmacybillfrconsole = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "chkpharmacybillfrconsole"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkpharmacybillfrconsole"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtpharmacyoutlet() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            ' A plain text box with no length or character limit. It is paired by name with
            ' hdnpharmacyoutlet, which follows.
            txtpharmacyoutlet = ctrl
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtpharmacyoutlet"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnpharmacyoutlet() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ' Hidden input built immediately after txtpharmacyoutlet, with the same name suffix.
            hdnpharmacyoutlet = ctrl
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnpharmacyoutlet"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtpharmacycounter() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            ' A plain text box for the counter entry. It is paired by name with
            ' hdnpharmacycounter, built next.
            txtpharmacycounter = ctrl
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtpharmacycounter"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnpharmacycounter() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ' Hidden input built immediately after txtpharmacycounter, with the same name suffix.
            hdnpharmacycounter = ctrl
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnpharmacycounter"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As ListItem
            ' A ListItem's Value is what the browser posts when the option is chosen, while Text
            ' is what the user sees. Picking this option posts C, not the label.
            Dim item As New ListItem()
            item.Value = "C"
            item.Text = "Counter Wise "
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As ListItem
            ' Choosing this option posts D. The trailing space belongs only to the displayed text,
            ' not to the posted value.
            Dim item As New ListItem()
            item.Value = "D"
            item.Text = "Department Wise "
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlbillserialtype() As HtmlSelect
            ' The select is stored in ddlbillserialtype first, then filled with options. The order
            ' of the AddParsedSubObject calls below sets the option order: Counter Wise first,
            ' Department Wise second.
            Dim ctrl As New HtmlSelect()
            ddlbillserialtype = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "ddlbillserialtype"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "ddltext ")
            ' item1 is built before the parser accessor exists. Each later item is built
            ' immediately before it is added, so the build order and the add order match.
            Dim item1 As ListItem = __BuildControl__control19()
            Dim item2 As ListItem
            ' Casting to IParserAccessor lets list items be attached as parsed children.
            ' HtmlSelect takes each ListItem passed this way into its Items collection.
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(item1)
            item2 = __BuildControl__control20()
            ' With no item marked Selected, a single-choice select shows its first option. A form
            ' posted without a user change therefore sends C here.
            parser.AddParsedSubObject(item2)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtbillingoutlet() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            ' A plain text box with no limits, paired by name with the hidden hdnbillingoutlet
            ' built next.
            txtbillingoutlet = ctrl
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtbillingoutlet"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnbillingoutlet() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ' Hidden input built right after txtbillingoutlet, with the matching suffix.
            hdnbillingoutlet = ctrl
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnbillingoutlet"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtbillingcounter() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            ' A plain text box with no limits, paired by name with the hidden hdnbillingcounter
            ' built next.
            txtbillingcounter = ctrl
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtbillingcounter"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnbillingcounter() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ' Hidden input built right after txtbillingcounter, with the matching suffix.
            hdnbillingcounter = ctrl
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnbillingcounter"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkcash() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            ' The first of four adjacent checkboxes (chkcash, chkcredit, chkcompli, chkopcredit),
            ' all with tabindex 22. Tab order among them follows their position in the page.
            chkcash = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "chkcash"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkcash"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkcredit() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            ' Identical in setup to chkcash except for the field, ID and name, so a change to one
            ' of these four usually belongs in all four.
            chkcredit = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "chkcredit"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkcredit"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkcompli() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            ' Same checkbox settings as chkcash and chkcredit. Only the field, ID and name differ.
            chkcompli = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "chkcompli"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkcompli"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkopcredit() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            ' Same checkbox settings as the other three in this group.
            chkopcredit = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "chkopcredit"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkopcredit "
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As ListItem
            ' Posts Y when chosen. It is the first option added to ddlcreditexpiry, so it is the
            ' default shown selection.
            Dim item As New ListItem()
            item.Value = "Y"
            item.Text = "Mandatory "
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As ListItem
            Dim item As New ListItem()
            ' Posts N when chosen. It is second in ddlcreditexpiry.
            item.Value = "N"
            item.Text = "Non Mandatory "
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As ListItem
            Dim item As New ListItem()
            ' Posts H when chosen. It is third and last in ddlcreditexpiry.
            item.Value = "H"
            item.Text = "Hide in Screen "
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlcreditexpiry() As HtmlSelect
            ' The three options are attached in the order Y, N, H. With none preselected, the
            ' browser shows Mandatory, and an unchanged form posts Y.
            Dim ctrl As New HtmlSelect()
            ddlcreditexpiry = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "ddlcreditexpiry"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "ddltext ")
            Dim item1 As ListItem = __BuildControl__control21()
            Dim item2, item3 As ListItem
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(item1)
            item2 = __BuildControl__control22()
            parser.AddParsedSubObject(item2)
            item3 = __BuildControl__control23()
            ' The last option is added only after the first two. Reordering these calls changes
            ' both the displayed order and which option is the default.
            parser.AddParsedSubObject(item3)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkallvisitchkdinconsole() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            ' Checkbox with the shared tabindex 22 and middle alignment, unchecked until page code
            ' sets it.
            chkallvisitchkdinconsole = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "chkallvisitchkdinconsole"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkallvisitchkdinconsole"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As ListItem
            ' Posts Y. As the first option of ddllistallhelp, it is the default selection.
            Dim item As New ListItem()
            item.Value = "Y"
            item.Text = "Yes "
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As ListItem
            ' Posts N. It is the second option of ddllistallhelp.
            Dim item As New ListItem()
            item.Value = "N"
            item.Text = "No "
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddllistallhelp() As HtmlSelect
            ' A two-option select filled in the order Yes then No. An untouched form posts Y.
            Dim ctrl As New HtmlSelect()
            ddllistallhelp = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "ddllistallhelp"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "ddltext ")
            Dim item1 As ListItem = __BuildControl__control24()
            Dim item2 As ListItem
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(item1)
            item2 = __BuildControl__control25()
            parser.AddParsedSubObject(item2)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkAdvanceRefundReq() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            ' Checkbox set up like the others with tabindex 22, so in keyboard order it falls
            ' among that group by document position.
            chkAdvanceRefundReq = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "chkAdvanceRefundReq"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkAdvanceRefundReq"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkBlockConsolPend() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            chkBlockConsolPend = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "chkBlockConsolPend"
            ' tabindex 23 is one above the shared value 22. Browsers visit every tabindex 22
            ' control before this box, wherever it sits in the page.
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("tabindex", "23")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkBlockConsolPend"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As ListItem
            ' The weekday items number the days from 1 for Sunday through 7 for Saturday. Only the
            ' number is posted; the day name is display text.
            Dim item As New ListItem()
            item.Value = "1"
            item.Text = "Sunday "
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As ListItem
            Dim item As New ListItem()
            ' Monday posts 2, one more than Sunday, keeping the 1 to 7 sequence.
            item.Value = "2"
            item.Text = "Monday "
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As ListItem
            Dim item As New ListItem()
            item.Value = "3"
            item.Text = "Tuesday "
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As ListItem
            Dim item As New ListItem()
            ' Wednesday posts 4. Its display text is used only for showing the option; the posted
            ' value is unaffected.
            item.Value = "4"
            item.Text = "wednesday "
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As ListItem
            Dim item As New ListItem()
            item.Value = "5"
            item.Text = "Thursday "
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As ListItem
            Dim item As New ListItem()
            ' Friday posts 6, so a selection of Friday reaches the server as the string 6.
            item.Value = "6"
            item.Text = "Friday "
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As ListItem
            Dim item As New ListItem()
            ' Saturday posts 7, the highest value in the weekly holiday list.
            item.Value = "7"
            item.Text = "Saturday "
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlweeklyholiday() As HtmlSelect
            ' The seven day options are added in the order 1 to 7, so the list runs Sunday to
            ' Saturday. With none preselected, Sunday shows first and an untouched form posts 1.
            Dim ctrl As New HtmlSelect()
            ddlweeklyholiday = ctrl
            ctrl.ID = "ddlweeklyholiday"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "ddltext ")
            Dim item1 As ListItem = __BuildControl__control26()
            ' The items are declared together but built one at a time. Each one is created just
            ' before it is attached, which keeps option order tied to call order.
            Dim item2, item3, item4, item5, item6, item7 As ListItem
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(item1)
            item2 = __BuildControl__control27()
            parser.AddParsedSubObject(item2)
            item3 = __BuildControl__control28()
            parser.AddParsedSubObject(item3)
            item4 = __BuildControl__control29()
            parser.AddParsedSubObject(item4)
            item5 = __BuildControl__control30()
            parser.AddParsedSubObject(item5)
            item6 = __BuildControl__control31()
            parser.AddParsedSubObject(item6)
            item7 = __BuildControl__control32()
            ' Saturday is added last. Adding items in a different order would change both the
            ' displayed list and which day is the default.
            parser.AddParsedSubObject(item7)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As ListItem
            ' Posts D when chosen. The label is display text only and does not affect the posted
            ' value.
            Dim item As New ListItem()
            item.Value = "D"
            item.Text = "Deafult "
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As ListItem
            ' Posts A when chosen. The visible description is longer than the one-letter value
            ' that reaches the server.
            Dim item As New ListItem()
            item.Value = "A"
            item.Text = "Continous character at beginning "
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As ListItem
            ' Posts M when chosen. Only the single letter is sent, whatever the descriptive text
            ' says.
            Dim item As New ListItem()
            item.Value = "M"
            item.Text = "Continous Number + MM +YY"
            Return item
        End Function
    End Class
End Namespace
