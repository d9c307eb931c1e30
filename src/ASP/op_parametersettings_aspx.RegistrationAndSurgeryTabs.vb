Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class op_parametersettings_aspx
    Inherits Global.OP_ParameterSettings

    ''' <summary>
    ''' Creates the chkmobmandatory checkbox and stores it in the page field of the same name before
    ''' setting it up, so page code that reads the field gets this exact instance. It returns the
    ''' checkbox so tab_2_contents can add it to the tree. DebuggerNonUserCode makes the debugger
    ''' step over the method.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchkmobmandatory() As HtmlInputCheckBox
        Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
        Me.chkmobmandatory = __ctrl
        __ctrl.ID = "chkmobmandatory"
        ' IAttributeAccessor.SetAttribute writes a raw HTML attribute that renders exactly as
        ' given. Several checkboxes in this file share tabindex "22", and elements with equal
        ' tabindex are reached in document order, so their order inside tab_2_contents decides the
        ' keyboard sequence among them.
        CType(__ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        __ctrl.Name = "chkmobmandatory"
        ' Inline style centres the box vertically against the label text next to it; this does not
        ' change what posts back.
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the txtcrosconsultgracedays text box and assigns it to its page field first, so the
    ''' field and the rendered input are the same object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtcrosconsultgracedays() As HtmlInputText
        Dim __ctrl As HtmlInputText = New HtmlInputText()
        Me.txtcrosconsultgracedays = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtcrosconsultgracedays"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
        ' The handler returns NumbersOnly's result, so the browser drops a keystroke whenever that
        ' call returns false; it filters typing only.
        CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
        ' MaxLength renders as the maxlength attribute, so the browser stops entry at two
        ' characters. Typing "120" leaves "12", so the largest value that can be typed is 99.
        ' Server code should still parse the posted text.
        __ctrl.MaxLength = 2
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds chkpatientphoto the same way as chkmobmandatory: field assigned first, the same
    ''' tabindex of "22" and inline vertical alignment. tab_2_contents places it just before the
    ''' hidden input hdnpatphoto.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchkpatientphoto() As HtmlInputCheckBox
        Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
        Me.chkpatientphoto = __ctrl
        __ctrl.ID = "chkpatientphoto"
        CType(__ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        __ctrl.Name = "chkpatientphoto"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a hidden input whose Value posts back with the form but is never shown.
    ''' tab_2_contents renders it right after chkpatientphoto, separated only by whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnpatphoto() As HtmlInputHidden
        Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdnpatphoto = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdnpatphoto"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds ddlgeneralpattype with no options. It renders as an empty select, and posts nothing
    ''' selectable, unless entries are added to its Items after this point.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlgeneralpattype() As HtmlSelect
        Dim __ctrl As HtmlSelect = New HtmlSelect()
        Me.ddlgeneralpattype = __ctrl
        __ctrl.ID = "ddlgeneralpattype"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "ddltext")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Hidden partner of ddlgeneralpattype; tab_2_contents places it directly after that select, so
    ''' its Value posts back alongside the selection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdngeneralpattype() As HtmlInputHidden
        Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdngeneralpattype = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdngeneralpattype"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Value "C" is what posts back and what SelectedValue returns for this choice; Text, with its
    ''' trailing space, is only the visible label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlrdRegtypeCommon() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "C"
        __ctrl.Text = "Common "
        Return __ctrl
    End Function

    ''' <summary>
    ''' Value "U" identifies this choice on postback; the label text is rendered exactly as written
    ''' here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlrdRegtypeUaeStandard() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "U"
        __ctrl.Text = "UAE Standared "
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the items in display order, so "C" is index 0 and "U" is index 1. Neither is marked
    ''' Selected, so no radio button starts checked and SelectedValue is an empty string until the
    ''' user picks one or code selects one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlrdRegtypeItems(ByVal __ctrl As ListItemCollection)
        Dim commonItem As ListItem = Me.__BuildControlrdRegtypeCommon()
        __ctrl.Add(commonItem)
        Dim uaeStandardItem As ListItem = Me.__BuildControlrdRegtypeUaeStandard()
        __ctrl.Add(uaeStandardItem)
    End Sub

    ''' <summary>
    ''' Builds rdRegtype, the only RadioButtonList in this file. It is a web control, unlike most
    ''' controls here, which are HTML controls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlrdRegtype() As RadioButtonList
        Dim __ctrl As RadioButtonList = New RadioButtonList()
        Me.rdRegtype = __ctrl
        ' The stylesheet skin is applied before the ID and items are set, so values set here or
        ' later by the page override matching skin values rather than being overwritten by them.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "rdRegtype"
        ' Fills Items in place before the list is returned, so the list already has both choices
        ' when it enters the tree and postback data can match them.
        Me.__BuildControlrdRegtypeItems(__ctrl.Items)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds chkautodobcalc with the same shared checkbox setup: field first, tabindex "22",
    ''' inline vertical alignment.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchkautodobcalc() As HtmlInputCheckBox
        Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
        Me.chkautodobcalc = __ctrl
        __ctrl.ID = "chkautodobcalc"
        CType(__ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        __ctrl.Name = "chkautodobcalc"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Placeholder option. Because it is added first and nothing is marked Selected, an untouched
    ''' DropDownList shows "--Select--" and posts "N".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlOpPayModeSelect() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "N"
        __ctrl.Text = "--Select--"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Credit choice; "R" is the value that posts back, not the label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlOpPayModeCredit() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "R"
        __ctrl.Text = "Credit"
        Return __ctrl
    End Function

    ''' <summary>
    ''' "O" is the posted value for this choice. Each of the three values is distinct, so
    ''' SelectedValue identifies the choice without ambiguity.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlOpPayModeOpCredit() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "O"
        __ctrl.Text = "OP Credit"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the options in display order, giving indexes 0, 1 and 2 for "N", "R" and "O".
    ''' SelectedIndex 0 therefore means the placeholder is still showing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlddlOpPayModeItems(ByVal __ctrl As ListItemCollection)
        Dim selectItem As ListItem = Me.__BuildControlddlOpPayModeSelect()
        __ctrl.Add(selectItem)
        Dim creditItem As ListItem = Me.__BuildControlddlOpPayModeCredit()
        __ctrl.Add(creditItem)
        Dim opCreditItem As ListItem = Me.__BuildControlddlOpPayModeOpCredit()
        __ctrl.Add(opCreditItem)
    End Sub

    ''' <summary>
    ''' Builds ddlOpPayMode as a DropDownList web control. As with rdRegtype, the skin is applied
    ''' before the ID and items so explicit settings win over skin values.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlOpPayMode() As DropDownList
        Dim __ctrl As DropDownList = New DropDownList()
        Me.ddlOpPayMode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ddlOpPayMode"
        Me.__BuildControlddlOpPayModeItems(__ctrl.Items)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds txtseniorcitizagelimit with the same numeric keypress filter and two-character limit
    ''' as txtcrosconsultgracedays, so values typed into it run from 0 to 99.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtseniorcitizagelimit() As HtmlInputText
        Dim __ctrl As HtmlInputText = New HtmlInputText()
        Me.txtseniorcitizagelimit = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtseniorcitizagelimit"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
        CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
        __ctrl.MaxLength = 2
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds txtsenrcitiztype with neither a keypress filter nor a MaxLength, so the browser
    ''' accepts text of any length. In tab_2_contents it is followed by hdnsenrcitiztype.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtsenrcitiztype() As HtmlInputText
        Dim __ctrl As HtmlInputText = New HtmlInputText()
        Me.txtsenrcitiztype = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtsenrcitiztype"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Hidden partner of txtsenrcitiztype. Its Value posts back with the form while staying
    ''' invisible.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnsenrcitiztype() As HtmlInputHidden
        Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdnsenrcitiztype = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdnsenrcitiztype"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds chknamesplitinregscreen with the shared checkbox setup. Checked reflects the posted
    ''' state after postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchknamesplitinregscreen() As HtmlInputCheckBox
        Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
        Me.chknamesplitinregscreen = __ctrl
        __ctrl.ID = "chknamesplitinregscreen"
        CType(__ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        __ctrl.Name = "chknamesplitinregscreen"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds chkdocwiseregrenewal the same way. Its page field is set before any attribute, like
    ''' every builder here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchkdocwiseregrenewal() As HtmlInputCheckBox
        Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
        Me.chkdocwiseregrenewal = __ctrl
        __ctrl.ID = "chkdocwiseregrenewal"
        CType(__ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        __ctrl.Name = "chkdocwiseregrenewal"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' "Y" is the value this option posts; the label carries a trailing space that only affects
    ''' display.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlblockvstadmittpatientYes() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "Y"
        __ctrl.Text = "Yes "
        Return __ctrl
    End Function

    ''' <summary>
    ''' "N" is the value posted when this option is chosen.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlblockvstadmittpatientNo() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "N"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Unlike ddlOpPayMode, this HtmlSelect receives its options through
    ''' IParserAccessor.AddParsedSubObject instead of Items.Add. HtmlSelect accepts ListItem
    ''' children this way and appends them to Items. Yes is added first, so with nothing marked
    ''' selected the browser shows "Yes " and SelectedIndex reads 0.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlblockvstadmittpatient() As HtmlSelect
        Dim __ctrl As HtmlSelect = New HtmlSelect()
        Me.ddlblockvstadmittpatient = __ctrl
        __ctrl.ID = "ddlblockvstadmittpatient"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "ddltext ")
        Dim yesItem As ListItem = Me.__BuildControlddlblockvstadmittpatientYes()
        Dim noItem As ListItem
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(yesItem)
        noItem = Me.__BuildControlddlblockvstadmittpatientNo()
        __parser.AddParsedSubObject(noItem)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds chkpassreqforregandvisit with the shared checkbox setup; tab_2_contents places it
    ''' just before txtminimumdob.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchkpassreqforregandvisit() As HtmlInputCheckBox
        Dim __ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
        Me.chkpassreqforregandvisit = __ctrl
        __ctrl.ID = "chkpassreqforregandvisit"
        CType(__ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        __ctrl.Name = "chkpassreqforregandvisit"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds txtminimumdob with an empty style attribute, which renders as style="". There is no
    ''' length limit or key filter, so free text posts back and any date value must be parsed from
    ''' it on the server.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtminimumdob() As HtmlInputText
        Dim __ctrl As HtmlInputText = New HtmlInputText()
        Me.txtminimumdob = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtminimumdob"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "")
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the div tab_2_contents and fills it with static markup chunks and the page's input
    ''' controls. Each builder it calls also assigns its page field, so those fields refer to live
    ''' controls once this method has returned.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltab_2_contents() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.tab_2_contents = __ctrl
        ' Marks this page as the div's owning template control before any children are parsed into
        ' it.
        __ctrl.TemplateControl = Me
        __ctrl.ID = "tab_2_contents"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "tab_contents")
        ' Every child goes in through AddParsedSubObject, and the order of these calls is the
        ' render order: markup chunk, control, next chunk. Moving a builder call past a literal
        ' call moves that control into different surrounding HTML.
        Dim __parser As IParserAccessor = __ctrl
        ' CreateResourceBasedLiteralControl takes an offset, a length and an ASCII-only flag, and
        ' returns a literal holding that slice of the page's stored string resource. Slices here
        ' are contiguous: 45763 + 896 = 46659, which is the next offset used.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(45763, 896, True))
        Dim ctlweeklyholiday As HtmlSelect = Me.__BuildControlddlweeklyholiday()
        __parser.AddParsedSubObject(ctlweeklyholiday)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(46659, 499, True))
        Dim ctlpatgeneratemode As HtmlSelect = Me.__BuildControlddlpatgeneratemode()
        __parser.AddParsedSubObject(ctlpatgeneratemode)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(47158, 484, True))
        Dim ctlcollectcharttakebyissu As HtmlInputCheckBox = Me.__BuildControlchkcollectcharttakebyissu()
        __parser.AddParsedSubObject(ctlcollectcharttakebyissu)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(47642, 464, True))
        Dim ctlbackdateediting As HtmlInputText = Me.__BuildControltxtbackdateediting()
        __parser.AddParsedSubObject(ctlbackdateediting)
        ' A plain LiteralControl holding only a line break and indentation. It takes no resource
        ' text, so the next offset still continues the previous slice: 47642 + 464 = 48106.
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        Dim ctlEditmode As DropDownList = Me.__BuildControlddlEditmode()
        __parser.AddParsedSubObject(ctlEditmode)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(48106, 467, True))
        Dim ctlenableautochartout As HtmlInputCheckBox = Me.__BuildControlchkenableautochartout()
        __parser.AddParsedSubObject(ctlenableautochartout)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(48573, 441, True))
        Dim ctlkeeprecrdas As HtmlSelect = Me.__BuildControlddlkeeprecrdas()
        __parser.AddParsedSubObject(ctlkeeprecrdas)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(49014, 473, True))
        Dim ctlchartwisepatient As HtmlInputCheckBox = Me.__BuildControlchkchartwisepatient()
        __parser.AddParsedSubObject(ctlchartwisepatient)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(49487, 485, True))
        Dim ctldisccategoryforBill As HtmlInputCheckBox = Me.__BuildControlchkdisccategoryforBill()
        __parser.AddParsedSubObject(ctldisccategoryforBill)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(49972, 486, True))
        Dim ctldiscauthoforBill As HtmlInputCheckBox = Me.__BuildControlchkdiscauthoforBill()
        __parser.AddParsedSubObject(ctldiscauthoforBill)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(50458, 463, True))
        Dim ctlforiegnerscheme As HtmlInputText = Me.__BuildControltxtforiegnerscheme()
        __parser.AddParsedSubObject(ctlforiegnerscheme)
        ' Whitespace only. It separates txtforiegnerscheme from its hidden partner
        ' hdnforiegnerscheme without any label markup between them.
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        Dim ctlhdnforiegnerscheme As HtmlInputHidden = Me.__BuildControlhdnforiegnerscheme()
        __parser.AddParsedSubObject(ctlhdnforiegnerscheme)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(50921, 471, True))
        Dim ctlrefwithreqonly As HtmlInputCheckBox = Me.__BuildControlchkrefwithreqonly()
        __parser.AddParsedSubObject(ctlrefwithreqonly)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(51392, 473, True))
        Dim ctlconfirmsginissufile As HtmlSelect = Me.__BuildControlddlconfirmsginissufile()
        __parser.AddParsedSubObject(ctlconfirmsginissufile)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(51865, 504, True))
        Dim ctldocattachinconsole As HtmlInputCheckBox = Me.__BuildControlchkdocattachinconsole()
        __parser.AddParsedSubObject(ctldocattachinconsole)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(52369, 501, True))
        Dim ctlpassreqforsavingconsole As HtmlInputCheckBox = Me.__BuildControlchkpassreqforsavingconsole()
        __parser.AddParsedSubObject(ctlpassreqforsavingconsole)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(52870, 471, True))
        Dim ctldepostgbankreq As HtmlInputCheckBox = Me.__BuildControlchkdepostgbankreq()
        __parser.AddParsedSubObject(ctldepostgbankreq)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(53341, 486, True))
        Dim ctlFeedback As HtmlSelect = Me.__BuildControlddlFeedback()
        __parser.AddParsedSubObject(ctlFeedback)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(53827, 773, True))
        Dim ctlappomnttype As HtmlSelect = Me.__BuildControlddlappomnttype()
        __parser.AddParsedSubObject(ctlappomnttype)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(54600, 471, True))
        Dim ctlblockappotmntbefore As HtmlInputText = Me.__BuildControltxtblockappotmntbefore()
        __parser.AddParsedSubObject(ctlblockappotmntbefore)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(55071, 482, True))
        Dim ctlprevsbookvisitdetlfrm As HtmlInputText = Me.__BuildControltxtprevsbookvisitdetlfrm()
        __parser.AddParsedSubObject(ctlprevsbookvisitdetlfrm)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(55553, 462, True))
        Dim ctlappbookigsms As HtmlSelect = Me.__BuildControlddlappbookigsms()
        __parser.AddParsedSubObject(ctlappbookigsms)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(56015, 1178, True))
        Dim ctlgeneratemrdserial As HtmlInputCheckBox = Me.__BuildControlchkgeneratemrdserial()
        __parser.AddParsedSubObject(ctlgeneratemrdserial)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(57193, 472, True))
        Dim ctlresetmrdyearly As HtmlInputCheckBox = Me.__BuildControlchkresetmrdyearly()
        __parser.AddParsedSubObject(ctlresetmrdyearly)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(57665, 516, True))
        Dim ctlincltyp2patientinissufile As HtmlInputCheckBox = Me.__BuildControlchkincltyp2patientinissufile()
        __parser.AddParsedSubObject(ctlincltyp2patientinissufile)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(58181, 819, True))
        Dim ctlcomplvisitatreg As HtmlSelect = Me.__BuildControlddlcomplvisitatreg()
        __parser.AddParsedSubObject(ctlcomplvisitatreg)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(59000, 466, True))
        Dim ctldefaultnationality As HtmlInputText = Me.__BuildControltxtdefaultnationality()
        __parser.AddParsedSubObject(ctldefaultnationality)
        ' txtdefaultnationality is followed by two hidden inputs, hdndefaultnationality and
        ' hidtxtnationality, each separated by whitespace only. All three values post back
        ' together.
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        Dim ctlhdndefaultnationality As HtmlInputHidden = Me.__BuildControlhdndefaultnationality()
        __parser.AddParsedSubObject(ctlhdndefaultnationality)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        Dim ctlhidtxtnationality As HtmlInputHidden = Me.__BuildControlhidtxtnationality()
        __parser.AddParsedSubObject(ctlhidtxtnationality)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(59466, 483, True))
        Dim ctlregwithemiratescard As HtmlSelect = Me.__BuildControlddlregwithemiratescard()
        __parser.AddParsedSubObject(ctlregwithemiratescard)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(59949, 514, True))
        Dim ctlregionmandatory As HtmlInputCheckBox = Me.__BuildControlchkregionmandatory()
        __parser.AddParsedSubObject(ctlregionmandatory)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(60463, 508, True))
        ' From here, builders defined in this file are called in order. Each slot sits between two
        ' resource slices, for example 60463 + 508 = 60971 for chkmobmandatory.
        Dim ctlmobmandatory As HtmlInputCheckBox = Me.__BuildControlchkmobmandatory()
        __parser.AddParsedSubObject(ctlmobmandatory)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(60971, 476, True))
        Dim ctlcrosconsultgracedays As HtmlInputText = Me.__BuildControltxtcrosconsultgracedays()
        __parser.AddParsedSubObject(ctlcrosconsultgracedays)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(61447, 483, True))
        Dim ctlpatientphoto As HtmlInputCheckBox = Me.__BuildControlchkpatientphoto()
        __parser.AddParsedSubObject(ctlpatientphoto)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        Dim ctlhdnpatphoto As HtmlInputHidden = Me.__BuildControlhdnpatphoto()
        __parser.AddParsedSubObject(ctlhdnpatphoto)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(61930, 521, True))
        Dim ctlgeneralpattype As HtmlSelect = Me.__BuildControlddlgeneralpattype()
        __parser.AddParsedSubObject(ctlgeneralpattype)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        Dim ctlhdngeneralpattype As HtmlInputHidden = Me.__BuildControlhdngeneralpattype()
        __parser.AddParsedSubObject(ctlhdngeneralpattype)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(62451, 502, True))
        ' rdRegtype is a RadioButtonList web control placed among HTML controls inside the same
        ' div. It renders its own markup for the two choices between the surrounding slices.
        Dim ctlRegtype As RadioButtonList = Me.__BuildControlrdRegtype()
        __parser.AddParsedSubObject(ctlRegtype)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(62953, 452, True))
        Dim ctlautodobcalc As HtmlInputCheckBox = Me.__BuildControlchkautodobcalc()
        __parser.AddParsedSubObject(ctlautodobcalc)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(63405, 449, True))
        ' ddlOpPayMode arrives with its three options already filled, so the placeholder shows
        ' when the tab first renders.
        Dim ctlOpPayMode As DropDownList = Me.__BuildControlddlOpPayMode()
        __parser.AddParsedSubObject(ctlOpPayMode)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(63854, 689, True))
        Dim ctlseniorcitizagelimit As HtmlInputText = Me.__BuildControltxtseniorcitizagelimit()
        __parser.AddParsedSubObject(ctlseniorcitizagelimit)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(64543, 466, True))
        Dim ctlsenrcitiztype As HtmlInputText = Me.__BuildControltxtsenrcitiztype()
        __parser.AddParsedSubObject(ctlsenrcitiztype)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        Dim ctlhdnsenrcitiztype As HtmlInputHidden = Me.__BuildControlhdnsenrcitiztype()
        __parser.AddParsedSubObject(ctlhdnsenrcitiztype)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(65009, 483, True))
        Dim ctlnamesplitinregscreen As HtmlInputCheckBox = Me.__BuildControlchknamesplitinregscreen()
        __parser.AddParsedSubObject(ctlnamesplitinregscreen)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(65492, 481, True))
        Dim ctldocwiseregrenewal As HtmlInputCheckBox = Me.__BuildControlchkdocwiseregrenewal()
        __parser.AddParsedSubObject(ctldocwiseregrenewal)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(65973, 458, True))
        ' ddlblockvstadmittpatient already holds its Yes and No options when it is added here.
        Dim ctlblockvstadmittpatient As HtmlSelect = Me.__BuildControlddlblockvstadmittpatient()
        __parser.AddParsedSubObject(ctlblockvstadmittpatient)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(66431, 512, True))
        Dim ctlpassreqforregandvisit As HtmlInputCheckBox = Me.__BuildControlchkpassreqforregandvisit()
        __parser.AddParsedSubObject(ctlpassreqforregandvisit)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(66943, 458, True))
        Dim ctlminimumdob As HtmlInputText = Me.__BuildControltxtminimumdob()
        __parser.AddParsedSubObject(ctlminimumdob)
        ' The final literal closes a cell, a row, a table and a div. Any child added after it
        ' would render outside that table.
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                            </tr>" & vbCrLf & "                                        </table>" & vbCrLf & "                                    </div>" & vbCrLf & "                                "))
        ' Returns the filled div to the caller, which adds it to the tab markup.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the txtregistration text box, field assigned first, with no length limit or key
    ''' filter, so any text posts back.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtregistration() As HtmlInputText
        Dim __ctrl As HtmlInputText = New HtmlInputText()
        Me.txtregistration = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtregistration"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds hdnregistration, a hidden input whose Value posts back without being displayed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnregistration() As HtmlInputHidden
        Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdnregistration = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdnregistration"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds txtconsultation with the same plain text-box setup as txtregistration.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtconsultation() As HtmlInputText
        Dim __ctrl As HtmlInputText = New HtmlInputText()
        Me.txtconsultation = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtconsultation"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds hdnconsultation, a hidden input carried with the form alongside txtconsultation's
    ''' text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnconsultation() As HtmlInputHidden
        Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdnconsultation = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdnconsultation"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds txtregrenewal with the same plain text-box setup: type, ID and textbox class, with no
    ''' key filter or MaxLength.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtregrenewal() As HtmlInputText
        Dim __ctrl As HtmlInputText = New HtmlInputText()
        Me.txtregrenewal = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtregrenewal"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
        Return __ctrl
    End Function

    End Class
End Namespace
