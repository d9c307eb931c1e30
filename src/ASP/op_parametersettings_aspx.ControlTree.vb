Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI

Namespace ASP
Partial Public Class op_parametersettings_aspx
    Inherits Global.OP_ParameterSettings

    ''' <summary>
    ''' Builds the page's children in document order: leading markup, head, title div, a
    ''' resource-backed literal, the form, then closing tags. Each AddParsedSubObject call appends,
    ''' so reordering these calls reorders the rendered HTML.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal ctrl As op_parametersettings_aspx)
        InitializeCulture()
        Dim head As System.Web.UI.HtmlControls.HtmlHead
        Dim divTitle As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim form As System.Web.UI.HtmlControls.HtmlForm
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        head = __BuildControl__control2()
        parser.AddParsedSubObject(head)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        divTitle = __BuildControldivPatientTitle()
        parser.AddParsedSubObject(divTitle)
        ' This literal's text is read from the string resource set in FrameworkInitialize, so that
        ' pointer must already be set.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(120161, 417, True))
        form = __BuildControlform1()
        parser.AddParsedSubObject(form)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    <DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Must run before __BuildControlTree, whose resource-based literal reads through this
        ' pointer.
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        ' Turns on ASP.NET request validation, so request values that controls read later are
        ' checked when accessed.
        Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        ' Returns a fixed value for this page type.
        Return -71661414
    End Function

    <DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
        ' Adds nothing to the base request handling.
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
