' Builds the Passwords pop-out navigation bar as a tree of server controls: a div holding a
' Telerik RadMenu with one icon item, whose single child item renders a templated list of
' LinkButtons. Control runs top-down: __BuildControlPopOutMenu_Passwords calls
' __BuildControlRadMenu2, which goes through __BuildControl__control94, __BuildControl__control95
' and __BuildControl__control97 down to __BuildControl__control98, whose ItemTemplate defers to
' __BuildControl__control99 for the link list. Each link builder first gets its caption literal
' from a sibling builder, and each link is followed by a whitespace literal. The page fields
' RadMenu2 and PopOutMenu_Passwords are assigned as their controls are created. The last builders
' make parts of a Tools menu: right-expanding group settings, a raw-HTML header and an "Account
' Discovery" caption.
Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    ''' <summary>
    ''' Builds the caption for the "Add Private Password List" link. The label is wrapped in a CRLF
    ''' and indentation, which HTML collapses, so only the words show. Unlike the spacer literals,
    ''' it is not given a TemplateControl here, because it is parented only by the button from
    ''' __BuildControl__control107.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control108() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                Add Private Password List" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 85471, 153, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the private-list link. TemplateControl and ApplyStyleSheetSkin run before the other
    ''' properties, so stylesheet-theme values are applied first and the explicit settings below
    ''' override them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control107() As System.Web.UI.WebControls.LinkButton
        Dim button As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "NewPrivatePasswordListButton2"
        button.CssClass = "vPopOutMenuItem"
        ' CausesValidation False means that any postback this link does raise skips the page's
        ' validators.
        button.CausesValidation = False
        ' navMenuItemClicked receives the visible label and the menu name 'V_RadMenu'. The
        ' trailing "return false" cancels the LinkButton's postback, so a click stays on the
        ' client. Every link in this file passes a first argument identical to its caption text,
        ' so change both together.
        button.OnClientClick = "navMenuItemClicked('Add Private Password List', 'V_RadMenu'); return false;"
        ' This is written as a raw attribute so the !important declaration reaches the rendered
        ' anchor unchanged, making each entry fill its own line in the 260 px item.
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control108()
        Dim parser As System.Web.UI.IParserAccessor = button
        ' The caption goes in through the same parser interface that markup children use, so it
        ' renders inside the anchor rather than as a sibling of it.
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 85226, 415, False})
        Return button
    End Function

    ''' <summary>
    ''' Whitespace-only spacer after the private-list link. It is added straight to the template
    ''' container by __BuildControl__control99 rather than under a button, and it gets the page as
    ''' its TemplateControl.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control109() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                                                                        " & vbCrLf & "                                                            ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 85641, 184, True})
        Return literal
    End Function

    ''' <summary>
    ''' Caption for the shared-list link. Its text must stay equal to the first script argument in
    ''' __BuildControl__control110.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control111() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                Add Shared Password List" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 86062, 152, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the shared-list link the same way as __BuildControl__control107; only the ID, caption
    ''' and script argument differ. A click runs navMenuItemClicked('Add Shared Password List',
    ''' 'V_RadMenu') and then stops.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control110() As System.Web.UI.WebControls.LinkButton
        Dim button As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        ' The links are siblings in one template container, so their IDs must stay distinct;
        ' ASP.NET rejects duplicate IDs within the same naming container.
        button.ID = "NewPasswordListButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Add Shared Password List', 'V_RadMenu'); return false;"
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control111()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 85825, 406, False})
        Return button
    End Function

    ''' <summary>
    ''' Spacer that separates the shared-list link from the bulk-permissions link; it renders only a
    ''' line break and indentation.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control112() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                            ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 86231, 124, True})
        Return literal
    End Function

    ''' <summary>
    ''' Caption for the bulk-permissions link, matched by the script argument in
    ''' __BuildControl__control113.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control114() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                Administer Bulk Permissions" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 86595, 155, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the "Administer Bulk Permissions" entry, the third link in the list. Because the
    ''' client script returns false, the server never sees the click.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control113() As System.Web.UI.WebControls.LinkButton
        Dim button As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "BulkPermissionsButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Administer Bulk Permissions', 'V_RadMenu'); return false;"
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control114()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 86355, 412, False})
        Return button
    End Function

    ''' <summary>
    ''' Spacer placed between the bulk-permissions link and the calendar link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                            ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 86767, 124, True})
        Return literal
    End Function

    ''' <summary>
    ''' Caption for the expiring-passwords calendar link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                Expiring Passwords Calendar" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 87132, 155, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the calendar link. For example, a click calls navMenuItemClicked('Expiring Passwords
    ''' Calendar', 'V_RadMenu'), and the false return keeps the href's postback from firing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control116() As System.Web.UI.WebControls.LinkButton
        Dim button As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ExpiringCalendarButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Expiring Passwords Calendar', 'V_RadMenu'); return false;"
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control117()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 86891, 413, False})
        Return button
    End Function

    ''' <summary>
    ''' Spacer between the calendar link and the templates link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                            ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 87304, 124, True})
        Return literal
    End Function

    ''' <summary>
    ''' Caption for the templates link; __BuildControl__control119 passes the same text to the
    ''' script.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                Password List Templates" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 87658, 151, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the "Password List Templates" entry with the shared pop-out item class and the forced
    ''' block display.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control119() As System.Web.UI.WebControls.LinkButton
        Dim button As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "TemplatesButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Password List Templates', 'V_RadMenu'); return false;"
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control120()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 87428, 398, False})
        Return button
    End Function

    ''' <summary>
    ''' Spacer between the templates link and the first request-access link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                            ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 87826, 124, True})
        Return literal
    End Function

    ''' <summary>
    ''' Caption for the request-access-to-lists link, the longest label apart from the visibility
    ''' toggle.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control123() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                Request Access to Password Lists" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 88206, 160, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the link for requesting access to password lists. It is kept apart from the
    ''' password-level request link built in __BuildControl__control125.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As System.Web.UI.WebControls.LinkButton
        Dim button As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "RequestAccessPasswordListsButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Request Access to Password Lists', 'V_RadMenu'); return false;"
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control123()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 87950, 433, False})
        Return button
    End Function

    ''' <summary>
    ''' Spacer between the two request-access links.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control124() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                            ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 88383, 124, True})
        Return literal
    End Function

    ''' <summary>
    ''' Caption for the request-access-to-passwords link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control126() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                Request Access to Passwords" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 88754, 155, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the password-level request-access link. Its script argument differs from
    ''' __BuildControl__control122 only in the words after "Request Access to", so a handler that
    ''' matches on the whole string can tell the two apart.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As System.Web.UI.WebControls.LinkButton
        Dim button As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "RequestAccessPasswordsButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Request Access to Passwords', 'V_RadMenu'); return false;"
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control126()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 88507, 419, False})
        Return button
    End Function

    ''' <summary>
    ''' Spacer before the visibility-toggle link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control127() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                            ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 88926, 124, True})
        Return literal
    End Function

    ''' <summary>
    ''' Caption for the toggle link, the longest label in the list, which has to fit within the 260
    ''' px item width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control129() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                Toggle All Password List Visibility" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 89289, 163, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the last link in the list; like the others, it does nothing on the server, and
    ''' navMenuItemClicked receives 'Toggle All Password List Visibility'.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control128() As System.Web.UI.WebControls.LinkButton
        Dim button As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ToggleButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Toggle All Password List Visibility', 'V_RadMenu'); return false;"
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim literal As System.Web.UI.LiteralControl = __BuildControl__control129()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 89050, 419, False})
        Return button
    End Function

    ''' <summary>
    ''' Closing literal, shorter than the spacers: one CRLF and less indentation, so the template's
    ''' markup ends at the enclosing level. It is the last child that __BuildControl__control99
    ''' adds.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control130() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 89469, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control99(ByVal __ctrl As System.Web.UI.Control)
        ' The order of the AddParsedSubObject calls is the on-page order of the pop-out entries,
        ' so reordering these pairs reorders the menu. Each link is followed by a whitespace
        ' literal, and the one from __BuildControl__control130 closes the list.
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' The results of __BuildControl__control100 through __BuildControl__control106 come before
        ' the private-list link, so that link is not the first entry of the pop-out.
        parser.AddParsedSubObject(__BuildControl__control100())
        parser.AddParsedSubObject(__BuildControl__control101())
        parser.AddParsedSubObject(__BuildControl__control103())
        parser.AddParsedSubObject(__BuildControl__control104())
        parser.AddParsedSubObject(__BuildControl__control106())
        parser.AddParsedSubObject(__BuildControl__control107())
        parser.AddParsedSubObject(__BuildControl__control109())
        parser.AddParsedSubObject(__BuildControl__control110())
        parser.AddParsedSubObject(__BuildControl__control112())
        parser.AddParsedSubObject(__BuildControl__control113())
        parser.AddParsedSubObject(__BuildControl__control115())
        parser.AddParsedSubObject(__BuildControl__control116())
        parser.AddParsedSubObject(__BuildControl__control118())
        parser.AddParsedSubObject(__BuildControl__control119())
        parser.AddParsedSubObject(__BuildControl__control121())
        parser.AddParsedSubObject(__BuildControl__control122())
        parser.AddParsedSubObject(__BuildControl__control124())
        parser.AddParsedSubObject(__BuildControl__control125())
        parser.AddParsedSubObject(__BuildControl__control127())
        parser.AddParsedSubObject(__BuildControl__control128())
        parser.AddParsedSubObject(__BuildControl__control130())
    End Sub

    ''' <summary>
    ''' Builds the single child item of the Passwords icon. It has no Text; the template supplies
    ''' all of its content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control98() As Telerik.Web.UI.RadMenuItem
        Dim item As Telerik.Web.UI.RadMenuItem = New Telerik.Web.UI.RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        ' The template does not run here. CompiledTemplateBuilder wraps a delegate to
        ' __BuildControl__control99, and the menu invokes it later with the item's container, so
        ' each invocation builds a new set of links.
        item.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control99))
        ' The fixed 260 px width gives every block-styled link the same line width.
        item.Width = New System.Web.UI.WebControls.Unit(260.0, System.Web.UI.WebControls.UnitType.Pixel)
        ' The value "PasswordsTemplate" differs from the parent's "Passwords", so a lookup by
        ' value can tell the pop-out content apart from the icon item.
        item.Value = "PasswordsTemplate"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 83618, 6000, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds the templated item as the only child of the icon item, so the pop-out group holds one
    ''' entry that contains the whole link list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control97(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        Dim item As Telerik.Web.UI.RadMenuItem = __BuildControl__control98()
        __ctrl.Add(item)
    End Sub

    ''' <summary>
    ''' Builds the top-level Passwords icon item. It first sets its own look and behaviour, then
    ''' fills its group settings and its child items.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control95() As Telerik.Web.UI.RadMenuItem
        Dim item As Telerik.Web.UI.RadMenuItem = New Telerik.Web.UI.RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Value = "Passwords"
        ' Moves the child group 11 px up and 1 px right from the place RadMenu would otherwise
        ' use, so the list lines up with the icon.
        item.GroupSettings.OffsetY = -11
        item.GroupSettings.OffsetX = 1
        ' 36 by 42 px leaves room for the icon only; the 42 px height matches the height of the
        ' container div.
        item.Width = New System.Web.UI.WebControls.Unit(36.0, System.Web.UI.WebControls.UnitType.Pixel)
        item.Height = New System.Web.UI.WebControls.Unit(42.0, System.Web.UI.WebControls.UnitType.Pixel)
        item.ImageUrl = "/images/nav-osc-white.png"
        CType(item, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: -4px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;")
        ' Clicking the icon itself sends 'Passwords Home' and returns false. Because ClickToOpen
        ' is False on the menu, hovering, not clicking, is what opens the child list.
        CType(item, System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Passwords Home', 'V_RadMenu'); return false;")
        ' __BuildControl__control96 runs after the offsets above are set, so any value it assigns
        ' to the same settings takes effect instead.
        __BuildControl__control96(item.GroupSettings)
        __BuildControl__control97(item.Items)
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 83099, 6645, False})
        Return item
    End Function

    ''' <summary>
    ''' Puts the icon item into the menu's root collection; it is the menu's only root item here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control94(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        Dim item As Telerik.Web.UI.RadMenuItem = __BuildControl__control95()
        __ctrl.Add(item)
    End Sub

    ''' <summary>
    ''' Builds the RadMenu that hosts the Passwords icon and its pop-out.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMenu2() As Telerik.Web.UI.RadMenu
        Dim menu As Telerik.Web.UI.RadMenu = New Telerik.Web.UI.RadMenu()
        ' The field is assigned before any configuration, so it points at this instance for the
        ' rest of the build.
        RadMenu2 = menu
        menu.ApplyStyleSheetSkin(Me)
        menu.ID = "RadMenu2"
        ' With embedded skins disabled, RadMenu does not serve the MetroTouch styles from its
        ' assembly, so they have to come from the site's own stylesheets.
        menu.EnableEmbeddedSkins = False
        menu.Skin = "MetroTouch"
        ' With no animation and 150 ms delays, the list appears 150 ms after the pointer arrives
        ' and hides 150 ms after it leaves, without any slide.
        menu.ExpandAnimation.Type = Telerik.Web.UI.AnimationType.None
        menu.CollapseAnimation.Type = Telerik.Web.UI.AnimationType.None
        menu.ExpandDelay = 150
        menu.CollapseDelay = 150
        menu.Flow = Telerik.Web.UI.ItemFlow.Vertical
        menu.EnableImagePreloading = True
        menu.ClickToOpen = False
        ' Absolute positioning with z-index 10 lets the pop-out overlay the page content instead
        ' of stretching the 42 px bar.
        CType(menu, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
        __BuildControl__control94(menu.Items)
        Me.__PageInspector_SetTraceData(New Object() {menu, Nothing, 82710, 7140, False})
        Return menu
    End Function

    ''' <summary>
    ''' Whitespace literal that follows the menu inside the container div.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 89850, 34, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the div that wraps the Passwords menu and gives it the bar's background, height and
    ''' bottom border.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPopOutMenu_Passwords() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim container As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' The page field points at this div once it is created, before its children are added.
        PopOutMenu_Passwords = container
        container.ID = "PopOutMenu_Passwords"
        CType(container, System.Web.UI.IAttributeAccessor).SetAttribute("class", "vMenuBackground")
        CType(container, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;")
        Dim parser As System.Web.UI.IParserAccessor = container
        ' The children are added in this order: the result of __BuildControl__control93, then the
        ' menu, then trailing whitespace. The menu is absolutely positioned, so it adds no height
        ' to the div.
        parser.AddParsedSubObject(__BuildControl__control93())
        parser.AddParsedSubObject(__BuildControlRadMenu2())
        parser.AddParsedSubObject(__BuildControl__control131())
        Me.__PageInspector_SetTraceData(New Object() {container, Nothing, 82514, 7376, False})
        Return container
    End Function

    ''' <summary>
    ''' Whitespace literal of two line breaks with indentation; it renders nothing visible.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                           " & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 89890, 63, True})
        Return literal
    End Function

    ''' <summary>
    ''' Single line break with deeper indentation, for the markup that follows the Passwords bar.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control133() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 90107, 38, True})
        Return literal
    End Function

    ''' <summary>
    ''' Makes a group open to the right of its parent item instead of in the default direction.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control136(ByVal __ctrl As Telerik.Web.UI.RadMenuItemGroupSettings)
        __ctrl.ExpandDirection = Telerik.Web.UI.ExpandDirection.Right
    End Sub

    ''' <summary>
    ''' Emits raw HTML rather than server controls: a "Tools" header div whose 42 px line-height
    ''' centres its one line vertically, and a knob image pulled 8 px left and 25 px up over the
    ''' header. Because it is a literal, neither element can be reached from server code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                             <div class=""vMenuTopItem"" style=""height: 42px; line-height: 42px;"">" & vbCrLf & "                                                                Tools" & vbCrLf & "                                                            </div>" & vbCrLf & "                                                            <img alt="""" src=""/images/menu_knob_left.png"" style=""float: left !important; margin-left: -8px !important; margin-top: -25px !important;"" />" & vbCrLf & "                                                             ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 91180, 533, True})
        Return literal
    End Function

    ''' <summary>
    ''' Caption text for the "Account Discovery" entry, surrounded by a line break and indentation
    ''' that the browser collapses.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                 Account Discovery" & vbCrLf & "                                                             ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 91937, 147, True})
        Return literal
    End Function
End Class
End Namespace
