' Builds pieces of the control tree for Default.aspx. Each builder creates one control (fixed
' markup text, icon and stylesheet links, a title, a literal or one of two RadCodeBlocks), stores
' it in a page field where the page has one, reports it to an optional trace helper, and returns
' it to the caller. The helper's methods are looked up by name once, when the type is initialized.
' If that lookup finds nothing, each trace wrapper does nothing. The constructor sets the page's
' virtual path, and the first instance fills the shared string resource and file dependency list
' for all later instances.
Imports System.Reflection
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Partial Public Class default_aspx
        Inherits Global._default
        Implements System.Web.SessionState.IRequiresSessionState

        ''' <summary>
        ''' Shared by all instances, so the string resource and dependency list below are built only
        ''' by the first constructor that sees it False.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Resolved by the shared initializers through __PageInspector_LoadHelper; if the helper
        ''' type or method can't be found, it stays Nothing.
        ''' </summary>
        Private Shared __PageInspector_SetTraceDataMethod As MethodInfo = __PageInspector_LoadHelper("SetTraceData")
        Private Shared __PageInspector_BeginRenderTracingMethod As MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")
        Private Shared __PageInspector_EndRenderTracingMethod As MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

        ''' <summary>
        ''' Each page instance runs this, but only the first one does the shared setup inside the If
        ''' block.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            ' This is an instance property, so it is set on every construction, unlike the shared
            ' fields filled below.
            Me.AppRelativeVirtualPath = "~/Default.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' A bound of 1 gives two slots, index 0 for the markup path and index 1 for the
                ' code-behind path.
                Dim dependencies(1) As String
                dependencies(0) = "~/Default.aspx"
                dependencies(1) = "~/Default.aspx.vb"
                ' The wrapped list is kept in a shared field, so every later instance reuses the
                ' same dependency data.
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' This sits outside the one-time block, so every new instance sets the server script
            ' timeout (in seconds) again.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' With False, handlers are not hooked up by method name (such as Page_Load), so events
        ''' must be wired explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As LiteralControl
            ' Sent as raw text, so the doctype and opening html tag appear exactly as written,
            ' line breaks included.
            Dim textControl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf & "    ")
            ' The first item is the control being reported; when the helper wasn't resolved, this
            ' call has no effect.
            Me.__PageInspector_SetTraceData(New Object() {textControl, Nothing, 188, 72, True})
            Return textControl
        End Function

        ''' <summary>
        ''' Passing False for throwOnError makes GetType return Nothing when the assembly or type is
        ''' absent, instead of throwing; the second False keeps the name match case-sensitive.
        ''' </summary>
        Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As MethodInfo
            Dim helperType As Type = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=15.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                ' GetMethod returns Nothing if no public method has this name, which also leaves
                ' the matching wrapper inactive.
                Return helperType.GetMethod(helperName)
            Else
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Invoke is called with a Nothing target, as for a shared method; the array's items become
        ''' the helper's arguments, so their count and order must fit its parameters.
        ''' </summary>
        Private Sub __PageInspector_SetTraceData(ByVal parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' Uses the same guard as the other wrappers: no resolved method means no call.
        ''' </summary>
        Private Sub __PageInspector_BeginRenderTracing(ByVal parameters As Object())
            If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
                __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        Private Sub __PageInspector_EndRenderTracing(ByVal parameters As Object())
            If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
                __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim link As HtmlLink = New HtmlLink()
            ' HtmlLink has no typed properties for rel or type, so they are set as plain
            ' attributes through IAttributeAccessor.
            CType(link, IAttributeAccessor).SetAttribute("rel", "shortcut icon")
            CType(link, IAttributeAccessor).SetAttribute("type", "image/x-icon")
            ' The app-relative "~" path is resolved to a client URL when the link renders.
            link.Href = "~/images/favicon.ico"
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 302, 76, False})
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlLink
            Dim link As HtmlLink = New HtmlLink()
            link.Href = "~/App_Themes/stylesheet-8000.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 388, 81, False})
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlLink
            Dim link As HtmlLink = New HtmlLink()
            link.Href = "~/App_Themes/Menu.MetroTouch.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 479, 81, False})
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As LiteralControl
            ' Unlike the link Href values, this script src is plain text starting with "/", so it
            ' points at the site root and not the application root.
            Dim textControl As LiteralControl = New LiteralControl(vbCrLf & "        <script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {textControl, Nothing, 560, 99, True})
            Return textControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As HtmlLink
            Dim link As HtmlLink = New HtmlLink()
            link.Href = "~/App_Themes/homepage-8000.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 659, 79, False})
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As LiteralControl
            ' Both script tags are fixed text. The browser loads them in the order the literals
            ' land in the tree.
            Dim textControl As LiteralControl = New LiteralControl(vbCrLf & "        <script type=""text/javascript"" src=""/App_JScript/cs_library-8000.min.js""></script>" & vbCrLf & "        <script type=""text/javascript"" src=""/App_JScript/clipboard.min.js""></script> ")
            Me.__PageInspector_SetTraceData(New Object() {textControl, Nothing, 738, 179, True})
            Return textControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As LiteralControl
            Dim textControl As LiteralControl = New LiteralControl(vbCrLf & vbTab & "    ")
            Me.__PageInspector_SetTraceData(New Object() {textControl, Nothing, 973, 7, True})
            Return textControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As HtmlLink
            Dim link As HtmlLink = New HtmlLink()
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            link.Href = "~/App_Themes/SlideInPanel/style.css"
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 980, 68, False})
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As LiteralControl
            ' The HTML comments here are part of the output text and are sent to the browser.
            Dim textControl As LiteralControl = New LiteralControl(" <!-- Resource style -->" & vbCrLf & vbTab & "    <script src=""/App_JScript/SlideInPanel/modernizr.js""></script> <!-- Modernizr -->" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {textControl, Nothing, 1048, 122, True})
            Return textControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As HtmlTitle
            ' Created with no text, so the title shows only what other code assigns to it.
            Dim pageTitle As HtmlTitle = New HtmlTitle()
            Me.__PageInspector_SetTraceData(New Object() {pageTitle, Nothing, 1170, 15, False})
            Return pageTitle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim headLiteral As Literal = New Literal()
            ' The control is stored in the page field before its ID is set, so code on the page
            ' can reach it through litHead.
            Me.litHead = headLiteral
            headLiteral.ID = "litHead"
            Me.__PageInspector_SetTraceData(New Object() {headLiteral, Nothing, 1195, 43, False})
            Return headLiteral
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTrackCodeUsage1() As RadCodeBlock
            Dim codeBlock As RadCodeBlock = New RadCodeBlock()
            ' No render delegate is set here, unlike RadCodeBlock1, so this block renders through
            ' its normal path.
            Me.TrackCodeUsage1 = codeBlock
            codeBlock.ID = "TrackCodeUsage1"
            Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 1248, 81, False})
            Return codeBlock
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
            Dim codeBlock As RadCodeBlock = New RadCodeBlock()
            Me.RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            ' Rendering for this block goes through the __RenderRadCodeBlock1 delegate, which
            ' takes over writing its content.
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
            Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 1363, 68733, False})
            Return codeBlock
        End Function
    End Class
End Namespace
