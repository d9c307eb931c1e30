Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
    Partial Public Class op_parametersettings_aspx
        Inherits Global.OP_ParameterSettings

        ''' <summary>
        ''' Builds server-side HTML input controls for one settings tab and assembles that tab's
        ''' container div. Each builder creates a text box, hidden input or checkbox, stores it in
        ''' the matching page field, sets its attributes, and returns it to the caller.
        ''' __BuildControltab_3_contents calls the text, hidden and checkbox builders it needs and
        ''' appends their results to the div. It places them between literal markup, most of it read
        ''' from the page's resource block by offset and length. Children render in the order they
        ''' are appended, and page code sees a control through its field only after its builder has
        ''' run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnguest() As HtmlInputHidden
            ' Every builder in this file creates the control, publishes it through the page field,
            ' sets its attributes, and returns it to the caller that inserts it into the tree.
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            ' The field is assigned before the control is returned, so page code that reads
            ' hdnguest gets the same instance the parent div renders. Calling the builder a second
            ' time would point the field at a new control that is not in the tree.
            Me.hdnguest = ctrl
            ' The hidden-input constructor already fixes the control's type. This line writes the
            ' same value into the attribute collection through IAttributeAccessor.
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ' Code finds this input by its ID. tab_3_contents places it directly after txtguest,
            ' joined only by a whitespace literal.
            ctrl.ID = "hdnguest"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControltxt1stassistant() As HtmlInputText
            ' This builder creates the visible text box of the first-assistant pair, and its
            ' hidden partner follows.
            Dim ctrl As HtmlInputText = New HtmlInputText()
            Me.txt1stassistant = ctrl
            ' "text" is set through the attribute accessor, which matches what HtmlInputText
            ' renders by default.
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txt1stassistant"
            ' "textbox " is the style class every visible text input in this file receives. The
            ' trailing space is part of the value and is rendered as written.
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdn1stassistant() As HtmlInputHidden
            ' This is the hidden half of the first-assistant pair, appended right after
            ' txt1stassistant in tab_3_contents.
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdn1stassistant = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdn1stassistant"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControltxt2ndassistant() As HtmlInputText
            ' This is the text box of the second-assistant pair, built the same way as
            ' txt1stassistant.
            Dim ctrl As HtmlInputText = New HtmlInputText()
            Me.txt2ndassistant = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txt2ndassistant"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdn2ndassistant() As HtmlInputHidden
            ' This is the hidden partner of txt2ndassistant. In tab_3_contents the two are
            ' separated only by a whitespace literal.
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdn2ndassistant = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdn2ndassistant"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControltxt3rdassistant() As HtmlInputText
            ' This is the text box of the third-assistant pair, and its hidden partner is built
            ' next.
            Dim ctrl As HtmlInputText = New HtmlInputText()
            Me.txt3rdassistant = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txt3rdassistant"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdn3rdassistant() As HtmlInputHidden
            ' This is the hidden partner of txt3rdassistant, added to the div directly after it.
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdn3rdassistant = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdn3rdassistant"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControltxtanes1st() As HtmlInputText
            ' This is the text box of the first of two "anes" pairs, which are the last inputs
            ' placed in tab_3_contents.
            Dim ctrl As HtmlInputText = New HtmlInputText()
            Me.txtanes1st = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtanes1st"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnanes1st() As HtmlInputHidden
            ' This is the hidden partner of txtanes1st. Its field is filled as soon as this
            ' builder runs.
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdnanes1st = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnanes1st"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControltxtanes2nd() As HtmlInputText
            ' This is the text box of the final input pair in the tab.
            Dim ctrl As HtmlInputText = New HtmlInputText()
            Me.txtanes2nd = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtanes2nd"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnanes2nd() As HtmlInputHidden
            ' This is the hidden partner of txtanes2nd and the last control appended to
            ' tab_3_contents before the closing markup literal.
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdnanes2nd = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnanes2nd"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControltab_3_contents() As HtmlGenericControl
            ' The tab root is a plain div built as an HtmlGenericControl. Every child below is
            ' appended to its Controls collection.
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.tab_3_contents = ctrl
            ' The div is tied to this page as its template control before its ID and class are
            ' set.
            ctrl.TemplateControl = Me
            ctrl.ID = "tab_3_contents"
            ' "tab_contents" is the class shared by the tab panels. The ID tab_3_contents is how
            ' code refers to this panel.
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "tab_contents")
            ' These locals hold each child only between building it and appending it. After that,
            ' the page fields set inside the builders keep the references.
            Dim ctrlTxtregistration As HtmlInputText
            Dim ctrlHdnspecial As HtmlInputHidden
            Dim ctrlTxtmlc As HtmlInputText
            Dim ctrlHdnmlc As HtmlInputHidden
            Dim ctrlTxtcrossconsultation As HtmlInputText
            Dim ctrlHdncrossconsultation As HtmlInputHidden
            Dim ctrlTxtzeroamtconsolebillproc As HtmlInputText
            Dim ctrlHdnzeroamtconsolebillproc As HtmlInputHidden
            Dim ctrlChkbillprint As HtmlInputCheckBox
            Dim ctrlTxtbillport, ctrlTxtbillfwdskiping As HtmlInputText
            Dim ctrlHdnregistration As HtmlInputHidden
            Dim ctrlTxtbillbkwdskipping As HtmlInputText
            Dim ctrlChkbillpreprint, ctrlChkopbillprint As HtmlInputCheckBox
            Dim ctrlTxtopbillport, ctrlTxtopbillfwdskipping, ctrlTxtopbillbkwdskipping As HtmlInputText
            Dim ctrlChkopbillpreprint, ctrlChkrecordprint As HtmlInputCheckBox
            Dim ctrlTxtrecordport, ctrlTxtrecordfwdskipping, ctrlTxtconsultation, ctrlTxtrecordbkwdskipping As HtmlInputText
            Dim ctrlChkrecordpreprint, ctrlChkstickerprint As HtmlInputCheckBox
            Dim ctrlTxtstickerfwdskipping, ctrlTxtstickerbkwdskipping As HtmlInputText
            Dim ctrlChkstickerpreprint, ctrlChkbarcodeprint As HtmlInputCheckBox
            Dim ctrlTxtbarcodeport As HtmlInputText
            Dim ctrlChkbarcodeinregscreen, ctrlChkavoidfee As HtmlInputCheckBox
            Dim ctrlHdnconsultation As HtmlInputHidden
            Dim ctrlChkopcreditaccptonvisit, ctrlChktokenoverlimit As HtmlInputCheckBox
            Dim ctrlTxttheatrecharg As HtmlInputText
            Dim ctrlHdntheatrecharg As HtmlInputHidden
            Dim ctrlTxtoperationchrg As HtmlInputText
            Dim ctrlHdnoperationchrg As HtmlInputHidden
            Dim ctrlTxtpharmacy As HtmlInputText
            Dim ctrlHdnpharmacy As HtmlInputHidden
            Dim ctrlTxtchiefdoctr As HtmlInputText
            Dim ctrlHdnchiefdoctr As HtmlInputHidden
            Dim ctrlTxtregrenewal, ctrlTxtguest As HtmlInputText
            Dim ctrlHdnguest As HtmlInputHidden
            Dim ctrlTxt1stassistant As HtmlInputText
            Dim ctrlHdn1stassistant As HtmlInputHidden
            Dim ctrlTxt2ndassistant As HtmlInputText
            Dim ctrlHdn2ndassistant As HtmlInputHidden
            Dim ctrlTxt3rdassistant As HtmlInputText
            Dim ctrlHdn3rdassistant As HtmlInputHidden
            Dim ctrlTxtanes1st As HtmlInputText
            Dim ctrlHdnanes1st, ctrlHdnregrenewal As HtmlInputHidden
            Dim ctrlTxtanes2nd As HtmlInputText
            Dim ctrlHdnanes2nd As HtmlInputHidden
            Dim ctrlTxtadvbooking As HtmlInputText
            Dim ctrlHdnadvbooking As HtmlInputHidden
            Dim ctrlTxtspecial As HtmlInputText
            ' AddParsedSubObject appends to the div's children in call order. The sequence of
            ' calls below is therefore exactly the rendered order of markup and inputs.
            Dim parser As IParserAccessor = ctrl
            ' CreateResourceBasedLiteralControl returns a literal holding a slice of the page's
            ' static markup resource, taken by offset and size. True is its ASCII-only flag. The
            ' slices run back to back: 67401 + 895 = 68296, which is the next offset used.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(67401, 895, True))
            ctrlTxtregistration = Me.__BuildControltxtregistration()
            parser.AddParsedSubObject(ctrlTxtregistration)
            ' This short whitespace literal separates each text box from its hidden partner. It is
            ' built inline, so it does not advance the resource offset chain.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            ctrlHdnregistration = Me.__BuildControlhdnregistration()
            parser.AddParsedSubObject(ctrlHdnregistration)
            ' This slice resumes where the previous one ended: 68296 + 459 = 68755. Reordering the
            ' pairs would make the offsets no longer line up with the surrounding markup.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(68296, 459, True))
            ctrlTxtconsultation = Me.__BuildControltxtconsultation()
            parser.AddParsedSubObject(ctrlTxtconsultation)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            ctrlHdnconsultation = Me.__BuildControlhdnconsultation()
            parser.AddParsedSubObject(ctrlHdnconsultation)
            ' 68755 + 467 = 69222, so the next slice starts exactly there. Each text/hidden pair
            ' sits between two consecutive resource slices.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(68755, 467, True))
            ctrlTxtregrenewal = Me.__BuildControltxtregrenewal()
            parser.AddParsedSubObject(ctrlTxtregrenewal)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            ctrlHdnregrenewal = Me.__BuildControlhdnregrenewal()
            parser.AddParsedSubObject(ctrlHdnregrenewal)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(69222, 462, True))
            ctrlTxtadvbooking = Me.__BuildControltxtadvbooking()
            parser.AddParsedSubObject(ctrlTxtadvbooking)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            ctrlHdnadvbooking = Me.__BuildControlhdnadvbooking()
            parser.AddParsedSubObject(ctrlHdnadvbooking)
            ' The chain continues at 69684 + 454 = 70138. These pairs follow the same text,
            ' whitespace, hidden pattern as the ones before.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(69684, 454, True))
            ctrlTxtspecial = Me.__BuildControltxtspecial()
            parser.AddParsedSubObject(ctrlTxtspecial)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            ctrlHdnspecial = Me.__BuildControlhdnspecial()
            parser.AddParsedSubObject(ctrlHdnspecial)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(70138, 450, True))
            ctrlTxtmlc = Me.__BuildControltxtmlc()
            parser.AddParsedSubObject(ctrlTxtmlc)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            ctrlHdnmlc = Me.__BuildControlhdnmlc()
            parser.AddParsedSubObject(ctrlHdnmlc)
            ' 70588 + 465 = 71053, the offset of the slice that follows the cross-consultation
            ' pair.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(70588, 465, True))
            ctrlTxtcrossconsultation = Me.__BuildControltxtcrossconsultation()
            parser.AddParsedSubObject(ctrlTxtcrossconsultation)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            ctrlHdncrossconsultation = Me.__BuildControlhdncrossconsultation()
            parser.AddParsedSubObject(ctrlHdncrossconsultation)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(71053, 485, True))
            ctrlTxtzeroamtconsolebillproc = Me.__BuildControltxtzeroamtconsolebillproc()
            parser.AddParsedSubObject(ctrlTxtzeroamtconsolebillproc)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            ctrlHdnzeroamtconsolebillproc = Me.__BuildControlhdnzeroamtconsolebillproc()
            parser.AddParsedSubObject(ctrlHdnzeroamtconsolebillproc)
            ' This is the longest slice in the method, at 2509 characters. It ends at 71538 + 2509
            ' = 74047, where the slice after the first print row begins.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(71538, 2509, True))
            ctrlChkbillprint = Me.__BuildControlchkbillprint()
            parser.AddParsedSubObject(ctrlChkbillprint)
            ' This inline literal closes one table cell and opens the next. As a result, the
            ' checkbox, port box, forward-skip box and backward-skip box of a print row each sit
            ' in their own cell.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            </td>" & vbCrLf & "                                                            <td>" & vbCrLf & "                                                                "))
            ctrlTxtbillport = Me.__BuildControltxtbillport()
            parser.AddParsedSubObject(ctrlTxtbillport)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            </td>" & vbCrLf & "                                                            <td>" & vbCrLf & "                                                                "))
            ctrlTxtbillfwdskiping = Me.__BuildControltxtbillfwdskiping()
            parser.AddParsedSubObject(ctrlTxtbillfwdskiping)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            </td>" & vbCrLf & "                                                            <td>" & vbCrLf & "                                                                "))
            ctrlTxtbillbkwdskipping = Me.__BuildControltxtbillbkwdskipping()
            parser.AddParsedSubObject(ctrlTxtbillbkwdskipping)
            ' 74047 + 261 = 74308. This slice leads into the row's preprint checkbox, and the next
            ' slice starts at its end.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(74047, 261, True))
            ctrlChkbillpreprint = Me.__BuildControlchkbillpreprint()
            parser.AddParsedSubObject(ctrlChkbillpreprint)
            ' This slice (74308 + 530 = 74838) sits between one print row's preprint checkbox and
            ' the next row's print checkbox.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(74308, 530, True))
            ctrlChkopbillprint = Me.__BuildControlchkopbillprint()
            parser.AddParsedSubObject(ctrlChkopbillprint)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            </td>" & vbCrLf & "                                                            <td>" & vbCrLf & "                                                                "))
            ctrlTxtopbillport = Me.__BuildControltxtopbillport()
            parser.AddParsedSubObject(ctrlTxtopbillport)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            </td>" & vbCrLf & "                                                            <td>" & vbCrLf & "                                                                "))
            ctrlTxtopbillfwdskipping = Me.__BuildControltxtopbillfwdskipping()
            parser.AddParsedSubObject(ctrlTxtopbillfwdskipping)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            </td>" & vbCrLf & "                                                            <td>" & vbCrLf & "                                                                "))
            ctrlTxtopbillbkwdskipping = Me.__BuildControltxtopbillbkwdskipping()
            parser.AddParsedSubObject(ctrlTxtopbillbkwdskipping)
            ' 74838 + 261 = 75099. The second print row also ends with a preprint checkbox.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(74838, 261, True))
            ctrlChkopbillpreprint = Me.__BuildControlchkopbillpreprint()
            parser.AddParsedSubObject(ctrlChkopbillpreprint)
            ' The third print row starts after this slice (75099 + 529 = 75628) and has the same
            ' four-cell layout.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(75099, 529, True))
            ctrlChkrecordprint = Me.__BuildControlchkrecordprint()
            parser.AddParsedSubObject(ctrlChkrecordprint)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            </td>" & vbCrLf & "                                                            <td>" & vbCrLf & "                                                                "))
            ctrlTxtrecordport = Me.__BuildControltxtrecordport()
            parser.AddParsedSubObject(ctrlTxtrecordport)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            </td>" & vbCrLf & "                                                            <td>" & vbCrLf & "                                                                "))
            ctrlTxtrecordfwdskipping = Me.__BuildControltxtrecordfwdskipping()
            parser.AddParsedSubObject(ctrlTxtrecordfwdskipping)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            </td>" & vbCrLf & "                                                            <td>" & vbCrLf & "                                                                "))
            ctrlTxtrecordbkwdskipping = Me.__BuildControltxtrecordbkwdskipping()
            parser.AddParsedSubObject(ctrlTxtrecordbkwdskipping)
            ' 75628 + 261 = 75889, which is the offset of the slice before the sticker row.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(75628, 261, True))
            ctrlChkrecordpreprint = Me.__BuildControlchkrecordpreprint()
            parser.AddParsedSubObject(ctrlChkrecordpreprint)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(75889, 530, True))
            ctrlChkstickerprint = Me.__BuildControlchkstickerprint()
            parser.AddParsedSubObject(ctrlChkstickerprint)
            ' The sticker row has no port box. This resource slice leads straight to the
            ' forward-skip box, and 76419 + 332 = 76751.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(76419, 332, True))
            ctrlTxtstickerfwdskipping = Me.__BuildControltxtstickerfwdskipping()
            parser.AddParsedSubObject(ctrlTxtstickerfwdskipping)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            </td>" & vbCrLf & "                                                            <td>" & vbCrLf & "                                                                "))
            ctrlTxtstickerbkwdskipping = Me.__BuildControltxtstickerbkwdskipping()
            parser.AddParsedSubObject(ctrlTxtstickerbkwdskipping)
            ' 76751 + 429 = 77180. This slice precedes the sticker preprint checkbox.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(76751, 429, True))
            ctrlChkstickerpreprint = Me.__BuildControlchkstickerpreprint()
            parser.AddParsedSubObject(ctrlChkstickerpreprint)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(77180, 530, True))
            ' The barcode row has only a print checkbox and a port box, with no skip boxes or
            ' preprint checkbox.
            ctrlChkbarcodeprint = Me.__BuildControlchkbarcodeprint()
            parser.AddParsedSubObject(ctrlChkbarcodeprint)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            </td>" & vbCrLf & "                                                            <td>" & vbCrLf & "                                                                "))
            ctrlTxtbarcodeport = Me.__BuildControltxtbarcodeport()
            parser.AddParsedSubObject(ctrlTxtbarcodeport)
            ' 77710 + 891 = 78601. From here on, standalone checkboxes follow, each wrapped by its
            ' own resource slice.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(77710, 891, True))
            ctrlChkbarcodeinregscreen = Me.__BuildControlchkbarcodeinregscreen()
            parser.AddParsedSubObject(ctrlChkbarcodeinregscreen)
            ' 78601 + 1399 = 80000, the next offset used. The chain stays unbroken because no
            ' inline literal sits between these checkboxes.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(78601, 1399, True))
            ctrlChkavoidfee = Me.__BuildControlchkavoidfee()
            parser.AddParsedSubObject(ctrlChkavoidfee)
            ' 80000 + 478 = 80478 and 80478 + 606 = 81084 cover the next two checkbox gaps.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(80000, 478, True))
            ctrlChkopcreditaccptonvisit = Me.__BuildControlchkopcreditaccptonvisit()
            parser.AddParsedSubObject(ctrlChkopcreditaccptonvisit)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(80478, 606, True))
            ctrlChktokenoverlimit = Me.__BuildControlchktokenoverlimit()
            parser.AddParsedSubObject(ctrlChktokenoverlimit)
            ' 81084 + 790 = 81874. The slice opens the second run of text/hidden pairs, which
            ' continues to the end of the tab.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(81084, 790, True))
            ctrlTxttheatrecharg = Me.__BuildControltxttheatrecharg()
            parser.AddParsedSubObject(ctrlTxttheatrecharg)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            ctrlHdntheatrecharg = Me.__BuildControlhdntheatrecharg()
            parser.AddParsedSubObject(ctrlHdntheatrecharg)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(81874, 464, True))
            ctrlTxtoperationchrg = Me.__BuildControltxtoperationchrg()
            parser.AddParsedSubObject(ctrlTxtoperationchrg)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            ctrlHdnoperationchrg = Me.__BuildControlhdnoperationchrg()
            parser.AddParsedSubObject(ctrlHdnoperationchrg)
            ' 82338 + 455 = 82793. The pharmacy pair keeps the whitespace literal between its text
            ' box and hidden input.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(82338, 455, True))
            ctrlTxtpharmacy = Me.__BuildControltxtpharmacy()
            parser.AddParsedSubObject(ctrlTxtpharmacy)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            ctrlHdnpharmacy = Me.__BuildControlhdnpharmacy()
            parser.AddParsedSubObject(ctrlHdnpharmacy)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(82793, 770, True))
            ctrlTxtchiefdoctr = Me.__BuildControltxtchiefdoctr()
            parser.AddParsedSubObject(ctrlTxtchiefdoctr)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            ctrlHdnchiefdoctr = Me.__BuildControlhdnchiefdoctr()
            parser.AddParsedSubObject(ctrlHdnchiefdoctr)
            ' 83563 + 452 = 84015. The guest pair uses hdnguest, built by the first builder in
            ' this file.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(83563, 452, True))
            ctrlTxtguest = Me.__BuildControltxtguest()
            parser.AddParsedSubObject(ctrlTxtguest)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            ctrlHdnguest = Me.__BuildControlhdnguest()
            parser.AddParsedSubObject(ctrlHdnguest)
            ' The three assistant pairs are each preceded by a 460-character slice: 84015, 84475
            ' and 84935.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(84015, 460, True))
            ctrlTxt1stassistant = Me.__BuildControltxt1stassistant()
            parser.AddParsedSubObject(ctrlTxt1stassistant)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            ctrlHdn1stassistant = Me.__BuildControlhdn1stassistant()
            parser.AddParsedSubObject(ctrlHdn1stassistant)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(84475, 460, True))
            ctrlTxt2ndassistant = Me.__BuildControltxt2ndassistant()
            parser.AddParsedSubObject(ctrlTxt2ndassistant)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            ctrlHdn2ndassistant = Me.__BuildControlhdn2ndassistant()
            parser.AddParsedSubObject(ctrlHdn2ndassistant)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(84935, 460, True))
            ctrlTxt3rdassistant = Me.__BuildControltxt3rdassistant()
            parser.AddParsedSubObject(ctrlTxt3rdassistant)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            ctrlHdn3rdassistant = Me.__BuildControlhdn3rdassistant()
            parser.AddParsedSubObject(ctrlHdn3rdassistant)
            ' 85395 + 776 = 86171. This longer slice precedes the first "anes" pair.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(85395, 776, True))
            ctrlTxtanes1st = Me.__BuildControltxtanes1st()
            parser.AddParsedSubObject(ctrlTxtanes1st)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            ctrlHdnanes1st = Me.__BuildControlhdnanes1st()
            parser.AddParsedSubObject(ctrlHdnanes1st)
            ' This is the last resource slice, covering 86171 to 86631. Nothing after it is read
            ' from the resource block.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(86171, 460, True))
            ctrlTxtanes2nd = Me.__BuildControltxtanes2nd()
            parser.AddParsedSubObject(ctrlTxtanes2nd)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            ctrlHdnanes2nd = Me.__BuildControlhdnanes2nd()
            parser.AddParsedSubObject(ctrlHdnanes2nd)
            ' The closing td, tr, table and div tags are written as one inline literal, so this
            ' method supplies the end of the markup that the first slice opened.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                            </tr>" & vbCrLf & "                                        </table>" & vbCrLf & "                                    </div>" & vbCrLf & "                                "))
            ' The assembled div is returned with all its children attached. The caller places it
            ' in the page tree.
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlchkstaffintegration() As HtmlInputCheckBox
            ' The checkbox builders below also set TemplateControl and Name, which the hidden and
            ' text builders at the top of this file do not.
            Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkstaffintegration = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "chkstaffintegration"
            ' Every checkbox built in this file shares tabindex 22. By the HTML rule for equal
            ' positive tabindex values, Tab moves between them in document order.
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ' Name is set to the same string as ID.
            ctrl.Name = "chkstaffintegration"
            ' The inline style vertically centers the box against the label text beside it.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControltxtcreditaccforstaff() As HtmlInputText
            ' This text box is set up like the earlier ones, but it also assigns TemplateControl
            ' to this page.
            Dim ctrl As HtmlInputText = New HtmlInputText()
            Me.txtcreditaccforstaff = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtcreditaccforstaff"
            ' It uses the same "textbox " class as every other visible text input here.
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdncreditaccforstaff() As HtmlInputHidden
            ' This is the hidden partner of txtcreditaccforstaff, and it also sets
            ' TemplateControl.
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdncreditaccforstaff = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdncreditaccforstaff"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControltxtstaffscheme() As HtmlInputText
            ' This is the text box of the staff-scheme pair, built like txtcreditaccforstaff.
            Dim ctrl As HtmlInputText = New HtmlInputText()
            Me.txtstaffscheme = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtstaffscheme"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "textbox ")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnstaffscheme() As HtmlInputHidden
            ' This is the hidden partner of txtstaffscheme. Its ID mirrors the text box's ID with
            ' the hdn prefix in place of txt.
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdnstaffscheme = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnstaffscheme"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlchkconsultfeemodi() As HtmlInputCheckBox
            ' This checkbox follows the same pattern as chkstaffintegration, with the same
            ' tabindex and style.
            Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkconsultfeemodi = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "chkconsultfeemodi"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkconsultfeemodi"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlchkregfeemodi() As HtmlInputCheckBox
            ' Built like the checkbox above, this one also has tabindex 22, so its tab position
            ' depends on where it appears in the markup.
            Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkregfeemodi = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "chkregfeemodi"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkregfeemodi"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlchkadvbookfee() As HtmlInputCheckBox
            ' This is another checkbox with identical settings, where only the ID and Name differ.
            Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkadvbookfee = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "chkadvbookfee"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkadvbookfee"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlchkspclfee() As HtmlInputCheckBox
            ' The builder sets ID and Name to the same value, as in every checkbox builder in this
            ' file.
            Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkspclfee = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "chkspclfee"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkspclfee"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlchkmodirateinbilling() As HtmlInputCheckBox
            ' This is the last checkbox builder. It has the same attributes as the others and is
            ' stored in chkmodirateinbilling before being returned.
            Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            Me.chkmodirateinbilling = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "chkmodirateinbilling"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "22")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkmodirateinbilling"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
            Return ctrl
        End Function
    End Class
End Namespace
