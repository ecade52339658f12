Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI


Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    ''' <summary>
    ''' Builds the "Account Discovery" entry of the Tools pop-out. The LinkButton's client-side
    ''' click script ends with "return false;", so the browser never runs the LinkButton's own
    ''' postback. The action is left entirely to the script function navMenuItemClicked, which
    ''' receives the label text and the string 'V_RadMenu'. The button's only child is the literal
    ''' from __BuildControl__control142, and that literal becomes the link text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As LinkButton
        Dim button As New LinkButton()
        ' The button is created inside the menu item's template, not directly in the page tree, so
        ' its TemplateControl is set to this page explicitly.
        button.TemplateControl = Me
        ' The skin is applied before any property is set, so the values assigned below override
        ' anything the skin supplies.
        button.ApplyStyleSheetSkin(Me)
        button.ID = "DiscoveryButton2"
        button.CssClass = "vPopOutMenuItem"
        ' With validation off, clicking the entry never runs the page's validators ahead of the
        ' script call.
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Account Discovery', 'V_RadMenu'); return false;"
        ' The style attribute is written raw through IAttributeAccessor. The forced "display:
        ' block" gives each entry its own full-width row inside the 260px template panel.
        CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As LiteralControl = __BuildControl__control142()
        Dim parser As IParserAccessor = button
        ' The literal becomes the button's content, so it renders as the anchor's text.
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 91713, 388, False})
        Return button
    End Function

    ''' <summary>
    ''' This literal holds only a line break and indentation and sits between the first and second
    ''' buttons. Template children render in the order they are added, so these spacers affect only
    ''' the layout of the emitted markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                            ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 92101, 62, True})
        Return literal
    End Function

    ''' <summary>
    ''' Label for the Password Generator button. The surrounding newlines and spaces are part of the
    ''' link text but collapse when the HTML is displayed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                Password Generator" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 92395, 146, True})
        Return literal
    End Function

    ''' <summary>
    ''' Follows the same pattern as DiscoveryButton2. The first script argument repeats the visible
    ''' label, "Password Generator".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "PasswordGeneratorButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Password Generator', 'V_RadMenu');return false;"
        CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As LiteralControl = __BuildControl__control145()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 92163, 395, False})
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                            ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 92558, 62, True})
        Return literal
    End Function

    ''' <summary>
    ''' Label for the queued-resets button. It is passed to the script as plain text, just as it is
    ''' displayed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Password Resets in Progress" & vbCrLf & "                                                             ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 92865, 160, True})
        Return literal
    End Function

    ''' <summary>
    ''' The button's ID, QueuedPasswordResetsButton2, differs from its label. navMenuItemClicked
    ''' receives the label text 'Password Resets in Progress', not the ID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "QueuedPasswordResetsButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Password Resets in Progress', 'V_RadMenu'); return false;"
        CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As LiteralControl = __BuildControl__control148()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 92620, 422, False})
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                            ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 93042, 62, True})
        Return literal
    End Function

    ''' <summary>
    ''' Label text for the last entry in the Tools pop-out.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control151() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                Self Destruct Message" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 93335, 149, True})
        Return literal
    End Function

    ''' <summary>
    ''' Follows the same LinkButton pattern as the other Tools entries. The script argument matches
    ''' the label "Self Destruct Message".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control150() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SelfDestructButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Self Destruct Message', 'V_RadMenu'); return false;"
        CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As LiteralControl = __BuildControl__control151()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 93104, 397, False})
        Return button
    End Function

    ''' <summary>
    ''' Closing spacer after the last button. It uses less indentation than the spacers between
    ''' buttons.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 93501, 58, True})
        Return literal
    End Function

    ''' <summary>
    ''' Body of the Tools item template. The CompiledTemplateBuilder calls it with the container as
    ''' __ctrl whenever the menu instantiates the template, so every call creates new button
    ''' instances with the same IDs. Children are added in render order: the literal from
    ''' __BuildControl__control140, then Account Discovery, Password Generator, Password Resets in
    ''' Progress and Self Destruct Message, each followed by a spacer. To add an entry, insert a
    ''' button builder and a spacer at the position where it should appear.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control139(__ctrl As Control)
        Dim literal As LiteralControl = __BuildControl__control140()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
        parser.AddParsedSubObject(__BuildControl__control141())
        parser.AddParsedSubObject(__BuildControl__control143())
        parser.AddParsedSubObject(__BuildControl__control144())
        parser.AddParsedSubObject(__BuildControl__control146())
        parser.AddParsedSubObject(__BuildControl__control147())
        parser.AddParsedSubObject(__BuildControl__control149())
        parser.AddParsedSubObject(__BuildControl__control150())
        parser.AddParsedSubObject(__BuildControl__control152())
    End Sub

    ''' <summary>
    ''' Builds the single child of the Tools item. It has no Text; it renders the template instead.
    ''' Its 260px width sets the pop-out panel much wider than the 36px top item. Value
    ''' "ToolsTemplate" identifies it among the menu's items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        ' The delegate defers building the buttons until the menu instantiates the template;
        ' nothing in __BuildControl__control139 runs here.
        item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control139))
        item.Width = New Unit(260.0, UnitType.Pixel)
        item.Value = "ToolsTemplate"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 91053, 2597, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds exactly one item to the Tools group, so the whole pop-out is that one templated panel.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control137(__ctrl As RadMenuItemCollection)
        Dim item As RadMenuItem = __BuildControl__control138()
        __ctrl.Add(item)
    End Sub

    ''' <summary>
    ''' Builds the top-level Tools item: an icon-only 36x42px cell with an image and no Text. Its
    ''' own onclick calls navMenuItemClicked('Account Discovery', ...), the same call as the first
    ''' pop-out entry. Because the menu has ClickToOpen set to False, hovering opens the group, and
    ''' clicking the icon acts as a shortcut to the first entry.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Value = "Tools"
        ' The child group appears 11 pixels higher and 1 pixel further along than its default
        ' position.
        item.GroupSettings.OffsetY = -11
        item.GroupSettings.OffsetX = 1
        item.Width = New Unit(36.0, UnitType.Pixel)
        item.Height = New Unit(42.0, UnitType.Pixel)
        item.ImageUrl = "/images/white-tools-16.png"
        ' The attribute name is "Style" with a capital S and the value is set raw. The
        ' "!important" keeps the near-white text colour even if skin rules compete with it.
        CType(item, IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;")
        CType(item, IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Account Discovery', 'V_RadMenu');return false;")
        ' The group settings are handed to __BuildControl__control136 after the offsets above are
        ' set, and the child items are added after that.
        __BuildControl__control136(item.GroupSettings)
        __BuildControl__control137(item.Items)
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 90534, 3242, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds the Tools item to whatever collection is passed in; __BuildControlRadMenu3 passes the
    ''' menu's own Items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control134(__ctrl As RadMenuItemCollection)
        Dim item As RadMenuItem = __BuildControl__control135()
        __ctrl.Add(item)
    End Sub

    ''' <summary>
    ''' Builds RadMenu3, a vertical menu that opens on hover and holds only the Tools item.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMenu3() As RadMenu
        Dim menu As New RadMenu()
        ' The page field is assigned before configuration, so any page code that reads RadMenu3
        ' sees this same instance.
        RadMenu3 = menu
        menu.ApplyStyleSheetSkin(Me)
        menu.ID = "RadMenu3"
        ' With embedded skins disabled, the library does not register its built-in stylesheet for
        ' "MetroTouch", so that skin's CSS has to come from the site's own stylesheets.
        menu.EnableEmbeddedSkins = False
        menu.Skin = "MetroTouch"
        ' There is no expand or collapse animation. A 150 ms delay on each side means a brief
        ' mouse pass over the icon neither opens nor closes the group.
        menu.ExpandAnimation.Type = Telerik.Web.UI.AnimationType.None
        menu.ExpandDelay = 150
        menu.CollapseAnimation.Type = Telerik.Web.UI.AnimationType.None
        menu.CollapseDelay = 150
        menu.Flow = Telerik.Web.UI.ItemFlow.Vertical
        menu.EnableImagePreloading = True
        menu.ClickToOpen = False
        ' Absolute positioning with z-index 10 lifts the menu and its pop-out above neighbouring
        ' content. Its position is measured from the nearest positioned ancestor.
        CType(menu, IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
        __BuildControl__control134(menu.Items)
        Me.__PageInspector_SetTraceData(New Object() {menu, Nothing, 90145, 3737, False})
        Return menu
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 93882, 34, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the PopOutMenu_Tools div. It is a 42px bar with a bottom border and 10px top padding,
    ''' matching the 42px height of the top item. Its children are the literal from
    ''' __BuildControl__control133, then RadMenu3, then a trailing whitespace literal, in that
    ''' render order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPopOutMenu_Tools() As HtmlGenericControl
        Dim container As New HtmlGenericControl("div")
        ' The page field is assigned before the ID and attributes are set, so it refers to this
        ' div.
        PopOutMenu_Tools = container
        container.ID = "PopOutMenu_Tools"
        CType(container, IAttributeAccessor).SetAttribute("class", "vMenuBackground")
        CType(container, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;")
        Dim literal As LiteralControl = __BuildControl__control133()
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(literal)
        parser.AddParsedSubObject(__BuildControlRadMenu3())
        parser.AddParsedSubObject(__BuildControl__control153())
        Me.__PageInspector_SetTraceData(New Object() {container, Nothing, 89953, 3969, False})
        Return container
    End Function

    ''' <summary>
    ''' Whitespace-only literal; it carries no content, only line breaks and indentation in the
    ''' output.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                               " & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 93922, 99, True})
        Return literal
    End Function

    ''' <summary>
    ''' Another whitespace-only literal, used only for indentation in the emitted markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 94177, 38, True})
        Return literal
    End Function

    ''' <summary>
    ''' Makes the Reports group open to the right of its top item.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control158(__ctrl As RadMenuItemGroupSettings)
        __ctrl.ExpandDirection = Telerik.Web.UI.ExpandDirection.Right
    End Sub

    ''' <summary>
    ''' Unlike the Tools template, the Reports template begins with raw HTML that is emitted as-is.
    ''' It is a 42px "vMenuTopItem" header reading "Reports", with line-height equal to height so
    ''' the text is vertically centred. It is followed by a knob image floated left, whose negative
    ''' margins (-8px left, -25px top) pull it out past the panel edge and up into the header row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                             <div class=""vMenuTopItem"" style=""height: 42px; line-height: 42px;"">" & vbCrLf & "                                                                   Reports" & vbCrLf & "                                                            </div>" & vbCrLf & "                                                            <img alt="""" src=""/images/menu_knob_left.png"" style=""float: left !important; margin-left: -8px !important; margin-top: -25px !important;"" />" & vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 95249, 541, True})
        Return literal
    End Function

    ''' <summary>
    ''' Label text for the Auditing button.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control164() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Auditing" & vbCrLf & "                                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 96004, 144, True})
        Return literal
    End Function

    ''' <summary>
    ''' Auditing entry, built like the Tools entries: it calls the script with 'Auditing' and
    ''' 'V_RadMenu', and "return false;" suppresses the postback.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control163() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "AuditingButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Auditing', 'V_RadMenu'); return false;"
        CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As LiteralControl = __BuildControl__control164()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 95790, 375, False})
        Return button
    End Function

    ''' <summary>
    ''' Spacer between the Auditing and Auditing Graphs buttons. It is indented 4 columns deeper
    ''' than the Tools spacers.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control165() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 96165, 66, True})
        Return literal
    End Function

    ''' <summary>
    ''' Label text for the Auditing Graphs button.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control167() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Auditing Graphs" & vbCrLf & "                                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 96458, 151, True})
        Return literal
    End Function

    ''' <summary>
    ''' Auditing Graphs entry. The script argument repeats its label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control166() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "AuditingGraphsButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Auditing Graphs', 'V_RadMenu'); return false;"
        CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As LiteralControl = __BuildControl__control167()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 96231, 395, False})
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control168() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 96626, 66, True})
        Return literal
    End Function

    ''' <summary>
    ''' Label text for the Scheduled Reports button.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control170() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Scheduled Reports" & vbCrLf & "                                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 96923, 153, True})
        Return literal
    End Function

    ''' <summary>
    ''' Scheduled Reports entry, the last of the three Reports links.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control169() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ScheduledReportsButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Scheduled Reports', 'V_RadMenu'); return false;"
        CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As LiteralControl = __BuildControl__control170()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 96692, 401, False})
        Return button
    End Function

    ''' <summary>
    ''' Closing spacer after the last Reports button.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control171() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 97093, 58, True})
        Return literal
    End Function

    ''' <summary>
    ''' Body of the Reports item template, called with the container when the template is
    ''' instantiated. It adds the header markup, then Auditing, Auditing Graphs and Scheduled
    ''' Reports, each followed by a spacer, in render order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control161(__ctrl As Control)
        Dim literal As LiteralControl = __BuildControl__control162()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
        parser.AddParsedSubObject(__BuildControl__control163())
        parser.AddParsedSubObject(__BuildControl__control165())
        parser.AddParsedSubObject(__BuildControl__control166())
        parser.AddParsedSubObject(__BuildControl__control168())
        parser.AddParsedSubObject(__BuildControl__control169())
        parser.AddParsedSubObject(__BuildControl__control171())
    End Sub

    ''' <summary>
    ''' Single child of the Reports item. Its 260px template panel matches the width of the Tools
    ''' panel, and Value "ReportsTemplate" identifies it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control161))
        item.Width = New Unit(260.0, UnitType.Pixel)
        item.Value = "ReportsTemplate"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 95120, 2122, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds exactly one item to the Reports group.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control159(__ctrl As RadMenuItemCollection)
        Dim item As RadMenuItem = __BuildControl__control160()
        __ctrl.Add(item)
    End Sub

    ''' <summary>
    ''' Builds the top-level Reports item with the same 36x42px size, offsets and style as the Tools
    ''' item, but with the reporting icon. Its onclick calls navMenuItemClicked('Auditing', ...),
    ''' the same call as the first Reports entry. Its group settings come from
    ''' __BuildControl__control158, which makes the group expand to the right.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control157() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Value = "Reports"
        item.GroupSettings.OffsetY = -11
        item.GroupSettings.OffsetX = 1
        item.Width = New Unit(36.0, UnitType.Pixel)
        item.Height = New Unit(42.0, UnitType.Pixel)
        item.ImageUrl = "/images/white-reporting-16.png"
        CType(item, IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;")
        CType(item, IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Auditing', 'V_RadMenu'); return false;")
        __BuildControl__control158(item.GroupSettings)
        __BuildControl__control159(item.Items)
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 94604, 2764, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds the Reports item to the collection passed in.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control156(__ctrl As RadMenuItemCollection)
        Dim item As RadMenuItem = __BuildControl__control157()
        __ctrl.Add(item)
    End Sub
End Class
End Namespace
