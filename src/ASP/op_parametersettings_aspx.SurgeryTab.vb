Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
    Partial Public Class op_parametersettings_aspx
        Inherits Global.OP_ParameterSettings

        ''' <summary>
        ''' Builds the server-side HTML input controls for one part of a parameter settings page.
        ''' Each builder creates a control, stores it in the page field of the same name, writes its
        ''' type, ID and presentation attributes, and returns it for placement in the control tree.
        ''' Most text boxes come in pairs with a hidden input of the same suffix, for example
        ''' txtadvbooking and hdnadvbooking. Several print groups repeat one layout: an enable
        ''' checkbox, a one-character port box, two three-character skip boxes filtered by a key
        ''' handler, and a preprint checkbox. Apart from the page field each builder sets, the
        ''' builders share no state, so their relative order does not change the result.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnregrenewal() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hdnregrenewal = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnregrenewal"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the visible advance-booking text box; its hidden partner is built by
        ''' __BuildControlhdnadvbooking, and the two IDs differ only in the txt/hdn prefix.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtadvbooking() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            ' The field is set to the same instance that is returned, so page code that later
            ' reads or changes txtadvbooking.Value works on the control that is rendered.
            txtadvbooking = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtadvbooking"
            ' The class is written as a raw attribute, so the value, including its trailing space,
            ' is emitted as class="textbox " with no change.
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden companion of txtadvbooking; it carries a value the user never sees, under a
        ''' stable ID that client script or postback code can look up.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnadvbooking() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hdnadvbooking = ctrl
            ' The type is written through the attribute accessor into the control's attribute
            ' collection, which is where the rendered type comes from.
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnadvbooking"
            Return ctrl
        End Function

        ''' <summary>
        ''' Same text-box pattern as txtadvbooking, paired with hdnspecial below.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtspecial() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtspecial = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtspecial"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden partner of txtspecial, built the same way as the other hdn controls.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnspecial() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hdnspecial = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnspecial"
            Return ctrl
        End Function

        ''' <summary>
        ''' Text box paired with hdnmlc; like the other paired boxes it sets no MaxLength, so the
        ''' browser puts no length limit on it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtmlc() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtmlc = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtmlc"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden partner of txtmlc.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnmlc() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hdnmlc = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnmlc"
            Return ctrl
        End Function

        ''' <summary>
        ''' Text box paired with hdncrossconsultation; same class and no key filter, so any
        ''' characters may be typed.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtcrossconsultation() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtcrossconsultation = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtcrossconsultation"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden partner of txtcrossconsultation.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdncrossconsultation() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hdncrossconsultation = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdncrossconsultation"
            Return ctrl
        End Function

        ''' <summary>
        ''' Text box paired with hdnzeroamtconsolebillproc, built the same way as the other
        ''' textbox-class inputs.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtzeroamtconsolebillproc() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtzeroamtconsolebillproc = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtzeroamtconsolebillproc"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden partner of txtzeroamtconsolebillproc.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnzeroamtconsolebillproc() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hdnzeroamtconsolebillproc = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnzeroamtconsolebillproc"
            Return ctrl
        End Function

        ''' <summary>
        ''' Opens the first print group: this checkbox is followed by a port box, forward and
        ''' backward skip boxes, and a preprint checkbox, the same order later used by the OP bill
        ''' and record groups.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlchkbillprint() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            chkbillprint = ctrl
            ctrl.ID = "chkbillprint"
            ' Every checkbox in this file gets tabindex 22, and HTML orders elements with equal
            ' tabindex by their position in the document, so these checkboxes are tabbed through
            ' in page order.
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ' Name is set after ID, mirroring the name attribute declared in markup for each
            ' checkbox here.
            ctrl.Name = "chkbillprint"
            ' The inline style aligns the box with the middle of its label text; every checkbox in
            ' this file uses the same style.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Port box for the bill group; it takes the smalltext class instead of textbox and accepts
        ''' no key filter.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtbillport() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtbillport = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtbillport"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "smalltext")
            ' MaxLength renders as the HTML maxlength attribute, so the browser accepts only one
            ' character, for example "2" but not "12".
            ctrl.MaxLength = 1
            Return ctrl
        End Function

        ''' <summary>
        ''' Forward skip box for the bill group; it and the backward box share the same digits-only,
        ''' three-character setup.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtbillfwdskiping() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtbillfwdskiping = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtbillfwdskiping"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "smalltext")
            ' The inline handler returns whatever NumbersOnly(event) returns; in HTML a false
            ' return from an onkeypress handler cancels the keystroke, which is how non-digit keys
            ' are kept out.
            CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            ' Three characters combined with the digit filter allow typed values from 0 to 999;
            ' the control still holds the entry as text in Value, not as a number.
            ctrl.MaxLength = 3
            Return ctrl
        End Function

        ''' <summary>
        ''' Backward skip box for the bill group; apart from its ID it is the same as
        ''' txtbillfwdskiping.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtbillbkwdskipping() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtbillbkwdskipping = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtbillbkwdskipping"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "smalltext")
            ' Same keypress filter as the forward box, so both skip directions accept only digits.
            CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            ctrl.MaxLength = 3
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the bill group; same tabindex, name and style as the other checkboxes.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlchkbillpreprint() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            chkbillpreprint = ctrl
            ctrl.ID = "chkbillpreprint"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkbillpreprint"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Opens the OP bill group, which repeats the bill group's checkbox, port, forward skip,
        ''' backward skip and preprint layout under opbill IDs.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlchkopbillprint() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            chkopbillprint = ctrl
            ctrl.ID = "chkopbillprint"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkopbillprint"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtopbillport() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtopbillport = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtopbillport"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "smalltext")
            ' One-character limit, the same as the other port boxes.
            ctrl.MaxLength = 1
            Return ctrl
        End Function

        ''' <summary>
        ''' Forward skip box for the OP bill group; note that its ID spells skipping with two p's
        ''' while the bill group's forward box uses one.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtopbillfwdskipping() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtopbillfwdskipping = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtopbillfwdskipping"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "smalltext")
            ' Digit filter, identical to the other skip boxes.
            CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            ctrl.MaxLength = 3
            Return ctrl
        End Function

        ''' <summary>
        ''' Backward skip box for the OP bill group; three digits at most, as with its forward
        ''' partner.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtopbillbkwdskipping() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtopbillbkwdskipping = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtopbillbkwdskipping"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "smalltext")
            CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            ctrl.MaxLength = 3
            Return ctrl
        End Function

        ''' <summary>
        ''' Preprint checkbox that ends the OP bill group.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlchkopbillpreprint() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            chkopbillpreprint = ctrl
            ctrl.ID = "chkopbillpreprint"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkopbillpreprint"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Opens the record group, again the checkbox, port, two skip boxes and preprint layout,
        ''' under record IDs.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlchkrecordprint() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            chkrecordprint = ctrl
            ctrl.ID = "chkrecordprint"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkrecordprint"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtrecordport() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtrecordport = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtrecordport"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "smalltext")
            ' One character, the same port limit as the bill, OP bill and barcode groups.
            ctrl.MaxLength = 1
            Return ctrl
        End Function

        ''' <summary>
        ''' Forward skip box for the record group, digits only and up to three characters.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtrecordfwdskipping() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtrecordfwdskipping = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtrecordfwdskipping"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "smalltext")
            CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            ctrl.MaxLength = 3
            Return ctrl
        End Function

        ''' <summary>
        ''' Backward skip box for the record group, built the same way as the forward one.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtrecordbkwdskipping() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtrecordbkwdskipping = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtrecordbkwdskipping"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "smalltext")
            CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            ctrl.MaxLength = 3
            Return ctrl
        End Function

        ''' <summary>
        ''' Preprint checkbox that ends the record group.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlchkrecordpreprint() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            chkrecordpreprint = ctrl
            ctrl.ID = "chkrecordpreprint"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkrecordpreprint"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Opens the sticker group, which has the enable checkbox and both skip boxes but no port
        ''' box.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlchkstickerprint() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            chkstickerprint = ctrl
            ctrl.ID = "chkstickerprint"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkstickerprint"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Forward skip box for the sticker group; same filter and three-character limit as the
        ''' other groups.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtstickerfwdskipping() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtstickerfwdskipping = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtstickerfwdskipping"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "smalltext")
            CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            ctrl.MaxLength = 3
            Return ctrl
        End Function

        ''' <summary>
        ''' Backward skip box for the sticker group.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtstickerbkwdskipping() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtstickerbkwdskipping = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtstickerbkwdskipping"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "smalltext")
            CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
            ctrl.MaxLength = 3
            Return ctrl
        End Function

        ''' <summary>
        ''' Preprint checkbox that ends the sticker group.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlchkstickerpreprint() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            chkstickerpreprint = ctrl
            ctrl.ID = "chkstickerpreprint"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkstickerpreprint"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Barcode group: an enable checkbox followed only by a one-character port box, with no
        ''' skip or preprint controls.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlchkbarcodeprint() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            chkbarcodeprint = ctrl
            ctrl.ID = "chkbarcodeprint"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkbarcodeprint"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Port box for the barcode group; the smalltext class and MaxLength of 1 match the other
        ''' port boxes.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtbarcodeport() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtbarcodeport = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtbarcodeport"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "smalltext")
            ctrl.MaxLength = 1
            Return ctrl
        End Function

        ''' <summary>
        ''' Standalone checkbox after the barcode port box; it belongs to no skip group but keeps
        ''' the shared tabindex and style.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlchkbarcodeinregscreen() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            chkbarcodeinregscreen = ctrl
            ctrl.ID = "chkbarcodeinregscreen"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkbarcodeinregscreen"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Standalone checkbox built like the others; its checked state is read through the
        ''' chkavoidfee field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlchkavoidfee() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            chkavoidfee = ctrl
            ctrl.ID = "chkavoidfee"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkavoidfee"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Standalone checkbox; ID and name are both chkopcreditaccptonvisit, spelled as shown.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlchkopcreditaccptonvisit() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            chkopcreditaccptonvisit = ctrl
            ctrl.ID = "chkopcreditaccptonvisit"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkopcreditaccptonvisit"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Standalone checkbox built the same way as the other single checkboxes above.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlchktokenoverlimit() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            chktokenoverlimit = ctrl
            ctrl.ID = "chktokenoverlimit"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chktokenoverlimit"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Begins a run of textbox-class text boxes, each paired with a hidden input that has the
        ''' same suffix; this one pairs with hdntheatrecharg.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxttheatrecharg() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txttheatrecharg = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txttheatrecharg"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden partner of txttheatrecharg.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntheatrecharg() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hdntheatrecharg = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdntheatrecharg"
            Return ctrl
        End Function

        ''' <summary>
        ''' Text box paired with hdnoperationchrg; same class and no length limit.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtoperationchrg() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtoperationchrg = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtoperationchrg"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden partner of txtoperationchrg.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnoperationchrg() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hdnoperationchrg = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnoperationchrg"
            Return ctrl
        End Function

        ''' <summary>
        ''' Text box paired with hdnpharmacy.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtpharmacy() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtpharmacy = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtpharmacy"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden partner of txtpharmacy.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnpharmacy() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hdnpharmacy = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnpharmacy"
            Return ctrl
        End Function

        ''' <summary>
        ''' Text box paired with hdnchiefdoctr, following the same txt/hdn naming.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtchiefdoctr() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtchiefdoctr = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtchiefdoctr"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden partner of txtchiefdoctr.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnchiefdoctr() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hdnchiefdoctr = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnchiefdoctr"
            Return ctrl
        End Function

        ''' <summary>
        ''' Text box using the same textbox class and field-assignment pattern as the paired boxes
        ''' above.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtguest() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtguest = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtguest"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function
    End Class
End Namespace
