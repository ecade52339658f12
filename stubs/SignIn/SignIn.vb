' Stand-in for the application's sign-in: SignIn.ashx stores each query-string value in the session
' under its name (UserID, BuildNo, BaseColor, PreferencesHidden, ...) and sends the browser to
' Default.aspx.
Public Class SignIn
    Implements IHttpHandler, IRequiresSessionState

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(context As HttpContext) Implements IHttpHandler.ProcessRequest
        For Each name As String In context.Request.QueryString
            context.Session(name) = context.Request.QueryString(name)
        Next
        context.Response.Redirect("Default.aspx")
    End Sub
End Class
