' Builds one group of controls for the parameter settings page. Each private builder creates a
' single HTML or Web control, stores it in the page member of the same name, sets its ID and
' rendered attributes, and returns it to its caller. Each drop-down builder calls smaller builders
' that each return one ListItem and appends their results in a fixed sequence, so the call order
' is the option order the user sees. HtmlSelect lists take their options through
' IParserAccessor.AddParsedSubObject, while the single DropDownList receives them through its
' Items collection. The three-character numeric boxes strip non-digits in the browser on every key
' release.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP

    Partial Public Class op_parametersettings_aspx
        Inherits Global.OP_ParameterSettings

        ''' <summary>
        ''' Supplies the last of the four ddlpatgeneratemode options; the server reads its Value "S"
        ''' when the user picks the "Department Wise" text.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControl__control36() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "S"
            item.Text = "Department Wise"
            Return item
        End Function

        ''' <summary>
        ''' Builds the ddlpatgeneratemode select and appends options from __BuildControl__control33
        ''' through __BuildControl__control36 in that order, so "Department Wise" is always the
        ''' final entry; none of the four is marked Selected here.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlddlpatgeneratemode() As HtmlSelect
            Dim ctrl As HtmlSelect = New HtmlSelect()
            ' The member is assigned before any setting is applied, and every later line changes
            ' this same object, so code that reaches the control through the member sees the
            ' finished ID, class and options.
            Me.ddlpatgeneratemode = ctrl
            ctrl.ID = "ddlpatgeneratemode"
            ' IAttributeAccessor writes the class attribute onto the rendered tag exactly as
            ' given, trailing space included.
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "ddltext ")
            Dim item1 As ListItem = Me.__BuildControl__control33()
            Dim item2, item3, item4 As ListItem
            ' One IParserAccessor reference is reused for all four items; each AddParsedSubObject
            ' call appends to the select's Items, so reordering these calls reorders the options.
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(item1)
            item2 = Me.__BuildControl__control34()
            parser.AddParsedSubObject(item2)
            item3 = Me.__BuildControl__control35()
            parser.AddParsedSubObject(item3)
            item4 = Me.__BuildControl__control36()
            parser.AddParsedSubObject(item4)
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds a plain checkbox; ID and Name receive the same text, and the inline style lines
        ''' the box up vertically with the text beside it.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlchkcollectcharttakebyissu() As HtmlInputCheckBox
            Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkcollectcharttakebyissu = ctrl
            ctrl.ID = "chkcollectcharttakebyissu"
            ' Several checkboxes in this group share tabindex 22; browsers visit equal positive
            ' tabindex values in document order, so their relative tab order follows the markup.
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkcollectcharttakebyissu"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds a numeric entry box: MaxLength 3 caps the length and the onkeyup script removes
        ''' non-digits, so typing "1a5" leaves "15" and the largest value that can remain is 999.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControltxtbackdateediting() As HtmlInputText
            Dim ctrl As HtmlInputText = New HtmlInputText()
            Me.txtbackdateediting = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtbackdateediting"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            ' MaxLength is rendered as the maxlength attribute, which the browser applies while
            ' the user types.
            ctrl.MaxLength = 3
            ' The pattern [^0-9] matches any character outside 0-9 and the g flag removes every
            ' match, not only the first; it runs after each key is released, so a typed letter
            ' disappears on release.
            CType(ctrl, IAttributeAccessor).SetAttribute("onkeyup", "this.value=this.value.replace(/[^0-9]/g,'');")
            ' The width is a percentage, so the box takes 63% of its containing element rather
            ' than a fixed size.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 63%")
            Return ctrl
        End Function

        ''' <summary>
        ''' First option for ddlEditmode: Value "D" shown as "Days".
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControl__control38() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "D"
            item.Text = "Days"
            Return item
        End Function

        ''' <summary>
        ''' Second option for ddlEditmode: Value "H" shown as "Hours".
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControl__control39() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "H"
            item.Text = "Hours"
            Return item
        End Function

        ''' <summary>
        ''' Fills a ListItemCollection passed in by the caller rather than a parser accessor,
        ''' because the target is the DropDownList's own Items; "Days" is added before "Hours", so
        ''' "Days" is listed first.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Sub __BuildControl__control37(ByVal __ctrl As ListItemCollection)
            Dim item1 As ListItem = Me.__BuildControl__control38()
            __ctrl.Add(item1)
            Dim item2 As ListItem = Me.__BuildControl__control39()
            __ctrl.Add(item2)
        End Sub

        ''' <summary>
        ''' Builds ddlEditmode, the only DropDownList here; the others in this group are HtmlSelect
        ''' controls.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlddlEditmode() As DropDownList
            Dim ctrl As DropDownList = New DropDownList()
            Me.ddlEditmode = ctrl
            ' ApplyStyleSheetSkin(Me) applies the page's stylesheet-theme skin for DropDownList
            ' before ID and items are set, so those later settings are applied on top of the skin;
            ' no other builder in this group calls it.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ddlEditmode"
            ' The helper adds straight into ctrl.Items, so the two options belong to this list as
            ' soon as it returns.
            Me.__BuildControl__control37(ctrl.Items)
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the chkenableautochartout checkbox with the shared tabindex 22 and the same
        ''' vertical alignment as the other boxes.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlchkenableautochartout() As HtmlInputCheckBox
            Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkenableautochartout = ctrl
            ctrl.ID = "chkenableautochartout"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkenableautochartout"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Option "C" for ddlkeeprecrdas; the display text carries a trailing space, and code that
        ''' reads the choice should compare the Value, not the Text.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControl__control40() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "C"
            item.Text = "Chart "
            Return item
        End Function

        ''' <summary>
        ''' Option "F" for ddlkeeprecrdas, shown as "File ".
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControl__control41() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "F"
            item.Text = "File "
            Return item
        End Function

        ''' <summary>
        ''' Builds ddlkeeprecrdas with two options, "C" before "F", appended through the parser
        ''' accessor in call order.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlddlkeeprecrdas() As HtmlSelect
            Dim ctrl As HtmlSelect = New HtmlSelect()
            Me.ddlkeeprecrdas = ctrl
            ctrl.ID = "ddlkeeprecrdas"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "ddltext ")
            Dim item1 As ListItem = Me.__BuildControl__control40()
            Dim item2 As ListItem
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(item1)
            item2 = Me.__BuildControl__control41()
            parser.AddParsedSubObject(item2)
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the chkchartwisepatient checkbox; it joins the tabindex 22 group.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlchkchartwisepatient() As HtmlInputCheckBox
            Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkchartwisepatient = ctrl
            ctrl.ID = "chkchartwisepatient"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkchartwisepatient"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the chkdisccategoryforBill checkbox, also in the tabindex 22 group.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlchkdisccategoryforBill() As HtmlInputCheckBox
            Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkdisccategoryforBill = ctrl
            ctrl.ID = "chkdisccategoryforBill"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkdisccategoryforBill"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the chkdiscauthoforBill checkbox, also in the tabindex 22 group.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlchkdiscauthoforBill() As HtmlInputCheckBox
            Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkdiscauthoforBill = ctrl
            ctrl.ID = "chkdiscauthoforBill"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkdiscauthoforBill"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds a free-text box with no length limit or digit filter, unlike the numeric boxes in
        ''' this group.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControltxtforiegnerscheme() As HtmlInputText
            Dim ctrl As HtmlInputText = New HtmlInputText()
            Me.txtforiegnerscheme = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtforiegnerscheme"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds a hidden input with no initial value; its contents are posted with the form but
        ''' never shown.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlhdnforiegnerscheme() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdnforiegnerscheme = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnforiegnerscheme"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds a checkbox without a tabindex; browsers reach such elements after all positively
        ''' indexed ones, so it is tabbed to after the tabindex 22 boxes.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlchkrefwithreqonly() As HtmlInputCheckBox
            Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkrefwithreqonly = ctrl
            ctrl.ID = "chkrefwithreqonly"
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkrefwithreqonly"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Option "Y" for ddlconfirmsginissufile, shown as "Yes ".
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControl__control42() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "Y"
            item.Text = "Yes "
            Return item
        End Function

        ''' <summary>
        ''' Option "N" for ddlconfirmsginissufile, shown as "No ".
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControl__control43() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "N"
            item.Text = "No "
            Return item
        End Function

        ''' <summary>
        ''' Builds the ddlconfirmsginissufile Yes/No select, with "Y" first and no option
        ''' preselected.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlddlconfirmsginissufile() As HtmlSelect
            Dim ctrl As HtmlSelect = New HtmlSelect()
            Me.ddlconfirmsginissufile = ctrl
            ctrl.ID = "ddlconfirmsginissufile"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "ddltext ")
            Dim item1 As ListItem = Me.__BuildControl__control42()
            Dim item2 As ListItem
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(item1)
            item2 = Me.__BuildControl__control43()
            parser.AddParsedSubObject(item2)
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the chkdocattachinconsole checkbox; it has no tabindex.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlchkdocattachinconsole() As HtmlInputCheckBox
            Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkdocattachinconsole = ctrl
            ctrl.ID = "chkdocattachinconsole"
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkdocattachinconsole"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the chkpassreqforsavingconsole checkbox; it has no tabindex.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlchkpassreqforsavingconsole() As HtmlInputCheckBox
            Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkpassreqforsavingconsole = ctrl
            ctrl.ID = "chkpassreqforsavingconsole"
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkpassreqforsavingconsole"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the chkdepostgbankreq checkbox, which returns to the shared tabindex 22.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlchkdepostgbankreq() As HtmlInputCheckBox
            Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkdepostgbankreq = ctrl
            ctrl.ID = "chkdepostgbankreq"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkdepostgbankreq"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' In ddlFeedback the Value "Y" means "Optional", not "Yes" as in the neighbouring lists;
        ''' each letter is read relative to the list it came from.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControl__control44() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "Y"
            item.Text = "Optional"
            Return item
        End Function

        ''' <summary>
        ''' Option "M" for ddlFeedback, shown as "Mandatory".
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControl__control45() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "M"
            item.Text = "Mandatory"
            Return item
        End Function

        ''' <summary>
        ''' Third ddlFeedback option, "N" shown as "Not Required".
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControl__control46() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "N"
            ' Marking this item Selected makes "Not Required" the initial choice even though it is
            ' listed third; it is the only preselected option in this group.
            item.Selected = True
            item.Text = "Not Required"
            Return item
        End Function

        ''' <summary>
        ''' Builds ddlFeedback with "Optional", "Mandatory" and "Not Required" in that order, the
        ''' last preselected.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlddlFeedback() As HtmlSelect
            Dim ctrl As HtmlSelect = New HtmlSelect()
            Me.ddlFeedback = ctrl
            ctrl.ID = "ddlFeedback"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "ddltext ")
            Dim item1 As ListItem = Me.__BuildControl__control44()
            Dim item2, item3 As ListItem
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(item1)
            item2 = Me.__BuildControl__control45()
            parser.AddParsedSubObject(item2)
            item3 = Me.__BuildControl__control46()
            parser.AddParsedSubObject(item3)
            Return ctrl
        End Function

        ''' <summary>
        ''' Option "Y" for ddlappomnttype, shown as "Token Based ".
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControl__control47() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "Y"
            item.Text = "Token Based "
            Return item
        End Function

        ''' <summary>
        ''' Option "T" for ddlappomnttype, shown as "Time Based".
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControl__control48() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "T"
            item.Text = "Time Based"
            Return item
        End Function

        ''' <summary>
        ''' Option "N" for ddlappomnttype, shown as "None".
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControl__control49() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "N"
            item.Text = "None"
            Return item
        End Function

        ''' <summary>
        ''' Builds ddlappomnttype with three options in the order "Y", "T", "N", none marked
        ''' Selected.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlddlappomnttype() As HtmlSelect
            Dim ctrl As HtmlSelect = New HtmlSelect()
            Me.ddlappomnttype = ctrl
            ctrl.ID = "ddlappomnttype"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "ddltext ")
            Dim item1 As ListItem = Me.__BuildControl__control47()
            Dim item2, item3 As ListItem
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(item1)
            item2 = Me.__BuildControl__control48()
            parser.AddParsedSubObject(item2)
            item3 = Me.__BuildControl__control49()
            parser.AddParsedSubObject(item3)
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds another numeric box limited to three characters with the same digit-stripping
        ''' script; unlike txtbackdateediting it has no inline width.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControltxtblockappotmntbefore() As HtmlInputText
            Dim ctrl As HtmlInputText = New HtmlInputText()
            Me.txtblockappotmntbefore = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtblockappotmntbefore"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            ctrl.MaxLength = 3
            CType(ctrl, IAttributeAccessor).SetAttribute("onkeyup", "this.value=this.value.replace(/[^0-9]/g,'');")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds a third numeric box with the same three-character limit and digit filter, so its
        ''' value can range from empty to 999.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControltxtprevsbookvisitdetlfrm() As HtmlInputText
            Dim ctrl As HtmlInputText = New HtmlInputText()
            Me.txtprevsbookvisitdetlfrm = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtprevsbookvisitdetlfrm"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            ctrl.MaxLength = 3
            CType(ctrl, IAttributeAccessor).SetAttribute("onkeyup", "this.value=this.value.replace(/[^0-9]/g,'');")
            Return ctrl
        End Function

        ''' <summary>
        ''' Option "Y" for ddlappbookigsms, shown as "Yes ".
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControl__control50() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "Y"
            item.Text = "Yes "
            Return item
        End Function

        ''' <summary>
        ''' Option "N" for ddlappbookigsms, shown as "No ".
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControl__control51() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "N"
            item.Text = "No "
            Return item
        End Function

        ''' <summary>
        ''' This list uses "R" for "Not Required" because "N" already stands for "No" in the same
        ''' list, which keeps all three values distinct.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControl__control52() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "R"
            item.Text = "Not Required "
            Return item
        End Function

        ''' <summary>
        ''' Builds ddlappbookigsms with "Y", "N", "R" in that order and nothing preselected.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlddlappbookigsms() As HtmlSelect
            Dim ctrl As HtmlSelect = New HtmlSelect()
            Me.ddlappbookigsms = ctrl
            ctrl.ID = "ddlappbookigsms"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "ddltext ")
            Dim item1 As ListItem = Me.__BuildControl__control50()
            Dim item2, item3 As ListItem
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(item1)
            item2 = Me.__BuildControl__control51()
            parser.AddParsedSubObject(item2)
            item3 = Me.__BuildControl__control52()
            parser.AddParsedSubObject(item3)
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the chkgeneratemrdserial checkbox without a tabindex.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlchkgeneratemrdserial() As HtmlInputCheckBox
            Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkgeneratemrdserial = ctrl
            ctrl.ID = "chkgeneratemrdserial"
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkgeneratemrdserial"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the chkresetmrdyearly checkbox without a tabindex.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlchkresetmrdyearly() As HtmlInputCheckBox
            Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkresetmrdyearly = ctrl
            ctrl.ID = "chkresetmrdyearly"
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkresetmrdyearly"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the chkincltyp2patientinissufile checkbox without a tabindex.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlchkincltyp2patientinissufile() As HtmlInputCheckBox
            Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkincltyp2patientinissufile = ctrl
            ctrl.ID = "chkincltyp2patientinissufile"
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkincltyp2patientinissufile"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Option "Y" for ddlcomplvisitatreg, shown as "Yes ".
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControl__control53() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "Y"
            item.Text = "Yes "
            Return item
        End Function

        ''' <summary>
        ''' Option "N" for ddlcomplvisitatreg, shown as "No" without a trailing space.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControl__control54() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "N"
            item.Text = "No"
            Return item
        End Function

        ''' <summary>
        ''' Builds the ddlcomplvisitatreg Yes/No select, "Y" first.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlddlcomplvisitatreg() As HtmlSelect
            Dim ctrl As HtmlSelect = New HtmlSelect()
            Me.ddlcomplvisitatreg = ctrl
            ctrl.ID = "ddlcomplvisitatreg"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "ddltext ")
            Dim item1 As ListItem = Me.__BuildControl__control53()
            Dim item2 As ListItem
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(item1)
            item2 = Me.__BuildControl__control54()
            parser.AddParsedSubObject(item2)
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds a free-text box with the shared textbox class and no length limit or filter.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControltxtdefaultnationality() As HtmlInputText
            Dim ctrl As HtmlInputText = New HtmlInputText()
            Me.txtdefaultnationality = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtdefaultnationality"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds a hidden input that starts without a value.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlhdndefaultnationality() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdndefaultnationality = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdndefaultnationality"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds a hidden input whose Value is set explicitly, the only hidden field in this group
        ''' given an initial value, so it starts blank.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlhidtxtnationality() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hidtxtnationality = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidtxtnationality"
            ctrl.Value = ""
            Return ctrl
        End Function

        ''' <summary>
        ''' Option "Y" for ddlregwithemiratescard, shown as "Yes ".
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControl__control55() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "Y"
            item.Text = "Yes "
            Return item
        End Function

        ''' <summary>
        ''' Option "N" for ddlregwithemiratescard, shown as "No".
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControl__control56() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "N"
            item.Text = "No"
            Return item
        End Function

        ''' <summary>
        ''' Builds the ddlregwithemiratescard Yes/No select with "Y" first and nothing preselected.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlddlregwithemiratescard() As HtmlSelect
            Dim ctrl As HtmlSelect = New HtmlSelect()
            Me.ddlregwithemiratescard = ctrl
            ctrl.ID = "ddlregwithemiratescard"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "ddltext ")
            Dim item1 As ListItem = Me.__BuildControl__control55()
            Dim item2 As ListItem
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(item1)
            item2 = Me.__BuildControl__control56()
            parser.AddParsedSubObject(item2)
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the chkregionmandatory checkbox, the last control in this group, with no tabindex
        ''' and the same vertical alignment as the other boxes.
        ''' </summary>
        <DebuggerNonUserCode()> _
        Private Function __BuildControlchkregionmandatory() As HtmlInputCheckBox
            Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkregionmandatory = ctrl
            ctrl.ID = "chkregionmandatory"
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkregionmandatory"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

    End Class

End Namespace
