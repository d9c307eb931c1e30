Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class op_parametersettings_aspx
    Inherits Global.OP_ParameterSettings
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Set after the first instance has read the string resource and built the dependency list.
    ''' Because it is Shared, it is one flag for every instance of this page in the process, and
    ''' later instances skip that work.
    ''' </summary>
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' Shared copy of the object that ReadStringResource returned; it is read once and reused by
    ''' every instance.
    ''' </summary>
    Private Shared __stringResource As Object

    ''' <summary>
    ''' The two page files wrapped by GetWrappedFileDependencies; built once and shared by all
    ''' instances.
    ''' </summary>
    Private Shared __fileDependencies As Object

    ''' <summary>
    ''' Sets the virtual path on every instance, while the resource read and the dependency list are
    ''' done only while __initialized is still False. The dependencies array is declared with upper
    ''' bound 1, which gives exactly two slots, one for the markup file and one for its code file.
    ''' Server.ScriptTimeout is measured in seconds and is set on each construction, outside the
    ''' one-time block.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/OP/ParameterSettings.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/OP/ParameterSettings.aspx"
            dependencies(1) = "~/OP/ParameterSettings.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' Returning False turns off automatic binding of handlers by method name, such as Page_Load.
    ''' Page events therefore reach only handlers that are attached explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' The Content-Type meta declares UTF-8, which matches the UTF-8 resource text that
    ''' __Render__control2 writes into the head.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlMeta
        Dim ctrl As New HtmlMeta()
        CType(ctrl, IAttributeAccessor).SetAttribute("http-equiv", "Content-Type")
        ctrl.Content = "text/html; charset=utf-8"
        Return ctrl
    End Function

    ''' <summary>
    ''' The viewport meta fixes the scale at 1.0 and turns off user zoom in mobile browsers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As HtmlMeta
        Dim ctrl As New HtmlMeta()
        ctrl.Content = "width=device-width, initial-scale=1.0, maximum-scale=1.0, user-scalable=0"
        ctrl.Name = "viewport"
        Return ctrl
    End Function

    ''' <summary>
    ''' The title's only child is a single literal, and the trailing line break and spaces are part
    ''' of it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As HtmlTitle
        Dim ctrl As New HtmlTitle()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Ellíder EMR :: Settings >> Easy to Use Web EMR for your clinical requirements." & vbCrLf & "    "))
        Return ctrl
    End Function

    ''' <summary>
    ''' The favicon path is relative to the page's folder, so under ~/OP/ it resolves one level up.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As HtmlLink
        Dim ctrl As New HtmlLink()
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "shortcut icon")
        ctrl.Href = "../Img/favicon.ico"
        Return ctrl
    End Function

    ''' <summary>
    ''' This stylesheet href, like those in the next three methods, is relative to ~/OP/. Moving the
    ''' page to another folder changes the files they point at.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "../css/EMRStyle.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "../CSS/EMRPatientRecord.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the head with eight children in a fixed order: two meta tags, the title and five
    ''' links. It then replaces the normal child rendering with __Render__control2, which addresses
    ''' the children by index. Adding, removing or reordering a child here therefore changes which
    ''' element each index in that method writes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As HtmlHead
        Dim ctrl As New HtmlHead("head")
        Dim metaContentType As HtmlMeta = Me.__BuildControl__control3()
        Dim metaViewport As HtmlMeta
        Dim headTitle As HtmlTitle
        Dim linkIcon, linkStyle, linkRecord, linkJqueryUi, linkJqueryUiCss As HtmlLink
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(metaContentType)
        metaViewport = Me.__BuildControl__control4()
        parser.AddParsedSubObject(metaViewport)
        headTitle = Me.__BuildControl__control5()
        parser.AddParsedSubObject(headTitle)
        linkIcon = Me.__BuildControl__control6()
        parser.AddParsedSubObject(linkIcon)
        linkStyle = Me.__BuildControl__control7()
        parser.AddParsedSubObject(linkStyle)
        linkRecord = Me.__BuildControl__control8()
        parser.AddParsedSubObject(linkRecord)
        linkJqueryUi = Me.__BuildControl__control9()
        parser.AddParsedSubObject(linkJqueryUi)
        linkJqueryUiCss = Me.__BuildControl__control10()
        parser.AddParsedSubObject(linkJqueryUiCss)
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control2))
        Return ctrl
    End Function

    ''' <summary>
    ''' Renders the head in this order: children 0 to 6 (two metas, the title and four links), a
    ''' first resource segment, child 7 (the last jQuery UI link), then the script text. The script
    ''' is written as resource segments and inline strings, with Session("HoCode") written between
    ''' them. Each request URL built in the script therefore carries that value as its MhCode
    ''' parameter.
    ''' </summary>
    Private Sub __Render__control2(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        parameterContainer.Controls(0).RenderControl(__w)
        parameterContainer.Controls(1).RenderControl(__w)
        parameterContainer.Controls(2).RenderControl(__w)
        parameterContainer.Controls(3).RenderControl(__w)
        parameterContainer.Controls(4).RenderControl(__w)
        parameterContainer.Controls(5).RenderControl(__w)
        parameterContainer.Controls(6).RenderControl(__w)
        ' The resource segments run end to end: 0 + 424 = 424 starts the next one, and 424 + 20449
        ' = 20873 is the offset used after the inline strings. The inline writes use up no
        ' resource range.
        Me.WriteUTF8ResourceString(__w, 0, 424, True)
        parameterContainer.Controls(7).RenderControl(__w)
        Me.WriteUTF8ResourceString(__w, 424, 20449, True)
        ' Session("HoCode") is written as an object. When the session has no such key it is
        ' Nothing, TextWriter.Write writes nothing, and the script gets an empty value between its
        ' two quote characters.
        __w.Write(Me.Session("HoCode"))
        ' Closes the search URL of the previous case and opens the "txtprocorderoutlet" case. That
        ' label is the same string as the ID set in __BuildControltxtprocorderoutlet, so the two
        ' must be changed together.
        __w.Write("' + ""&searchval="" + escape(sCurWord);" & vbCrLf & "                     break;" & vbCrLf & "                 case ""txtprocorderoutlet"":" & vbCrLf & "                     RequestUrl = ""../OP/ParameterAjaxRequest.aspx?ReqType=txtprocorderoutlet&MhCode="" + '")
        __w.Write(Me.Session("HoCode"))
        Me.WriteUTF8ResourceString(__w, 20873, 307, True)
        __w.Write(Me.Session("HoCode"))
        Me.WriteUTF8ResourceString(__w, 21180, 437, True)
        __w.Write(Me.Session("HoCode"))
        ' Upper-cases the search word for the preceding case only, then opens the
        ' "txtpharmacyoutlet" case, whose label matches the txtpharmacyoutlet control's ID.
        __w.Write("' + ""&searchval="" + escape(sCurWord.toUpperCase());" & vbCrLf & "                     break;" & vbCrLf & "                 case ""txtpharmacyoutlet"":" & vbCrLf & "                     RequestUrl = ""../OP/ParameterAjaxRequest.aspx?ReqType=txtpharmacyoutlet&MhCode="" + '")
        __w.Write(Me.Session("HoCode"))
        ' Opens the "txtpharmacycounter" case, whose URL also carries type=repeater in addition to
        ' the ReqType and MhCode parameters.
        __w.Write("' + ""&searchval="" + escape(sCurWord);" & vbCrLf & "                     break;" & vbCrLf & "                 case ""txtpharmacycounter"":" & vbCrLf & "                     RequestUrl = ""../OP/ParameterAjaxRequest.aspx?ReqType=txtpharmacycounter&type=repeater&MhCode="" + '")
        __w.Write(Me.Session("HoCode"))
        Me.WriteUTF8ResourceString(__w, 21617, 293, True)
        __w.Write(Me.Session("HoCode"))
        Me.WriteUTF8ResourceString(__w, 21910, 336, True)
        __w.Write(Me.Session("HoCode"))
        ' The chain continues: 22246 + 2821 = 25067, 25067 + 1670 = 26737, and so on up to the
        ' final segment at 28783, whose 16980 characters finish the head.
        Me.WriteUTF8ResourceString(__w, 22246, 2821, True)
        __w.Write(Me.Session("HoCode"))
        Me.WriteUTF8ResourceString(__w, 25067, 1670, True)
        __w.Write(Me.Session("HoCode"))
        Me.WriteUTF8ResourceString(__w, 26737, 478, True)
        __w.Write(Me.Session("HoCode"))
        Me.WriteUTF8ResourceString(__w, 27215, 507, True)
        __w.Write(Me.Session("HoCode"))
        Me.WriteUTF8ResourceString(__w, 27722, 513, True)
        __w.Write(Me.Session("HoCode"))
        Me.WriteUTF8ResourceString(__w, 28235, 548, True)
        __w.Write(Me.Session("HoCode"))
        Me.WriteUTF8ResourceString(__w, 28783, 16980, True)
    End Sub

    ''' <summary>
    ''' Title bar div with class TitleDisplay and the fixed text "Op Parameter".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControldivPatientTitle() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.divPatientTitle = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "TitleDisplay")
        ctrl.ID = "divPatientTitle"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        Op Parameter" & vbCrLf & "    "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden field hdntabid starts out empty. form1 places it outside UpdatePanel1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdntabid() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hdntabid = ctrl
        ctrl.ID = "hdntabid"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.Value = ""
        Return ctrl
    End Function

    ''' <summary>
    ''' ScriptManager1 is added to form1 ahead of UpdatePanel1, which depends on it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlScriptManager1() As ScriptManager
        Dim ctrl As New ScriptManager()
        Me.ScriptManager1 = ctrl
        ctrl.ID = "ScriptManager1"
        Return ctrl
    End Function

    ''' <summary>
    ''' Shown as "Yes " with a trailing space; only the Value "Y" is posted.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As ListItem
        Dim item As New ListItem()
        item.Value = "Y"
        item.Text = "Yes "
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As ListItem
        Dim item As New ListItem()
        item.Value = "N"
        item.Text = "No "
        Return item
    End Function

    ''' <summary>
    ''' Builds ddlcharinpat as an HtmlSelect with "Y" and then "N". When page code selects nothing,
    ''' the browser shows the first option, so an unset list posts "Y".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlcharinpat() As HtmlSelect
        Dim ctrl As New HtmlSelect()
        Me.ddlcharinpat = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "ddlcharinpat"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "ddltext")
        Dim itemYes As ListItem = Me.__BuildControl__control12()
        Dim itemNo As ListItem
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(itemYes)
        itemNo = Me.__BuildControl__control13()
        parser.AddParsedSubObject(itemNo)
        Return ctrl
    End Function

    ''' <summary>
    ''' txtfirstchar is capped at 2 characters through the rendered maxlength attribute, which only
    ''' the browser enforces.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtfirstchar() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        Me.txtfirstchar = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.MaxLength = 2
        ctrl.ID = "txtfirstchar"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
        Return ctrl
    End Function

    ''' <summary>
    ''' Visible outlet text box. Its hidden companion, hdnoutlet, is added right after it in
    ''' __BuildControl__control11.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtoutlet() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        Me.txtoutlet = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtoutlet"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden companion to txtoutlet; no initial value is set here, so it starts empty.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnoutlet() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hdnoutlet = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnoutlet"
        Return ctrl
    End Function

    ''' <summary>
    ''' The ID "txtprocorderoutlet" is the same string that the head script uses as a case label
    ''' when it builds its lookup URL, so the ID and the script text must change together.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtprocorderoutlet() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        Me.txtprocorderoutlet = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtprocorderoutlet"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnprocorderoutlet() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hdnprocorderoutlet = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnprocorderoutlet"
        Return ctrl
    End Function

    ''' <summary>
    ''' Text box for the consult billing counter; hdnconsultbillingcounter, built next, is its
    ''' hidden companion.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtconsultbillingcounter() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        Me.txtconsultbillingcounter = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtconsultbillingcounter"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnconsultbillingcounter() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hdnconsultbillingcounter = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnconsultbillingcounter"
        Return ctrl
    End Function

    ''' <summary>
    ''' Checkbox chkrefallow with the shared tabindex 22 and middle alignment; equal tabindex values
    ''' are visited in document order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchkrefallow() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        Me.chkrefallow = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "chkrefallow"
        CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chkrefallow"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtappointmentstopreq() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        Me.txtappointmentstopreq = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtappointmentstopreq"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
        Return ctrl
    End Function

    ''' <summary>
    ''' chksepcashcounter follows the same checkbox pattern, with tabindex 22 and its Name equal to
    ''' its ID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchksepcashcounter() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        Me.chksepcashcounter = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "chksepcashcounter"
        CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chksepcashcounter"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
        Return ctrl
    End Function

    ''' <summary>
    ''' First option of ddlissuedfiledetails, posting "A"; "N" and "Y" follow it in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As ListItem
        Dim item As New ListItem()
        item.Value = "A"
        item.Text = "Visit Without Appointment"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As ListItem
        Dim item As New ListItem()
        item.Value = "N"
        item.Text = "Visit "
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As ListItem
        Dim item As New ListItem()
        item.Value = "Y"
        item.Text = "All "
        Return item
    End Function

    ''' <summary>
    ''' Builds ddlissuedfiledetails with three options. "A" comes first, so it is the browser's
    ''' default when nothing is selected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlissuedfiledetails() As HtmlSelect
        Dim ctrl As New HtmlSelect()
        Me.ddlissuedfiledetails = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "ddlissuedfiledetails"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "ddltext ")
        Dim itemWithoutAppointment As ListItem = Me.__BuildControl__control14()
        Dim itemVisit, itemAll As ListItem
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(itemWithoutAppointment)
        itemVisit = Me.__BuildControl__control15()
        parser.AddParsedSubObject(itemVisit)
        itemAll = Me.__BuildControl__control16()
        parser.AddParsedSubObject(itemAll)
        Return ctrl
    End Function

    ''' <summary>
    ''' txtvisitclosedays accepts up to 3 characters at 20 percent width. Its onkeypress returns the
    ''' result of the page's NumbersOnly function, and a False return cancels that key press.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtvisitclosedays() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        Me.txtvisitclosedays = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.MaxLength = 3
        ctrl.ID = "txtvisitclosedays"
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 20%;")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
        Return ctrl
    End Function

    ''' <summary>
    ''' txtNationalIDFormat takes a mask of up to 50 characters. The tooltip gives the mask symbols:
    ''' 9 for a digit, a for a letter and * for either, so "a999" describes one letter followed by
    ''' three digits.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtNationalIDFormat() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        Me.txtNationalIDFormat = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.MaxLength = 50
        ctrl.ID = "txtNationalIDFormat"
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "9 : [0 to 9] , a: [A to Z and a to z] ,  *: [A to Z, a to z, 0 to 9]")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
        Return ctrl
    End Function

    ''' <summary>
    ''' Uses the same mask symbols and tooltip as the national ID format, but is capped at 25
    ''' characters.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtMobileNoFormat() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        Me.txtMobileNoFormat = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.MaxLength = 25
        ctrl.ID = "txtMobileNoFormat"
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "9 : [0 to 9] , a: [A to Z and a to z] ,  *: [A to Z, a to z, 0 to 9]")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
        Return ctrl
    End Function

    ''' <summary>
    ''' Registration fee box: right-aligned, capped at 13 characters, with key presses filtered
    ''' through NumbersOnly. These attributes are independent of each other, so the order in which
    ''' they are set does not matter.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtregistrationfee() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        Me.txtregistrationfee = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtregistrationfee"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "text-align: right;")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
        ctrl.MaxLength = 13
        Return ctrl
    End Function

    ''' <summary>
    ''' Renewal fee box with the same alignment, 13-character cap and NumbersOnly filter as the
    ''' registration fee, set in a different order to the same effect.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtregrenewalfee() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        Me.txtregrenewalfee = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtregrenewalfee"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "text-align: right;")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
        ctrl.MaxLength = 13
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
        Return ctrl
    End Function

    ''' <summary>
    ''' On every key release, onkeyup strips out each non-digit, so typing "1a2" leaves "12". With
    ''' the 3-character cap the largest value that can be entered is 999.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtrenewalperiod() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        Me.txtrenewalperiod = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtrenewalperiod"
        ctrl.MaxLength = 3
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeyup", "this.value=this.value.replace(/[^0-9]/g,'');")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As ListItem
        Dim item As New ListItem()
        item.Value = "M"
        item.Text = "Months "
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As ListItem
        Dim item As New ListItem()
        item.Value = "D"
        item.Text = "Days "
        Return item
    End Function

    ''' <summary>
    ''' ddlregrenewperiod offers the units "M" and "D" and sits right after txtrenewalperiod,
    ''' separated only by whitespace, so the number and its unit appear together. "M" is first and
    ''' is the browser's default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlregrenewperiod() As HtmlSelect
        Dim ctrl As New HtmlSelect()
        Me.ddlregrenewperiod = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "ddlregrenewperiod"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 30%;")
        Dim itemMonths As ListItem = Me.__BuildControl__control17()
        Dim itemDays As ListItem
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(itemMonths)
        itemDays = Me.__BuildControl__control18()
        parser.AddParsedSubObject(itemDays)
        Return ctrl
    End Function

    ''' <summary>
    ''' Advance booking fee box, with the same right alignment, 13-character cap and NumbersOnly
    ''' filter as the other fee boxes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtadvbookingfee() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        Me.txtadvbookingfee = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtadvbookingfee"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "text-align: right;")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
        ctrl.MaxLength = 13
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
        Return ctrl
    End Function
End Class
End Namespace
