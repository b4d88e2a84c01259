' Stand-in for the bank site's sign-in and inquiry list, which are not part of this repository.
' Inquiry.aspx?account=A&IsImport=V selects account A and stores IsImport V in the session, as those
' pages do, and answers with both values as plain text.
Public Class InquiryStandIn
    Implements IHttpHandler, SessionState.IRequiresSessionState

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        If context.Request.QueryString("account") IsNot Nothing Then
            Pelravia.Bank.SessionHelper.SelectedAccountOrgElementId = CInt(context.Request.QueryString("account"))
        End If
        If context.Request.QueryString("IsImport") IsNot Nothing Then
            context.Session("IsImport") = context.Request.QueryString("IsImport")
        End If
        context.Response.ContentType = "text/plain"
        context.Response.Write("account=" & Pelravia.Bank.SessionHelper.SelectedAccountOrgElementId & vbLf & "IsImport=" & CStr(context.Session("IsImport")) & vbLf)
    End Sub
End Class
