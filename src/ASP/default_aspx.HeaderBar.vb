' Builds the page's header area as a tree of server controls. A wrapper div holds a header table,
' a narrow expand/collapse column with show/hide and pin links, and a grey bar containing a tab
' strip, a hidden clear-clipboard link and an impersonation notice. Each container builder creates
' its element, stores it in the page's matching field, sets its attributes, then calls the child
' builders and appends their results through IParserAccessor.AddParsedSubObject, so the order of
' the calls is the render order. LiteralControl builders supply the whitespace and raw HTML
' between server controls, and several of them open tags that a later literal closes, so they only
' work as matched sequences. The menu-item builders at the end set TemplateControl to this page
' and return links whose client script cancels the postback.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class default_aspx
        Inherits Global._default

        ''' <summary>
        ''' Builds the pin/unpin anchor inside ExpandCollapseDiv: a whitespace literal, the pinned
        ''' image, then another whitespace literal. The PinMenuLink field is assigned before any
        ''' property is set, so page code refers to the same instance that ends up in the control
        ''' tree.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPinMenuLink() As HtmlAnchor
            Dim link As New HtmlAnchor()
            PinMenuLink = link
            link.ID = "PinMenuLink"
            link.HRef = "#"
            ' The handler ends with "return false", so after PinUnpinMenu runs the browser does
            ' not follow the "#" href and the page does not jump to the top.
            DirectCast(link, IAttributeAccessor).SetAttribute("onclick", "PinUnpinMenu(); return false;")
            link.Title = "Pin or Unpin Menu"
            DirectCast(link, IAttributeAccessor).SetAttribute("style", "float: right; padding-top: 14px; padding-right: 10px;")
            Dim leadingText As LiteralControl = __BuildControl__control71()
            Dim parser As IParserAccessor = link
            parser.AddParsedSubObject(leadingText)
            Dim pinnedImg As HtmlImage = __BuildControlPinnedImage()
            parser.AddParsedSubObject(pinnedImg)
            Dim trailingText As LiteralControl = __BuildControl__control72()
            parser.AddParsedSubObject(trailingText)
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 78866, 395, False})
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control73() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(28))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 79261, 30, True})
            Return literal
        End Function

        ''' <summary>
        ''' Appends five children in a fixed order: whitespace, the show/hide link, whitespace, the
        ''' pin link, whitespace. Swapping the two link calls swaps their order in the rendered
        ''' HTML.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlExpandCollapseDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            ExpandCollapseDiv = div
            div.ID = "ExpandCollapseDiv"
            ' The column is 36px wide and 38px high. GreyHeaderBar, built later as a sibling, has
            ' the same 38px height and a 37px left margin, one pixel more than this width, so the
            ' floated column and the bar sit side by side. Changing one size without the other
            ' misaligns them.
            DirectCast(div, IAttributeAccessor).SetAttribute("style", "height: 38px !important; width: 36px !important; background-color: #35373d; float: left; border-bottom: 1px solid #4a4b51;")
            Dim text1 As LiteralControl = __BuildControl__control67()
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(text1)
            Dim showHideLink As HtmlAnchor = __BuildControlShowHideMenuLink()
            parser.AddParsedSubObject(showHideLink)
            Dim text2 As LiteralControl = __BuildControl__control70()
            parser.AddParsedSubObject(text2)
            Dim pinLink As HtmlAnchor = __BuildControlPinMenuLink()
            parser.AddParsedSubObject(pinLink)
            Dim text3 As LiteralControl = __BuildControl__control73()
            parser.AddParsedSubObject(text3)
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 78187, 1110, False})
            Return div
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control74() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & Space(28))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 79297, 32, True})
            Return literal
        End Function

        ''' <summary>
        ''' Opens a one-row table and its first cell. __BuildControl__control82 closes that cell and
        ''' opens the second one, and __BuildControl__control88 closes the rest. Editing one of
        ''' these three literals without the others leaves the rendered HTML unbalanced.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control75() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(32) & "<table style=""width: 100%; border: none; border-spacing: 0px !important;"">" &
                vbCrLf & Space(36) & "<tr>" &
                vbCrLf & Space(40) & "<td>" &
                vbCrLf & Space(44))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 79515, 242, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control76() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(47))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 79860, 49, True})
            Return literal
        End Function

        ''' <summary>
        ''' This tab is added first, so it has index 0. Its Selected = True agrees with the strip's
        ''' SelectedIndex = 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control78() As Telerik.Web.UI.RadTab
            Dim tab As New Telerik.Web.UI.RadTab()
            ' ApplyStyleSheetSkin runs before the explicit property settings, so the values set
            ' below override anything the page's stylesheet theme supplies.
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "PASSWORDS"
            tab.Selected = True
            Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 80215, 66, False})
            Return tab
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control79() As Telerik.Web.UI.RadTab
            Dim tab As New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "HOSTS"
            ' HOSTS and ADMINISTRATION set a 9pt font explicitly, while PASSWORDS keeps whatever
            ' size the skin gives it.
            tab.Font.Size = New FontUnit(New Unit(9.0, UnitType.Point))
            Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 80335, 60, False})
            Return tab
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control80() As Telerik.Web.UI.RadTab
            Dim tab As New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "ADMINISTRATION"
            tab.Font.Size = New FontUnit(New Unit(9.0, UnitType.Point))
            ' A control with Visible = False is not rendered, but the tab is still added at index
            ' 2. HOSTS therefore stays at index 1 whether or not this tab is shown.
            tab.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 80449, 85, False})
            Return tab
        End Function

        ''' <summary>
        ''' The order of the Add calls fixes the tab indexes: PASSWORDS is 0, HOSTS is 1 and
        ''' ADMINISTRATION is 2. Reordering these calls changes which tab SelectedIndex = 0 refers
        ''' to.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control77(tabs As Telerik.Web.UI.RadTabCollection)
            Dim passwordsTab As Telerik.Web.UI.RadTab = __BuildControl__control78()
            tabs.Add(passwordsTab)
            Dim hostsTab As Telerik.Web.UI.RadTab = __BuildControl__control79()
            tabs.Add(hostsTab)
            Dim adminTab As Telerik.Web.UI.RadTab = __BuildControl__control80()
            tabs.Add(adminTab)
        End Sub

        ''' <summary>
        ''' Configures the strip first and only then fills its Tabs collection through
        ''' __BuildControl__control77. The strip is placed inside NavTitle.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
            Dim strip As New Telerik.Web.UI.RadTabStrip()
            RadTabStrip1 = strip
            strip.ApplyStyleSheetSkin(Me)
            strip.ID = "RadTabStrip1"
            strip.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
            strip.Width = New Unit(400.0, UnitType.Pixel)
            strip.SelectedIndex = 0
            strip.Skin = "Bootstrap"
            ' With CausesValidation off, selecting a tab does not run the page validators if the
            ' selection posts back.
            strip.CausesValidation = False
            ' Names a client-side function that runs in the browser when a tab is selected, so a
            ' function with this exact name must exist in the page's script.
            strip.OnClientTabSelected = "OnClientTabSelected"
            __BuildControl__control77(strip.Tabs)
            Me.__PageInspector_SetTraceData(New Object() {strip, Nothing, 79909, 754, False})
            Return strip
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control81() As LiteralControl
            Dim literal As New LiteralControl(Space(47) & vbCrLf & Space(44))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 80663, 93, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the left-floated title div in the first table cell of the grey bar, holding the
        ''' tab strip between two whitespace literals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNavTitle() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            NavTitle = div
            div.ID = "NavTitle"
            DirectCast(div, IAttributeAccessor).SetAttribute("class", "panelTitle")
            DirectCast(div, IAttributeAccessor).SetAttribute("style", "float: left; margin-left: 0px !important;")
            Dim text1 As LiteralControl = __BuildControl__control76()
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(text1)
            Dim strip As Telerik.Web.UI.RadTabStrip = __BuildControlRadTabStrip1()
            parser.AddParsedSubObject(strip)
            Dim text2 As LiteralControl = __BuildControl__control81()
            parser.AddParsedSubObject(text2)
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 79757, 1005, False})
            Return div
        End Function

        ''' <summary>
        ''' Closes the first cell, opens a right-aligned second cell, and opens a panelTitle div.
        ''' The clear-clipboard link and the impersonation span are appended inside that div, and
        ''' __BuildControl__control88 closes the div, the cell, the row and the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control82() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(40) & "</td>" &
                vbCrLf & Space(40) & "<td style=""text-align: right;"">" &
                vbCrLf & Space(43) &
                vbCrLf & Space(44) & "<div class=""panelTitle"" style=""margin-right: 7px; font-size: 13px; text-align: right;"">" &
                vbCrLf & Space(47))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 80762, 347, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the clear-clipboard link that sits in the right-hand cell of the grey bar.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlClearClipboardButton() As LinkButton
            Dim button As New LinkButton()
            ClearClipboardButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ClearClipboardButton"
            DirectCast(button, IAttributeAccessor).SetAttribute("class", "ClearClipboardButton")
            DirectCast(button, IAttributeAccessor).SetAttribute("data-clipboard-text", " ")
            button.CausesValidation = False
            button.Text = "Clear Clipboard"
            ' The client handler's result is returned, so when clearNonIEClipboard returns false
            ' the LinkButton's postback is cancelled. A true result lets the postback go ahead.
            button.OnClientClick = "return clearNonIEClipboard();"
            ' display: none hides the link on first render. It only appears if something later
            ' changes its style.
            DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: none; float: right; margin-left: 10px; margin-right: 5px; margin-top: -5px; vertical-align: middle !important;")
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 81109, 334, False})
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control83() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & Space(46))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 81443, 50, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control84() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(52))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 81599, 54, True})
            Return literal
        End Function

        ''' <summary>
        ''' The "~/" path is resolved against the application root when the image renders. TextTop
        ''' aligns the icon with the top of the text that follows it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control85() As System.Web.UI.WebControls.Image
            Dim infoImage As New System.Web.UI.WebControls.Image()
            infoImage.ApplyStyleSheetSkin(Me)
            infoImage.ImageUrl = "~/images/red-info-16.png"
            infoImage.ImageAlign = ImageAlign.TextTop
            Me.__PageInspector_SetTraceData(New Object() {infoImage, Nothing, 81653, 85, False})
            Return infoImage
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control86() As LiteralControl
            ' &nbsp; keeps the icon and the text from being split across lines.
            Dim literal As New LiteralControl("&nbsp;Currently Impersonating - ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 81738, 32, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImpersUserName() As Label
            Dim userLabel As New Label()
            ImpersUserName = userLabel
            userLabel.ApplyStyleSheetSkin(Me)
            userLabel.ID = "ImpersUserName"
            DirectCast(userLabel, IAttributeAccessor).SetAttribute("style", "")
            Me.__PageInspector_SetTraceData(New Object() {userLabel, Nothing, 81770, 67, False})
            Return userLabel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control87() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(48))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 81837, 50, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the impersonation notice as a span, despite its ID. It contains whitespace, an
        ''' info icon, the "Currently Impersonating - " text, the ImpersUserName label and trailing
        ''' whitespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImpersonatingUserDIV() As HtmlGenericControl
            Dim span As New HtmlGenericControl("span")
            ImpersonatingUserDIV = span
            span.ID = "ImpersonatingUserDIV"
            ' With Visible = False, the server renders neither the span nor any of its children
            ' unless code sets ImpersonatingUserDIV.Visible to True before rendering.
            span.Visible = False
            DirectCast(span, IAttributeAccessor).SetAttribute("style", "vertical-align: middle !important;")
            Dim text1 As LiteralControl = __BuildControl__control84()
            Dim parser As IParserAccessor = span
            parser.AddParsedSubObject(text1)
            Dim infoImage As System.Web.UI.WebControls.Image = __BuildControl__control85()
            parser.AddParsedSubObject(infoImage)
            Dim text2 As LiteralControl = __BuildControl__control86()
            parser.AddParsedSubObject(text2)
            Dim userLabel As Label = __BuildControlImpersUserName()
            parser.AddParsedSubObject(userLabel)
            Dim text3 As LiteralControl = __BuildControl__control87()
            parser.AddParsedSubObject(text3)
            Me.__PageInspector_SetTraceData(New Object() {span, Nothing, 81493, 401, False})
            Return span
        End Function

        ''' <summary>
        ''' Closes the markup opened by __BuildControl__control75 and __BuildControl__control82,
        ''' innermost first: the div, the cell, the row, then the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control88() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(44) & "</div>" &
                vbCrLf & Space(40) & "</td>" &
                vbCrLf & Space(36) & "</tr>" &
                vbCrLf & Space(32) & "</table>" &
                vbCrLf & Space(28))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 81894, 214, True})
            Return literal
        End Function

        ''' <summary>
        ''' Appends children in this sequence: the table-opening literal, NavTitle, the literal that
        ''' switches cells, the clear-clipboard link, whitespace, the impersonation span, and the
        ''' closing literal. The server controls must stay between the same literals, or they will
        ''' land in the wrong cell or outside the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGreyHeaderBar() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            GreyHeaderBar = div
            div.ID = "GreyHeaderBar"
            DirectCast(div, IAttributeAccessor).SetAttribute("class", "greyFill")
            ' The 37px left margin leaves room for the 36px floated ExpandCollapseDiv. The 1px
            ' left border draws the divider between the two.
            DirectCast(div, IAttributeAccessor).SetAttribute("style", "height: 38px !important; margin-left: 37px; border-left: 1px solid #35373d;  border-bottom: 1px solid #7e828f !important;")
            Dim text1 As LiteralControl = __BuildControl__control75()
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(text1)
            Dim titleDiv As HtmlGenericControl = __BuildControlNavTitle()
            parser.AddParsedSubObject(titleDiv)
            Dim text2 As LiteralControl = __BuildControl__control82()
            parser.AddParsedSubObject(text2)
            Dim clearButton As LinkButton = __BuildControlClearClipboardButton()
            parser.AddParsedSubObject(clearButton)
            Dim text3 As LiteralControl = __BuildControl__control83()
            parser.AddParsedSubObject(text3)
            Dim impersonationSpan As HtmlGenericControl = __BuildControlImpersonatingUserDIV()
            parser.AddParsedSubObject(impersonationSpan)
            Dim text4 As LiteralControl = __BuildControl__control88()
            parser.AddParsedSubObject(text4)
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 79329, 2785, False})
            Return div
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control89() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(24))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 82114, 26, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the outer wrapper div by calling child builders recursively in document order:
        ''' the header table, ExpandCollapseDiv, then GreyHeaderBar, with whitespace literals
        ''' between them. ExpandCollapseDiv is appended before GreyHeaderBar, so the left float
        ''' comes first and the bar flows beside it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlwrapper() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            wrapper = div
            div.ID = "wrapper"
            Dim text1 As LiteralControl = __BuildControl__control38()
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(text1)
            Dim headerTbl As HtmlTable = __BuildControlheaderTable()
            parser.AddParsedSubObject(headerTbl)
            Dim text2 As LiteralControl = __BuildControl__control66()
            parser.AddParsedSubObject(text2)
            Dim expandDiv As HtmlGenericControl = __BuildControlExpandCollapseDiv()
            parser.AddParsedSubObject(expandDiv)
            Dim text3 As LiteralControl = __BuildControl__control74()
            parser.AddParsedSubObject(text3)
            Dim headerBar As HtmlGenericControl = __BuildControlGreyHeaderBar()
            parser.AddParsedSubObject(headerBar)
            Dim text4 As LiteralControl = __BuildControl__control89()
            parser.AddParsedSubObject(text4)
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 73291, 8855, False})
            Return div
        End Function

        ''' <summary>
        ''' The "&lt;!-- Content --&gt;" text is sent to the browser as an HTML comment. The server
        ''' does not act on it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control90() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(48) &
                vbCrLf & Space(24) & "<!-- Content -->" &
                vbCrLf & Space(24))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 82146, 118, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control91() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(28))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 82297, 30, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control92() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & Space(32))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 82478, 36, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control93() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(36))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 82672, 38, True})
            Return literal
        End Function

        ''' <summary>
        ''' Changes the group settings object it is given in place, so a submenu opens to the right
        ''' of its parent item. It returns nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control96(groupSettings As Telerik.Web.UI.RadMenuItemGroupSettings)
            groupSettings.ExpandDirection = Telerik.Web.UI.ExpandDirection.Right
        End Sub

        ''' <summary>
        ''' Static menu heading markup: a "Passwords" div followed by a knob image pulled left and
        ''' up by negative margins. TemplateControl = Me ties the literal to this page.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control100() As LiteralControl
            ' Unlike the "~/" ImageUrl used elsewhere, this src is emitted exactly as written, so
            ' it resolves against the host root rather than the application path.
            Dim literal As New LiteralControl(vbCrLf & Space(60) & "<div class=""vMenuTopItem"" style=""height: 42px; line-height: 42px;"">" &
                vbCrLf & Space(64) & "Passwords" &
                vbCrLf & Space(60) & "</div>" &
                vbCrLf & Space(60) & "<img alt="""" src=""/images/menu_knob_left.png"" style=""float: left !important; margin-left: -8px !important; margin-top: -25px !important;"" />" &
                vbCrLf & Space(60))
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 83749, 535, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control102() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(64) & "Passwords Home" &
                vbCrLf & Space(60))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 84507, 142, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the "Passwords Home" pop-out item. The client handler passes the item label and
        ''' the menu name to navMenuItemClicked and then returns false, so the LinkButton never
        ''' posts back. CausesValidation is also off.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control101() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "PasswordHomeButton2"
            button.CssClass = "vPopOutMenuItem"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Passwords Home', 'V_RadMenu');return false;"
            ' display: block makes the anchor render as a block, so it fills the width of its
            ' container instead of flowing inline.
            DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
            Dim caption As LiteralControl = __BuildControl__control102()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(caption)
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 84284, 382, False})
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control103() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & Space(60))
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 84666, 64, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control105() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(64) & "Add Folder" &
                vbCrLf & Space(60))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 84947, 138, True})
            Return literal
        End Function

        ''' <summary>
        ''' Follows the same pattern as __BuildControl__control101 for the "Add Folder" item: a
        ''' LinkButton whose client handler cancels the postback and whose caption is a separate
        ''' literal child.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control104() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "AddFolderButton2"
            button.CssClass = "vPopOutMenuItem"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Add Folder', 'V_RadMenu'); return false;"
            DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
            Dim caption As LiteralControl = __BuildControl__control105()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(caption)
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 84730, 372, False})
            Return button
        End Function

        ''' <summary>
        ''' Trailing whitespace after the Add Folder item. Like the surrounding literals, it has
        ''' TemplateControl set to this page.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control106() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(60) & vbCrLf & Space(60))
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 85102, 124, True})
            Return literal
        End Function

    End Class
End Namespace
