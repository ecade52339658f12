Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    ''' <summary>
    ''' Shared by every instance of the page. FrameworkInitialize points it at offset 0, and
    ''' WriteUTF8ResourceString then reads byte ranges from it by offset and length.
    ''' </summary>
    Private Shared __stringResource As Object
    ''' <summary>
    ''' Shared dependency list that FrameworkInitialize hands to AddWrappedFileDependencies on each
    ''' request.
    ''' </summary>
    Private Shared __fileDependencies As Object

    ''' <summary>
    ''' Renders the inline script for RadCodeBlock4 by writing literal text and session values in
    ''' turn. Each write sits between a Begin and an End tracing call. The True flag marks literal
    ''' text and False marks an expression. The ranges are contiguous: 113441 plus 133 gives 113574,
    ''' where the next range starts.
    ''' </summary>
    Private Sub __RenderRadCodeBlock4(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/Default.aspx", 113441, 133, True})
        __w.Write(vbCrLf & "         <script type=""text/javascript"">" & vbCrLf & "                   " & vbCrLf & "             var BaseColor = '';" & vbCrLf & "             var UserBaseColor = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/Default.aspx", 113574, 29, False})
        ' The session value goes into a single-quoted script string without changes. If nothing is
        ' written, UserBaseColor stays empty and the script's empty-string branch sets BaseColor
        ' from the next value.
        __w.Write(Session("UserBaseColor"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/Default.aspx", 113603, 75, True})
        __w.Write("';" & vbCrLf & "             if (UserBaseColor == '') {" & vbCrLf & "                 BaseColor = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/Default.aspx", 113678, 25, False})
        __w.Write(Session("BaseColor"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/Default.aspx", 113703, 750, True})
        ' Copies a 750-byte chunk starting at resource offset 64999. Its length matches the 750
        ' given to the tracing call before it.
        Me.WriteUTF8ResourceString(__w, 64999, 750, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/Default.aspx", 114453, 66, False})
        ' The preferences script is emitted only when UserID differs from this account string.
        ' Otherwise output jumps from the first resource chunk straight to the final one.
        If Session("UserID") <> "Passwordstate\EmergencyAccess" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/Default.aspx", 114519, 43, True})
            __w.Write(vbCrLf & "                var PreferencesHidden = '")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/Default.aspx", 114562, 33, False})
            __w.Write(Session("PreferencesHidden"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/Default.aspx", 114595, 828, True})
            Me.WriteUTF8ResourceString(__w, 65749, 828, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            ' Opens the trace for the End If text so that the End call after the If has a Begin to
            ' close. When the condition is false, that same End call closes the trace opened for
            ' the condition instead. Begin and End therefore stay paired on both paths.
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/Default.aspx", 115423, 12, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/Default.aspx", 115435, 515, True})
        ' Final chunk of the script, at resource offset 66577 and 515 bytes long. It is written
        ' whether or not the preferences block ran.
        Me.WriteUTF8ResourceString(__w, 66577, 515, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control257() As LiteralControl
        ' Whitespace literal that follows RadCodeBlock4 inside the form.
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 115973, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the form and attaches its children in markup order, which sets their render order.
    ''' Literal whitespace controls sit between the named controls. The form's trace span starts at
    ''' 70236 and is 45754 long, so it ends at 115990, where the next page-level literal begins.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim form As New HtmlForm()
        ' Stored in the page field before any children are added, so page code can reach the form
        ' through form1.
        form1 = form
        form.ID = "form1"
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(__BuildControl__control14())
        parser.AddParsedSubObject(__BuildControlRadScriptManager1())
        parser.AddParsedSubObject(__BuildControl__control15())
        parser.AddParsedSubObject(__BuildControlPopupWindow())
        parser.AddParsedSubObject(__BuildControl__control16())
        parser.AddParsedSubObject(__BuildControlRadAjaxManager1())
        parser.AddParsedSubObject(__BuildControl__control36())
        parser.AddParsedSubObject(__BuildControlRadCodeBlock2())
        parser.AddParsedSubObject(__BuildControl__control235())
        parser.AddParsedSubObject(__BuildControlNotificationPanel())
        parser.AddParsedSubObject(__BuildControl__control248())
        parser.AddParsedSubObject(__BuildControlPasswordGeneratorEnabled())
        parser.AddParsedSubObject(__BuildControl__control249())
        parser.AddParsedSubObject(__BuildControlAuditingEnabled())
        parser.AddParsedSubObject(__BuildControl__control250())
        parser.AddParsedSubObject(__BuildControlHostsEnabled())
        parser.AddParsedSubObject(__BuildControl__control251())
        parser.AddParsedSubObject(__BuildControlAdministrationEnabled())
        parser.AddParsedSubObject(__BuildControl__control252())
        parser.AddParsedSubObject(__BuildControlPasswordstateBrowserExtensionURL())
        parser.AddParsedSubObject(__BuildControl__control253())
        parser.AddParsedSubObject(__BuildControlNotificationID())
        parser.AddParsedSubObject(__BuildControl__control254())
        parser.AddParsedSubObject(__BuildControlProcessClearNotificationsButton())
        parser.AddParsedSubObject(__BuildControl__control255())
        parser.AddParsedSubObject(__BuildControlPopUpMessage())
        parser.AddParsedSubObject(__BuildControl__control256())
        ' The code block's content comes from the render method above, not from child controls.
        parser.AddParsedSubObject(__BuildControlRadCodeBlock4())
        parser.AddParsedSubObject(__BuildControl__control257())
        Me.__PageInspector_SetTraceData(New Object() {form, Nothing, 70236, 45754, False})
        Return form
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control258() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 115990, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTrackCodeUsage3() As RadCodeBlock
        ' A named code block created with no children. Its span of 116000 plus 81 ends at 116081,
        ' where the closing literal starts.
        Dim codeBlock As New RadCodeBlock()
        TrackCodeUsage3 = codeBlock
        codeBlock.ID = "TrackCodeUsage3"
        Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 116000, 81, False})
        Return codeBlock
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control259() As LiteralControl
        ' Closes the body and html elements, so it must be the last control added to the page.
        Dim literal As New LiteralControl(vbCrLf & "    </body>" & vbCrLf & "</html>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 116081, 24, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the page's top-level control list: leading literal, head, separator, form, trailing
    ''' whitespace, tracking block and closing tags.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As default_aspx)
        ' Set before any child exists, so view state is encrypted whatever the controls request.
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        ' Culture is set up before the child builders run.
        InitializeCulture()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(__BuildControl__control2())
        parser.AddParsedSubObject(__BuildControlHead1())
        parser.AddParsedSubObject(__BuildControl__control13())
        parser.AddParsedSubObject(__BuildControlform1())
        parser.AddParsedSubObject(__BuildControl__control258())
        parser.AddParsedSubObject(__BuildControlTrackCodeUsage3())
        parser.AddParsedSubObject(__BuildControl__control259())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Must run before the tree is built and rendered, because the render methods read resource
        ' chunks by absolute offset from this pointer.
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        ' Registers the file dependencies after the control tree is complete.
        AddWrappedFileDependencies(__fileDependencies)
        ' Turns on request validation for this page's input collections, applied as those
        ' collections are read.
        Request.ValidateInput()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' Constant returned for every instance. The page framework uses it to identify this page
        ' type, for example when checking view state.
        Return -434992251
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
        ' Adds nothing to the base request handling.
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
