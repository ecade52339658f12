' Builds the server controls for the page's Reports and Preferences pop-out menus, and the header,
' link buttons and spacing for a Help pop-out. Each pop-out is a div panel holding whitespace
' literals around a vertical Telerik RadMenu. That menu has one icon item, whose child group holds
' a single templated item, and the template fills its container with a header block and link
' buttons. The panel and menu builders store the new control in the page's matching field before
' returning it, and each builder that constructs a control with New passes it to
' __PageInspector_SetTraceData. Children are attached through IParserAccessor.AddParsedSubObject,
' so the order of those calls fixes the render order.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class default_aspx
        Inherits Global._default

        ''' <summary>
        ''' Creates RadMenu5 for the Reports panel and fills its top-level items through
        ''' __BuildControl__control156. The menu is returned to __BuildControlPopOutMenu_Reports,
        ''' which adds it between two whitespace literals.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadMenu5() As RadMenu
            Dim menu As RadMenu = New RadMenu()
            ' The menu is stored in the page field first, so other page code can reach it through
            ' RadMenu5 once the panel has been built.
            RadMenu5 = menu
            ' The theme skin is applied before the explicit settings below, so those settings
            ' decide the final values, not the skin.
            menu.ApplyStyleSheetSkin(Me)
            menu.ID = "RadMenu5"
            ' With embedded skins off, the MetroTouch skin name only has an effect if the page
            ' supplies that skin's styles itself.
            menu.EnableEmbeddedSkins = False
            menu.Skin = "MetroTouch"
            menu.ExpandAnimation.Type = AnimationType.None
            ' There is no animation, but ClickToOpen is False, so a group opens on hover after the
            ' 150 ms ExpandDelay and closes 150 ms after the pointer leaves.
            menu.ExpandDelay = 150
            menu.CollapseAnimation.Type = AnimationType.None
            menu.CollapseDelay = 150
            menu.Flow = ItemFlow.Vertical
            menu.EnableImagePreloading = True
            menu.ClickToOpen = False
            ' Absolute positioning with z-index 10 takes the menu out of the panel's flow and
            ' draws its expanded groups above sibling content that has a lower stack order.
            CType(menu, IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
            __BuildControl__control156(menu.Items)
            __PageInspector_SetTraceData(New Object() {menu, Nothing, 94215, 3259, False})
            Return menu
        End Function

        ''' <summary>
        ''' Whitespace literal placed after RadMenu5 inside the Reports panel; it keeps the line
        ''' break and indentation of the markup in the rendered output.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control172() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 97474, 34, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the Reports pop-out div. It is stored in PopOutMenu_Reports, styled, and given
        ''' three children in order: leading whitespace, RadMenu5 and trailing whitespace.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPopOutMenu_Reports() As HtmlGenericControl
            Dim panel As HtmlGenericControl = New HtmlGenericControl("div")
            PopOutMenu_Reports = panel
            panel.ID = "PopOutMenu_Reports"
            CType(panel, IAttributeAccessor).SetAttribute("class", "vMenuBackground")
            ' Under default content-box sizing, the 42px height plus 10px top padding and the 1px
            ' bottom border make the panel 53px tall on screen.
            CType(panel, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;")
            Dim leading As LiteralControl = __BuildControl__control155()
            Dim menu As RadMenu
            Dim trailing As LiteralControl
            ' Adding through IParserAccessor attaches children the same way parsed markup children
            ' are attached. The order of the calls below is the order they render in.
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(leading)
            menu = __BuildControlRadMenu5()
            parser.AddParsedSubObject(menu)
            trailing = __BuildControl__control172()
            parser.AddParsedSubObject(trailing)
            __PageInspector_SetTraceData(New Object() {panel, Nothing, 94021, 3493, False})
            Return panel
        End Function

        ''' <summary>
        ''' Literal of two line breaks with indentation between them; it is not used by the
        ''' Preferences builders that follow.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control173() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                              " & vbCrLf & "                                ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 97514, 98, True})
            Return literal
        End Function

        ''' <summary>
        ''' Leading whitespace that __BuildControlPopOutMenu_Preferences adds before RadMenu6.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control174() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                                    ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 97772, 40, True})
            Return literal
        End Function

        ''' <summary>
        ''' Makes the Preferences item's child group open to the right of the vertical menu instead
        ''' of below it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control177(ByVal settings As RadMenuItemGroupSettings)
            settings.ExpandDirection = ExpandDirection.Right
        End Sub

        ''' <summary>
        ''' First piece of the Preferences template: raw HTML for a 42px title bar reading
        ''' Preferences, followed by a knob image. The bar's line-height equals its height, so its
        ''' single line of text is vertically centred.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control181() As LiteralControl
            ' The knob floats left, and its negative margins pull it 8px left and 25px up so it
            ' overlaps the bottom of the 42px title bar.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                             <div class=""vMenuTopItem"" style=""height: 42px; line-height: 42px;"">" & vbCrLf & "                                                                   Preferences" & vbCrLf & "                                                            </div>" & vbCrLf & "                                                            <img alt="""" src=""/images/menu_knob_left.png"" style=""float: left !important; margin-left: -8px !important; margin-top: -25px !important;"" />" & vbCrLf & "                                                                ")
            ' Setting TemplateControl to the page makes the page the owning template for this
            ' literal, even though the literal is added to the menu item's template container.
            literal.TemplateControl = Me
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 98860, 545, True})
            Return literal
        End Function

        ''' <summary>
        ''' Caption text for PreferencesButton2. It is a separate literal from the string passed to
        ''' navMenuItemClicked, so renaming one does not rename the other.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control183() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                    Preferences" & vbCrLf & "                                                                ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 99625, 147, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds PreferencesButton2, a link button styled as a pop-out entry whose caption comes
        ''' from __BuildControl__control183.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control182() As LinkButton
            Dim button As LinkButton = New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "PreferencesButton2"
            button.CssClass = "vPopOutMenuItem"
            ' CausesValidation is off, so page validators are not run if a postback ever happens
            ' from this button.
            button.CausesValidation = False
            ' The client script returns false, which cancels the link's default action. Clicking
            ' runs navMenuItemClicked in the browser and does not post back to the server.
            button.OnClientClick = "navMenuItemClicked('Preferences', 'V_RadMenu'); return false;"
            ' display: block with !important makes each link fill its own row, so the buttons
            ' stack vertically inside the 260px template item.
            CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
            Dim caption As LiteralControl = __BuildControl__control183()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(caption)
            __PageInspector_SetTraceData(New Object() {button, Nothing, 99405, 384, False})
            Return button
        End Function

        ''' <summary>
        ''' Whitespace between PreferencesButton2 and EmailNotificationsButton2 inside the template.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control184() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                ")
            literal.TemplateControl = Me
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 99789, 66, True})
            Return literal
        End Function

        ''' <summary>
        ''' Caption for EmailNotificationsButton2; it must be kept in step by hand with the label in
        ''' that button's client script.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control186() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                    Email Notifications" & vbCrLf & "                                                                ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 100090, 155, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds EmailNotificationsButton2 the same way as PreferencesButton2; only the ID, the
        ''' caption and the label passed to navMenuItemClicked differ.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control185() As LinkButton
            Dim button As LinkButton = New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "EmailNotificationsButton2"
            button.CssClass = "vPopOutMenuItem"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Email Notifications', 'V_RadMenu'); return false;"
            CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
            Dim caption As LiteralControl = __BuildControl__control186()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(caption)
            __PageInspector_SetTraceData(New Object() {button, Nothing, 99855, 407, False})
            Return button
        End Function

        ''' <summary>
        ''' Closing whitespace after the last button in the Preferences template.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control187() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                        ")
            literal.TemplateControl = Me
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 100262, 58, True})
            Return literal
        End Function

        ''' <summary>
        ''' Template body for the Preferences child item. It runs each time the template is
        ''' instantiated and receives the container to fill, so each call creates new button
        ''' instances. Children go in this order: header HTML, PreferencesButton2, separator,
        ''' EmailNotificationsButton2, trailing whitespace.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control180(ByVal container As Control)
            Dim header As LiteralControl = __BuildControl__control181()
            Dim preferencesButton As LinkButton
            Dim separator As LiteralControl
            Dim emailButton As LinkButton
            Dim trailing As LiteralControl
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(header)
            preferencesButton = __BuildControl__control182()
            parser.AddParsedSubObject(preferencesButton)
            separator = __BuildControl__control184()
            parser.AddParsedSubObject(separator)
            emailButton = __BuildControl__control185()
            parser.AddParsedSubObject(emailButton)
            trailing = __BuildControl__control187()
            parser.AddParsedSubObject(trailing)
        End Sub

        ''' <summary>
        ''' Creates the single child item of the Preferences entry. It has no text of its own and
        ''' renders only its ItemTemplate.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control179() As RadMenuItem
            Dim item As RadMenuItem = New RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            ' The template wraps __BuildControl__control180 in a delegate. That body runs when the
            ' menu instantiates the template, not here.
            item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control180))
            ' 260.0 with UnitType.Pixel renders as a width of 260px, much wider than the 36px
            ' parent item, so the full button captions have room.
            item.Width = New Unit(260.0R, UnitType.Pixel)
            ' The value "PreferencesTemplate" tells this item apart from its parent, whose value
            ' is "Preferences".
            item.Value = "PreferencesTemplate"
            __PageInspector_SetTraceData(New Object() {item, Nothing, 98727, 1684, False})
            Return item
        End Function

        ''' <summary>
        ''' Adds exactly one templated item to the Preferences entry's child collection.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control178(ByVal items As RadMenuItemCollection)
            Dim item As RadMenuItem = __BuildControl__control179()
            items.Add(item)
        End Sub

        ''' <summary>
        ''' Builds the top-level Preferences entry of RadMenu6: a 36 by 42 px icon item whose group
        ''' of children opens to the right.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control176() As RadMenuItem
            Dim item As RadMenuItem = New RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            item.Value = "Preferences"
            ' The child group is drawn 11px higher and 1px further right than the menu would
            ' otherwise place it.
            item.GroupSettings.OffsetY = -11
            item.GroupSettings.OffsetX = 1
            item.Width = New Unit(36.0R, UnitType.Pixel)
            item.Height = New Unit(42.0R, UnitType.Pixel)
            item.ImageUrl = "/images/white-preferences-16.png"
            CType(item, IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;")
            ' Clicking the icon item itself runs the same script as PreferencesButton2. Returning
            ' false cancels the item's default click action in the browser.
            CType(item, IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Preferences', 'V_RadMenu'); return false;")
            __BuildControl__control177(item.GroupSettings)
            __BuildControl__control178(item.Items)
            __PageInspector_SetTraceData(New Object() {item, Nothing, 98201, 2336, False})
            Return item
        End Function

        ''' <summary>
        ''' Puts the Preferences entry into RadMenu6 as its only top-level item.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control175(ByVal items As RadMenuItemCollection)
            Dim item As RadMenuItem = __BuildControl__control176()
            items.Add(item)
        End Sub

        ''' <summary>
        ''' Creates RadMenu6 with the same settings as RadMenu5; only the ID, the stored field and
        ''' the item builder differ. A style change meant for both menus has to be made in each
        ''' builder.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadMenu6() As RadMenu
            Dim menu As RadMenu = New RadMenu()
            RadMenu6 = menu
            menu.ApplyStyleSheetSkin(Me)
            menu.ID = "RadMenu6"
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
            __BuildControl__control175(menu.Items)
            __PageInspector_SetTraceData(New Object() {menu, Nothing, 97812, 2831, False})
            Return menu
        End Function

        ''' <summary>
        ''' Trailing whitespace after RadMenu6 in the Preferences panel.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control188() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 100643, 34, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the Preferences pop-out div, stored in PopOutMenu_Preferences, with the same
        ''' class and inline style as the Reports panel. Its children go in order: leading
        ''' whitespace, RadMenu6, trailing whitespace.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPopOutMenu_Preferences() As HtmlGenericControl
            Dim panel As HtmlGenericControl = New HtmlGenericControl("div")
            PopOutMenu_Preferences = panel
            panel.ID = "PopOutMenu_Preferences"
            CType(panel, IAttributeAccessor).SetAttribute("class", "vMenuBackground")
            CType(panel, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;")
            Dim leading As LiteralControl = __BuildControl__control174()
            Dim menu As RadMenu
            Dim trailing As LiteralControl
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(leading)
            menu = __BuildControlRadMenu6()
            parser.AddParsedSubObject(menu)
            trailing = __BuildControl__control188()
            parser.AddParsedSubObject(trailing)
            __PageInspector_SetTraceData(New Object() {panel, Nothing, 97612, 3071, False})
            Return panel
        End Function

        ''' <summary>
        ''' Whitespace literal with two line breaks followed by indentation.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control189() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                                ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 100683, 36, True})
            Return literal
        End Function

        ''' <summary>
        ''' Whitespace literal with one line break followed by deeper indentation.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control190() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                    ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 100872, 38, True})
            Return literal
        End Function

        ''' <summary>
        ''' Opens a child group to the right, matching what __BuildControl__control177 does for the
        ''' Preferences item.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control193(ByVal settings As RadMenuItemGroupSettings)
            settings.ExpandDirection = ExpandDirection.Right
        End Sub

        ''' <summary>
        ''' Header HTML for the Help template. It is the same as the Preferences header except that
        ''' its title text is Help, so the knob image and its offsets behave the same way.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control197() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                             <div class=""vMenuTopItem"" style=""height: 42px; line-height: 42px;"">" & vbCrLf & "                                                                   Help" & vbCrLf & "                                                            </div>" & vbCrLf & "                                                            <img alt="""" src=""/images/menu_knob_left.png"" style=""float: left !important; margin-left: -8px !important; margin-top: -25px !important;"" />" & vbCrLf & "                                                                ")
            literal.TemplateControl = Me
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 101936, 538, True})
            Return literal
        End Function

        ''' <summary>
        ''' Caption for BrowserExtensionManualButton2.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control199() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                    Browser Extension Manual" & vbCrLf & "                                                                ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 102717, 160, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds BrowserExtensionManualButton2. Like the other pop-out buttons, it only runs
        ''' navMenuItemClicked in the browser, because the script returns false and stops the
        ''' postback.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control198() As LinkButton
            Dim button As LinkButton = New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "BrowserExtensionManualButton2"
            button.CssClass = "vPopOutMenuItem"
            button.CausesValidation = False
            ' The Help scripts have no space before return false, unlike the Preferences ones;
            ' JavaScript treats both forms alike.
            button.OnClientClick = "navMenuItemClicked('Browser Extension Manual', 'V_RadMenu');return false;"
            CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
            Dim caption As LiteralControl = __BuildControl__control199()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(caption)
            __PageInspector_SetTraceData(New Object() {button, Nothing, 102474, 420, False})
            Return button
        End Function

        ''' <summary>
        ''' Two-line separator whitespace placed between Help buttons; __BuildControl__control203,
        ''' 206 and 209 produce the same text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control200() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                                ")
            literal.TemplateControl = Me
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 102894, 128, True})
            Return literal
        End Function

        ''' <summary>
        ''' Caption for GuidedTourButton2.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control202() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                    Guided Tour" & vbCrLf & "                                                                ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 103240, 147, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds GuidedTourButton2; only its ID, caption and script label differ from the other
        ''' Help buttons.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control201() As LinkButton
            Dim button As LinkButton = New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "GuidedTourButton2"
            button.CssClass = "vPopOutMenuItem"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Guided Tour', 'V_RadMenu');return false;"
            CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
            Dim caption As LiteralControl = __BuildControl__control202()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(caption)
            __PageInspector_SetTraceData(New Object() {button, Nothing, 103022, 382, False})
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control203() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                                ")
            literal.TemplateControl = Me
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 103404, 128, True})
            Return literal
        End Function

        ''' <summary>
        ''' Caption for MobileClientManualButton2.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control205() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                    Mobile Client Manual" & vbCrLf & "                                                                ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 103767, 156, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds MobileClientManualButton2 with the shared pop-out class, block display and
        ''' client-only click script.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control204() As LinkButton
            Dim button As LinkButton = New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "MobileClientManualButton2"
            button.CssClass = "vPopOutMenuItem"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Mobile Client Manual', 'V_RadMenu');return false;"
            CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
            Dim caption As LiteralControl = __BuildControl__control205()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(caption)
            __PageInspector_SetTraceData(New Object() {button, Nothing, 103532, 408, False})
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control206() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                                ")
            literal.TemplateControl = Me
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 103940, 128, True})
            Return literal
        End Function

        ''' <summary>
        ''' Caption for OnlineHelpButton2.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control208() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                    Online Help" & vbCrLf & "                                                                ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 104286, 147, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds OnlineHelpButton2 with the same settings as the other Help buttons.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control207() As LinkButton
            Dim button As LinkButton = New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "OnlineHelpButton2"
            button.CssClass = "vPopOutMenuItem"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Online Help', 'V_RadMenu');return false;"
            CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
            Dim caption As LiteralControl = __BuildControl__control208()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(caption)
            __PageInspector_SetTraceData(New Object() {button, Nothing, 104068, 382, False})
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control209() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                                ")
            literal.TemplateControl = Me
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 104450, 128, True})
            Return literal
        End Function

        ''' <summary>
        ''' Caption for ResetPortalButton2, the longest label in the Help group.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control211() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                    Password Reset Portal User Manual" & vbCrLf & "                                                                ")
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 104819, 169, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds ResetPortalButton2. Its server ID is shortened, but the label passed to
        ''' navMenuItemClicked is the full caption text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control210() As LinkButton
            Dim button As LinkButton = New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ResetPortalButton2"
            button.CssClass = "vPopOutMenuItem"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Password Reset Portal User Manual', 'V_RadMenu');return false;"
            CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
            Dim caption As LiteralControl = __BuildControl__control211()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(caption)
            __PageInspector_SetTraceData(New Object() {button, Nothing, 104578, 427, False})
            Return button
        End Function

    End Class
End Namespace
