' Builds the server-side control tree for the page's help pop-out menu and for the main content
' area, where a narrow left sidebar of menu sections sits beside an iframe. Each builder creates
' one control, sets its properties, attaches its children in render order through
' IParserAccessor.AddParsedSubObject, and returns it to its parent's builder. Control therefore
' flows top-down from __BuildControlcontent through VerticalMenu and PopOutMenu_Help to RadMenu8
' and its item template. Several builders also store their new control in a page field (RadMenu8,
' PopOutMenu_Help, VerticalMenu, shell_frame, iframeDiv, content) so other page code can reach it.
' The help entries are client-only LinkButtons that call navMenuItemClicked and cancel their
' postback.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP

    Partial Public Class default_aspx
        Inherits Global._default

        ''' <summary>
        ''' Whitespace literal rendered just before the Remote Site Agent button inside the help
        ''' template. Its TemplateControl is set to this page, as with the other whitespace literals
        ''' here, so it resolves against the page when the template is instantiated.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control212() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                                                                ")
            literal.TemplateControl = Me
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 105005, 68, True})
            Return literal
        End Function

        ''' <summary>
        ''' Caption literal for RemoteSiteAgentButton2. Unlike the whitespace literals, it gets no
        ''' TemplateControl; it becomes the button's child through AddParsedSubObject rather than a
        ''' direct child of the template.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control214() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                                    Remote Site Agent Manual" & vbCrLf & "                                                                ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 105309, 160, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds one help entry. The OnClientClick script calls navMenuItemClicked with the
        ''' entry's label and 'V_RadMenu', then returns false, so the browser never posts back and
        ''' no server Click handler runs. CausesValidation = False keeps the link from triggering
        ''' page validators. The "display: block !important" style stacks each entry on its own line
        ''' in the 260px template. The four other help buttons below follow the same pattern and
        ''' differ only in ID and label.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control213() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "RemoteSiteAgentButton2"
            button.CssClass = "vPopOutMenuItem"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Remote Site Agent Manual', 'V_RadMenu');return false;"
            ' The style goes through IAttributeAccessor, so it is written as a raw attribute and
            ' is not merged with the CssClass styling.
            CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
            Dim textLiteral As LiteralControl = __BuildControl__control214()
            Dim parser As IParserAccessor = button
            ' Handing the literal to the button as a parsed sub-object makes it the button's
            ' caption, including its surrounding line breaks and indentation.
            parser.AddParsedSubObject(textLiteral)
            ' Passes the finished button and a fixed set of values to the page-inspector hook;
            ' nothing in this file reads them back.
            __PageInspector_SetTraceData(New Object() {button, Nothing, 105073, 413, False})
            Return button
        End Function

        ''' <summary>
        ''' Whitespace separating the Remote Site Agent entry from the Security Administrators
        ''' entry.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control215() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                                                                ")
            literal.TemplateControl = Me
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 105486, 68, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control217() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                                    Security Administrators Manual" & vbCrLf & "                                                                ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 105800, 166, True})
            Return literal
        End Function

        ''' <summary>
        ''' Security Administrators Manual entry. The label passed to navMenuItemClicked must match
        ''' the caption text for the client script to treat both the same way, so change them
        ''' together.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control216() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "SecurityAdminManualButton2"
            button.CssClass = "vPopOutMenuItem"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Security Administrators Manual', 'V_RadMenu');return false;"
            CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
            Dim textLiteral As LiteralControl = __BuildControl__control217()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(textLiteral)
            __PageInspector_SetTraceData(New Object() {button, Nothing, 105554, 429, False})
            Return button
        End Function

        ''' <summary>
        ''' Blank-line whitespace before the User Manual entry; it only affects the rendered HTML
        ''' source.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control218() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                                ")
            literal.TemplateControl = Me
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 105983, 128, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control220() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                                    User Manual" & vbCrLf & "                                                                ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 106329, 147, True})
            Return literal
        End Function

        ''' <summary>
        ''' User Manual entry. Its client call is the same as the onclick on the top-level Help
        ''' icon, so clicking either the icon or this entry performs the same navigation.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control219() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "UserManualButton2"
            button.CssClass = "vPopOutMenuItem"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('User Manual', 'V_RadMenu');return false;"
            CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
            Dim textLiteral As LiteralControl = __BuildControl__control220()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(textLiteral)
            __PageInspector_SetTraceData(New Object() {button, Nothing, 106111, 382, False})
            Return button
        End Function

        ''' <summary>
        ''' Long whitespace run emitted before the Web API Documentation entry; it has no visual
        ''' effect because the buttons are block elements.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control221() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                                                                                        " & vbCrLf & "                                                                ")
            literal.TemplateControl = Me
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 106493, 188, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control223() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                                    Web API Documentation" & vbCrLf & "                                                                ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 106918, 157, True})
            Return literal
        End Function

        ''' <summary>
        ''' Web API Documentation entry, built in the same way as the other help buttons.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control222() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "WebAPIDocumentationButton2"
            button.CssClass = "vPopOutMenuItem"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Web API Documentation', 'V_RadMenu');return false;"
            CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
            Dim textLiteral As LiteralControl = __BuildControl__control223()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(textLiteral)
            __PageInspector_SetTraceData(New Object() {button, Nothing, 106681, 411, False})
            Return button
        End Function

        ''' <summary>
        ''' Whitespace before the Whats New entry.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control224() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                                ")
            literal.TemplateControl = Me
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 107092, 128, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control226() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                                    Whats New" & vbCrLf & "                                                                ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 107434, 145, True})
            Return literal
        End Function

        ''' <summary>
        ''' Whats New entry and the last button in the help template. The label 'Whats New' has no
        ''' apostrophe, which keeps it valid inside the single-quoted JavaScript argument.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control225() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "WhatsNewButton2"
            button.CssClass = "vPopOutMenuItem"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Whats New', 'V_RadMenu');return false;"
            CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
            Dim textLiteral As LiteralControl = __BuildControl__control226()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(textLiteral)
            __PageInspector_SetTraceData(New Object() {button, Nothing, 107220, 376, False})
            Return button
        End Function

        ''' <summary>
        ''' Trailing whitespace that closes the template's content after the last button.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control227() As LiteralControl
            Dim literal As New LiteralControl("                                                                " & vbCrLf & "                                                        ")
            literal.TemplateControl = Me
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 107596, 122, True})
            Return literal
        End Function

        ''' <summary>
        ''' Fills one instance of the help item's template. It runs each time the template is
        ''' instantiated into its container (__ctrl), not when the menu item is built. The order of
        ''' the AddParsedSubObject calls is the render order. Builders 197 through 210 come first,
        ''' followed by alternating whitespace literals and the five help buttons from this file,
        ''' ending with literal 227. Reordering these calls reorders the entries in the pop-out.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control196(ByVal __ctrl As Control)
            Dim firstLiteral As LiteralControl = __BuildControl__control197()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(firstLiteral)
            parser.AddParsedSubObject(__BuildControl__control198())
            parser.AddParsedSubObject(__BuildControl__control200())
            parser.AddParsedSubObject(__BuildControl__control201())
            parser.AddParsedSubObject(__BuildControl__control203())
            parser.AddParsedSubObject(__BuildControl__control204())
            parser.AddParsedSubObject(__BuildControl__control206())
            parser.AddParsedSubObject(__BuildControl__control207())
            parser.AddParsedSubObject(__BuildControl__control209())
            parser.AddParsedSubObject(__BuildControl__control210())
            parser.AddParsedSubObject(__BuildControl__control212())
            parser.AddParsedSubObject(__BuildControl__control213())
            parser.AddParsedSubObject(__BuildControl__control215())
            parser.AddParsedSubObject(__BuildControl__control216())
            parser.AddParsedSubObject(__BuildControl__control218())
            parser.AddParsedSubObject(__BuildControl__control219())
            parser.AddParsedSubObject(__BuildControl__control221())
            parser.AddParsedSubObject(__BuildControl__control222())
            parser.AddParsedSubObject(__BuildControl__control224())
            parser.AddParsedSubObject(__BuildControl__control225())
            parser.AddParsedSubObject(__BuildControl__control227())
        End Sub

        ''' <summary>
        ''' Builds the single child item of the Help icon. Its ItemTemplate wraps
        ''' __BuildControl__control196 in a CompiledTemplateBuilder, so the item renders the custom
        ''' button list instead of a plain text label. The 260px width sets how wide the pop-out
        ''' panel is. Value "HelpTemplate" lets client or server code find this item by value.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control195() As RadMenuItem
            Dim item As New RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control196))
            item.Width = New Unit(260.0, UnitType.Pixel)
            item.Value = "HelpTemplate"
            __PageInspector_SetTraceData(New Object() {item, Nothing, 101810, 5999, False})
            Return item
        End Function

        ''' <summary>
        ''' Adds the template item as the only child of the Help icon, which makes it the contents
        ''' of the icon's submenu group.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control194(ByVal __ctrl As RadMenuItemCollection)
            Dim item As RadMenuItem = __BuildControl__control195()
            __ctrl.Add(item)
        End Sub

        ''' <summary>
        ''' Top-level Help icon in the sidebar. Its 36px width and 42px height match the 36px
        ''' VerticalMenu width and the 42px PopOutMenu_Help height, so the icon fills its slot. The
        ''' group offsets shift the pop-out 11px up and 1px right of its default position next to
        ''' the icon. Group settings are applied before the children are added, then the template
        ''' child goes into item.Items.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control192() As RadMenuItem
            Dim item As New RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            item.Value = "Help"
            item.GroupSettings.OffsetY = -11
            item.GroupSettings.OffsetX = 1
            item.Width = New Unit(36.0, UnitType.Pixel)
            item.Height = New Unit(42.0, UnitType.Pixel)
            item.ImageUrl = "/images/white-help-16.png"
            CType(item, IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;")
            ' The raw onclick makes a click on the icon itself open the User Manual, while
            ' hovering opens the submenu. Returning false stops the item's default client click
            ' action.
            CType(item, IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('User Manual', 'V_RadMenu');return false;")
            __BuildControl__control193(item.GroupSettings)
            __BuildControl__control194(item.Items)
            __PageInspector_SetTraceData(New Object() {item, Nothing, 101299, 6636, False})
            Return item
        End Function

        ''' <summary>
        ''' Adds the Help icon as the only root item of RadMenu8.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control191(ByVal __ctrl As RadMenuItemCollection)
            Dim item As RadMenuItem = __BuildControl__control192()
            __ctrl.Add(item)
        End Sub

        ''' <summary>
        ''' Configures the sidebar's Help RadMenu. The field RadMenu8 is assigned before any
        ''' properties are set, so page code sees the same instance. With EnableEmbeddedSkins =
        ''' False, Telerik does not register its built-in skin stylesheet, so the MetroTouch styles
        ''' must come from the site's own CSS. ClickToOpen = False opens the submenu on hover after
        ''' a 150ms delay with no animation, and it collapses the same way. The vertical flow,
        ''' absolute positioning and z-index 10 let the pop-out overlay the iframe next to it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadMenu8() As RadMenu
            Dim menu As New RadMenu()
            RadMenu8 = menu
            menu.ApplyStyleSheetSkin(Me)
            menu.ID = "RadMenu8"
            menu.EnableEmbeddedSkins = False
            menu.Skin = "MetroTouch"
            menu.ExpandAnimation.Type = AnimationType.None
            menu.ExpandDelay = 150
            menu.CollapseAnimation.Type = AnimationType.None
            menu.CollapseDelay = 150
            menu.Flow = ItemFlow.Vertical
            menu.EnableImagePreloading = True
            menu.ClickToOpen = False
            CType(menu, IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
            ' Root items are added last, after all menu-level settings are in place.
            __BuildControl__control191(menu.Items)
            __PageInspector_SetTraceData(New Object() {menu, Nothing, 100910, 7131, False})
            Return menu
        End Function

        ''' <summary>
        ''' Whitespace after RadMenu8 inside PopOutMenu_Help.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control228() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 108041, 34, True})
            Return literal
        End Function

        ''' <summary>
        ''' Wrapper div for the Help section of the sidebar. It uses the vMenuBackground class, a
        ''' 42px height plus 10px top padding, and a bottom border that separates it from the
        ''' section above. Its children render in order: literal 190, RadMenu8, then literal 228.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPopOutMenu_Help() As HtmlGenericControl
            Dim container As New HtmlGenericControl("div")
            PopOutMenu_Help = container
            container.ID = "PopOutMenu_Help"
            CType(container, IAttributeAccessor).SetAttribute("class", "vMenuBackground")
            CType(container, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;")
            Dim openingLiteral As LiteralControl = __BuildControl__control190()
            Dim helpMenu As RadMenu
            Dim closingLiteral As LiteralControl
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(openingLiteral)
            helpMenu = __BuildControlRadMenu8()
            parser.AddParsedSubObject(helpMenu)
            closingLiteral = __BuildControl__control228()
            parser.AddParsedSubObject(closingLiteral)
            __PageInspector_SetTraceData(New Object() {container, Nothing, 100719, 7362, False})
            Return container
        End Function

        ''' <summary>
        ''' Whitespace after PopOutMenu_Help, closing the sidebar's content.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control229() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                            ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 108081, 30, True})
            Return literal
        End Function

        ''' <summary>
        ''' Left sidebar, 36px wide and floated left with vertical scrolling only. The section
        ''' builders are added top to bottom: Passwords, Tools, Reports, Preferences and Help, each
        ''' followed by a separator literal. Help is therefore the bottom section. Changing this
        ''' order or the 36px width affects the layout of iframeDiv, whose left margin assumes that
        ''' width.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlVerticalMenu() As HtmlGenericControl
            Dim container As New HtmlGenericControl("div")
            VerticalMenu = container
            container.ID = "VerticalMenu"
            CType(container, IAttributeAccessor).SetAttribute("style", "width: 36px; background-color: #35373d; height: 100%; float: left; overflow-y: auto; overflow-x: hidden;")
            Dim openingLiteral As LiteralControl = __BuildControl__control92()
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(openingLiteral)
            parser.AddParsedSubObject(__BuildControlPopOutMenu_Passwords())
            parser.AddParsedSubObject(__BuildControl__control132())
            parser.AddParsedSubObject(__BuildControlPopOutMenu_Tools())
            parser.AddParsedSubObject(__BuildControl__control154())
            parser.AddParsedSubObject(__BuildControlPopOutMenu_Reports())
            parser.AddParsedSubObject(__BuildControl__control173())
            parser.AddParsedSubObject(__BuildControlPopOutMenu_Preferences())
            parser.AddParsedSubObject(__BuildControl__control189())
            parser.AddParsedSubObject(__BuildControlPopOutMenu_Help())
            parser.AddParsedSubObject(__BuildControl__control229())
            __PageInspector_SetTraceData(New Object() {container, Nothing, 82327, 25790, False})
            Return container
        End Function

        ''' <summary>
        ''' Emits an HTML comment marking the end of the sidebar in the page source sent to the
        ''' browser.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control230() As LiteralControl
            Dim literal As New LiteralControl(" <!-- End Of VerticalMenu -->" & vbCrLf & "                            " & vbCrLf & "                            ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 108117, 89, True})
            Return literal
        End Function

        ''' <summary>
        ''' Whitespace before the shell_frame iframe.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control231() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                               ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 108313, 33, True})
            Return literal
        End Function

        ''' <summary>
        ''' The main content iframe. The name attribute lets links and scripts target it by name. No
        ''' src is assigned here, so it renders without a source unless one is set elsewhere. The
        ''' field shell_frame holds the instance for page code.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlshell_frame() As HtmlIframe
            Dim frame As New HtmlIframe()
            shell_frame = frame
            frame.ID = "shell_frame"
            CType(frame, IAttributeAccessor).SetAttribute("name", "shell_frame")
            CType(frame, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 100%; border: none;")
            __PageInspector_SetTraceData(New Object() {frame, Nothing, 108346, 117, False})
            Return frame
        End Function

        ''' <summary>
        ''' Whitespace after shell_frame inside iframeDiv.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control232() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                            ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 108463, 30, True})
            Return literal
        End Function

        ''' <summary>
        ''' Holds shell_frame. The 36px left margin equals the sidebar's width, so the iframe sits
        ''' beside the floated VerticalMenu instead of under it. The left border draws the divider
        ''' between them.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControliframeDiv() As HtmlGenericControl
            Dim container As New HtmlGenericControl("div")
            iframeDiv = container
            container.ID = "iframeDiv"
            CType(container, IAttributeAccessor).SetAttribute("style", "margin-left:36px; height: 100%; border-left: 1px solid #4a4b51;")
            Dim openingLiteral As LiteralControl = __BuildControl__control231()
            Dim frame As HtmlIframe
            Dim closingLiteral As LiteralControl
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(openingLiteral)
            frame = __BuildControlshell_frame()
            parser.AddParsedSubObject(frame)
            closingLiteral = __BuildControl__control232()
            parser.AddParsedSubObject(closingLiteral)
            __PageInspector_SetTraceData(New Object() {container, Nothing, 108206, 293, False})
            Return container
        End Function

        ''' <summary>
        ''' Trailing whitespace at the end of the content div.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control233() As LiteralControl
            Dim literal As New LiteralControl("     " & vbCrLf & "                        ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 108499, 31, True})
            Return literal
        End Function

        ''' <summary>
        ''' Root of the area built in this file. It renders literal 91, the sidebar, the
        ''' end-of-sidebar comment, the iframe container and a trailing literal, in that order. The
        ''' float on VerticalMenu and the margin on iframeDiv depend on this sequence.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlcontent() As HtmlGenericControl
            Dim container As New HtmlGenericControl("div")
            content = container
            container.ID = "content"
            Dim openingLiteral As LiteralControl = __BuildControl__control91()
            Dim menuDiv As HtmlGenericControl
            Dim menuEndLiteral As LiteralControl
            Dim frameDiv As HtmlGenericControl
            Dim closingLiteral As LiteralControl
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(openingLiteral)
            menuDiv = __BuildControlVerticalMenu()
            parser.AddParsedSubObject(menuDiv)
            menuEndLiteral = __BuildControl__control230()
            parser.AddParsedSubObject(menuEndLiteral)
            frameDiv = __BuildControliframeDiv()
            parser.AddParsedSubObject(frameDiv)
            closingLiteral = __BuildControl__control233()
            parser.AddParsedSubObject(closingLiteral)
            __PageInspector_SetTraceData(New Object() {container, Nothing, 82264, 26272, False})
            Return container
        End Function

        ''' <summary>
        ''' Raw markup emitted after the content div. The sessionstatus iframe here is plain HTML
        ''' rather than a server control, so no page field refers to it; its zero height keeps it
        ''' invisible while it loads /sessionstatus.aspx. The closing &lt;/div&gt; in this literal
        ''' closes a div opened in earlier markup, so moving or removing it would unbalance the
        ''' page's HTML.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control234() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                       " & vbCrLf & "                        <!-- iframe needs to be positioned here otherwise it can cause issues with nested documentation in the shell_frame iframe i.e. when clicking on the internal page links for Web API, it was causing the whole page to shift upwards -->" & vbCrLf & "                        <iframe id=""sessionstatus_frame"" name=""sessionstatus_frame"" src=""/sessionstatus.aspx"" style=""width: 100%; height: 0; border: none; BACKGROUND-COLOR:transparent""></iframe>" & vbCrLf & "                    </div>" & vbCrLf & "            ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 108536, 520, True})
            Return literal
        End Function

    End Class

End Namespace
