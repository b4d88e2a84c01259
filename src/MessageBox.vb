Namespace Pelravia.UserControls
    ''' <summary>
    ''' Shows a message to the user of the web page.
    ''' </summary>
    Public Class MessageBox
        ''' <summary>
        ''' Alerts the message in the browser when the page being served is shown.
        ''' </summary>
        Public Shared Sub Show(ByVal message As String)
            Dim _page As Page = CType(HttpContext.Current.Handler, Page)
            _page.ClientScript.RegisterStartupScript(GetType(MessageBox), "MessageBox", "alert(""" & HttpUtility.JavaScriptStringEncode(message) & """);", True)
        End Sub
    End Class
End Namespace
