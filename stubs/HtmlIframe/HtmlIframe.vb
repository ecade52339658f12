' Stand-in for System.Web.UI.HtmlControls.HtmlIframe (ASP.NET 4.5), which Mono's System.Web lacks: an
' <iframe> server control. It sits in the global namespace, so the page's unqualified HtmlIframe
' finds it before the imported System.Web type that Mono cannot load.
Public NotInheritable Class HtmlIframe
    Inherits System.Web.UI.HtmlControls.HtmlGenericControl

    Public Sub New()
        MyBase.New("iframe")
    End Sub
End Class
