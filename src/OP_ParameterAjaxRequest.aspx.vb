''' <summary>
''' ~/OP/ParameterAjaxRequest.aspx: the help lookups of the OP Parameter screen. ReqType names the
''' list, MhCode the branch (for the lists that belong to one) and searchval the typed word. The
''' answer is plain text, one matching entry a line: code|description.
''' </summary>
Partial Public Class OP_ParameterAjaxRequest
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Dim entries As DataTable = New RegistrationBLL().GetHelpList(Request.QueryString("ReqType"), Request.QueryString("MhCode"), Request.QueryString("searchval"))
        Response.ContentType = "text/plain"
        For Each entry As DataRow In entries.Rows
            Response.Write(entry(0).ToString() & "|" & entry(1).ToString() & vbLf)
        Next
        Response.End()
    End Sub

End Class
