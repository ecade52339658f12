' Builds the default page's slide-in notification panel, a block of hidden form fields, a popup
' div, a script include and two RadCodeBlock containers. Each builder method creates one control
' and, where the page has a field of the same name, stores it there. It then returns the control
' to a parent builder, which appends it with AddParsedSubObject, so the order of those calls is
' the order of the rendered HTML. The panel's RadListView takes its ItemTemplate from
' __BuildControl__control238, which runs once per data item to create a row. That row's icon,
' text, action link and close button are filled from the item by DataBinding handlers that call
' Eval.
Namespace ASP
    Partial Public Class default_aspx
        Inherits Global._default

        ''' <summary>
        ''' Builds RadCodeBlock2 and fills it in a fixed sequence: a leading literal, the element
        ''' from __BuildControlwrapper, another literal, the element from __BuildControlcontent,
        ''' then a trailing literal. Children render in the order AddParsedSubObject receives them,
        ''' so reordering these calls reorders the page markup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlRadCodeBlock2() As Telerik.Web.UI.RadCodeBlock
            Dim __ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock2 = __ctrl
            __ctrl.ID = "RadCodeBlock2"
            Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control37()
            Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl3 As System.Web.UI.LiteralControl
            Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl5 As System.Web.UI.LiteralControl
            ' Children go through IParserAccessor.AddParsedSubObject, which lets the container
            ' handle them as parsed content; for a plain Control that means appending to its
            ' Controls collection.
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
            __ctrl2 = Me.__BuildControlwrapper()
            __parser.AddParsedSubObject(__ctrl2)
            __ctrl3 = Me.__BuildControl__control90()
            __parser.AddParsedSubObject(__ctrl3)
            __ctrl4 = Me.__BuildControlcontent()
            __parser.AddParsedSubObject(__ctrl4)
            __ctrl5 = Me.__BuildControl__control234()
            __parser.AddParsedSubObject(__ctrl5)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73168, 35911, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' A literal holding only line breaks and spaces; it affects nothing but the layout of the
        ''' emitted HTML.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control235() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "            " & vbCrLf & "         ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109079, 25, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Opens the panel markup: the outer cd-panel div, its container div, the header with the
        ''' NOTIFICATIONS title, and the right-floated div that will hold the Clear All link. None
        ''' of these elements is closed here. control237 closes the float div and header, and
        ''' control247 closes the remaining three divs, so these literals must stay together and in
        ''' this order inside NotificationPanel.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control236() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("        " & vbCrLf & "            <div class=""cd-panel from-right"">" & vbCrLf & vbTab & vbTab & "        <div class=""cd-panel-container"">" & vbCrLf & "                    <header class=""cd-panel-header"" style=""background: rgba(53, 55, 61, 1);"">" & vbCrLf & "                        <div style=""float: left; font-size: 1.0rem; color: #ffffff; padding-left: 5%; margin-top: 11px !important;"">NOTIFICATIONS</div>" & vbCrLf & "                        <div style=""float: right; margin-top: 13px !important; padding-right: 25px;"">" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109191, 480, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the Clear All link for the panel header and keeps it in ClearAllButton.
        ''' ApplyStyleSheetSkin runs before the properties below are assigned, so explicit values
        ''' set afterwards win over any skin values for the same properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlClearAllButton() As System.Web.UI.WebControls.LinkButton
            Dim __ctrl As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
            Me.ClearAllButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ClearAllButton"
            __ctrl.Text = "Clear All"
            ' With validation off, activating the link does not run page validators, so invalid
            ' input elsewhere on the page cannot block it.
            __ctrl.CausesValidation = False
            ' The handler returns false, which cancels the link's postback, so a click only calls
            ' dismissNotificationClicked with the quoted string '0'. Each row's close button calls
            ' the same function with its own NotificationID unquoted, e.g.
            ' dismissNotificationClicked(42).
            __ctrl.OnClientClick = "dismissNotificationClicked('0'); return false;"
            ' White text is set inline as an attribute; the header it sits in has a dark
            ' background set in control236.
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "color: #ffffff;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109671, 197, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Closes the float div and the header, then opens cd-panel-content, which receives
        ''' NotificationsListView next; that div stays open until control247.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control237() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                        </div>" & vbTab & vbTab & vbTab & "            " & vbCrLf & vbTab & vbTab & "            </header>" & vbCrLf & "                    " & vbCrLf & vbTab & vbTab & vbTab & "        <div class=""cd-panel-content"">" & vbCrLf & vbTab & vbTab & vbTab & vbTab & "        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109868, 151, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' First piece of each list item: opens the NotificationRow div, a full-width table and the
        ''' first cell, which holds the icon. It is built inside the item template, so every data
        ''' item gets a fresh copy.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control239() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                            <div class=""NotificationRow"">" & vbCrLf & "                            <table style=""padding: 0px; border: 0px; width: 100%;"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""Notifications"" style=""vertical-align: top;"">" & vbCrLf & "                                        ")
            ' Only controls created for the item template set TemplateControl to the page; the
            ' panel's fixed literals outside the template leave it unset.
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110191, 317, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the 16x16 notification icon for a row. Its ImageUrl is not set here but in
        ''' __DataBinding__control240, so the image has no URL until the row is data-bound.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control240() As System.Web.UI.WebControls.Image
            Dim __ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "NotificationImage"
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0R, System.Web.UI.WebControls.UnitType.Pixel)
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 3px; width: 16px; height: 16px; margin-right: 7px;")
            ' The handler runs when data binding reaches this control, which is the point at which
            ' Eval can see the row's data item.
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control240
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110508, 204, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Sets the icon URL from the NotificationImage field of the item being bound. The sender
        ''' is cast back to Image and its BindingContainer to RadListViewDataItem, so this handler
        ''' expects the image to sit in a RadListView item; anywhere else the cast throws
        ''' InvalidCastException.
        ''' </summary>
        Public Sub __DataBinding__control240(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As Telerik.Web.UI.RadListViewDataItem
            Dim dataBindingExpressionBuilderTarget As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Container = CType(dataBindingExpressionBuilderTarget.BindingContainer, Telerik.Web.UI.RadListViewDataItem)
            dataBindingExpressionBuilderTarget.ImageUrl = System.Convert.ToString(Eval("NotificationImage").ToString(), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Creates a literal that mixes fixed and bound text: the arguments reserve two static
        ''' strings and one bound slot, rendered as static 0, bound 0, static 1. For a Notification
        ''' value of "Disk full", the output is the closing icon cell and the opening text cell,
        ''' then "Disk full", then a line break, &amp;nbsp; and indentation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control241() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""Notifications"" style=""width: 100%;"">" & vbCrLf & "                                        ")
            __ctrl.SetStaticString(1, vbCrLf & "                                        &nbsp;" & vbCrLf & "                                        ")
            ' The bound slot stays empty until this handler fills it, so the text appears only
            ' after the row is data-bound.
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control241
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110712, 197, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills bound slot 0, the only slot declared in __BuildControl__control241, with the
        ''' Notification field. Convert.ToString returns an empty string for Nothing, so a missing
        ''' value leaves just the two static strings.
        ''' </summary>
        Public Sub __DataBind__control241(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As Telerik.Web.UI.RadListViewDataItem
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Container = CType(target.BindingContainer, Telerik.Web.UI.RadListViewDataItem)
            target.SetDataBoundString(0, System.Convert.ToString(Eval("Notification"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Builds the per-row "Click to Action" link. It gets its OnClientClick only at binding
        ''' time, from the row's NotificationType.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control242() As System.Web.UI.WebControls.LinkButton
            Dim __ctrl As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "NotificationAction"
            __ctrl.Text = "Click to Action"
            __ctrl.CausesValidation = False
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "color: #ffffff; text-decoration: underline;")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control242
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110999, 281, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the click script from NotificationType wrapped in double quotes. For a type of
        ''' Reset the script becomes return processNotificationAction("Reset"); return false.
        ''' Whether the link's postback follows therefore depends on the value
        ''' processNotificationAction returns.
        ''' </summary>
        Public Sub __DataBinding__control242(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As Telerik.Web.UI.RadListViewDataItem
            Dim dataBindingExpressionBuilderTarget As System.Web.UI.WebControls.LinkButton = CType(sender, System.Web.UI.WebControls.LinkButton)
            Container = CType(dataBindingExpressionBuilderTarget.BindingContainer, Telerik.Web.UI.RadListViewDataItem)
            dataBindingExpressionBuilderTarget.OnClientClick = System.Convert.ToString("return processNotificationAction(""" + Eval("NotificationType") + """); return false", System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Closes the text-and-action cell and opens a 20-pixel-wide cell for the row's close
        ''' button.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control243() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""Notifications"" style=""width: 20px;"">" & vbCrLf & "                                        ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 111280, 170, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the 10x10 close icon for a row, with a hover tooltip. Its click script is set at
        ''' binding time from the row's NotificationID, so each row's button targets only its own
        ''' entry.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control244() As System.Web.UI.WebControls.ImageButton
            Dim __ctrl As System.Web.UI.WebControls.ImageButton = New System.Web.UI.WebControls.ImageButton()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ClearNotificationButton"
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.CausesValidation = False
            __ctrl.ImageUrl = "/images/white-close-16.png"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(10R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Height = New System.Web.UI.WebControls.Unit(10R, System.Web.UI.WebControls.UnitType.Pixel)
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "border: none;")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Click to clear notification")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control244
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 111450, 337, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Uses Eval's format overload, which substitutes the field value for {0}. With
        ''' NotificationID 42 the script is dismissNotificationClicked(42); return false;, and the
        ''' trailing return false stops the ImageButton from submitting the form.
        ''' </summary>
        Public Sub __DataBinding__control244(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As Telerik.Web.UI.RadListViewDataItem
            Dim dataBindingExpressionBuilderTarget As System.Web.UI.WebControls.ImageButton = CType(sender, System.Web.UI.WebControls.ImageButton)
            Container = CType(dataBindingExpressionBuilderTarget.BindingContainer, Telerik.Web.UI.RadListViewDataItem)
            dataBindingExpressionBuilderTarget.OnClientClick = System.Convert.ToString(Eval("NotificationID", "dismissNotificationClicked({0}); return false;"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Closes the close-button cell, the table row, the table and the NotificationRow div
        ''' opened by control239, ending one item's markup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control245() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("                                        " & vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                            </div>" & vbCrLf & "                            ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 111787, 226, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Whitespace emitted after each item's row, separating consecutive items in the HTML.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control246() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                        ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112085, 26, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills one RadListView item in render order: opening markup, icon, text literal, action
        ''' link, cell break, close button, closing markup and whitespace. The list view calls this
        ''' through its ItemTemplate for each item, so every item gets its own instances of these
        ''' controls and their DataBinding handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control238(ByVal __ctrl As System.Web.UI.Control)
            Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control239()
            Dim __ctrl2 As System.Web.UI.WebControls.Image
            Dim __ctrl3 As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl4 As System.Web.UI.WebControls.LinkButton
            Dim __ctrl5 As System.Web.UI.LiteralControl
            Dim __ctrl6 As System.Web.UI.WebControls.ImageButton
            Dim __ctrl7, __ctrl8 As System.Web.UI.LiteralControl
            ' __ctrl is the item container supplied by the list view, not a new control; this
            ' method returns nothing and only adds children to it.
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
            __ctrl2 = Me.__BuildControl__control240()
            __parser.AddParsedSubObject(__ctrl2)
            __ctrl3 = Me.__BuildControl__control241()
            __parser.AddParsedSubObject(__ctrl3)
            __ctrl4 = Me.__BuildControl__control242()
            __parser.AddParsedSubObject(__ctrl4)
            __ctrl5 = Me.__BuildControl__control243()
            __parser.AddParsedSubObject(__ctrl5)
            __ctrl6 = Me.__BuildControl__control244()
            __parser.AddParsedSubObject(__ctrl6)
            __ctrl7 = Me.__BuildControl__control245()
            __parser.AddParsedSubObject(__ctrl7)
            __ctrl8 = Me.__BuildControl__control246()
            __parser.AddParsedSubObject(__ctrl8)
        End Sub

        ''' <summary>
        ''' Builds the notification list and stores it in NotificationsListView. The item layout
        ''' comes from __BuildControl__control238, wrapped in a CompiledBindableTemplateBuilder. The
        ''' Nothing argument supplies no value-extraction method, so the template never reads values
        ''' back out of its controls for two-way binding.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlNotificationsListView() As Telerik.Web.UI.RadListView
            Dim __ctrl As Telerik.Web.UI.RadListView = New Telerik.Web.UI.RadListView()
            Me.NotificationsListView = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control238), Nothing)
            __ctrl.ID = "NotificationsListView"
            __ctrl.RenderMode = CType(2, Telerik.Web.UI.RenderMode)
            ' With paging off, every item in the bound data source becomes a row in a single list.
            __ctrl.AllowPaging = False
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "color: #ffffff;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110019, 2151, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Closes the cd-panel-content, cd-panel-container and cd-panel divs left open by
        ''' control236 and control237.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control247() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbTab & vbTab & vbTab & "        </div> <!-- cd-panel-content -->" & vbCrLf & vbTab & vbTab & "        </div> <!-- cd-panel-container -->" & vbCrLf & vbTab & "        </div> <!-- cd-panel -->" & vbCrLf & "             ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112170, 141, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the RadAjaxPanel kept in NotificationPanel, sized to 100% of its parent's width
        ''' and height. It adds, in order, the opening panel markup, the Clear All link, the closing
        ''' header markup, the notification list and the closing divs. Only that order yields
        ''' balanced HTML, so new content belongs between existing pieces, not before the first or
        ''' after the last.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlNotificationPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim __ctrl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
            Me.NotificationPanel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "NotificationPanel"
            Dim __ctrl1 As System.Web.UI.LiteralControl
            Dim __ctrl2 As System.Web.UI.WebControls.LinkButton
            Dim __ctrl3 As System.Web.UI.LiteralControl
            Dim __ctrl4 As Telerik.Web.UI.RadListView
            Dim __ctrl5 As System.Web.UI.LiteralControl
            Dim __parser As System.Web.UI.IParserAccessor
            __ctrl.Width = New System.Web.UI.WebControls.Unit(100R, System.Web.UI.WebControls.UnitType.Percentage)
            __ctrl.Height = New System.Web.UI.WebControls.Unit(100R, System.Web.UI.WebControls.UnitType.Percentage)
            __ctrl1 = Me.__BuildControl__control236()
            __parser = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
            __ctrl2 = Me.__BuildControlClearAllButton()
            __parser.AddParsedSubObject(__ctrl2)
            __ctrl3 = Me.__BuildControl__control237()
            __parser.AddParsedSubObject(__ctrl3)
            __ctrl4 = Me.__BuildControlNotificationsListView()
            __parser.AddParsedSubObject(__ctrl4)
            __ctrl5 = Me.__BuildControl__control247()
            __parser.AddParsedSubObject(__ctrl5)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109104, 3230, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Opens the hidden-field section with an HTML comment marker; the literal holds only
        ''' markup and whitespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control248() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "             <!-- Beginning of Hidden Fields -->" & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112334, 66, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds a TextBox kept in PasswordGeneratorEnabled and hidden with display:none. Hidden
        ''' by CSS rather than Visible=False, it is still rendered as an input and posted with the
        ''' form, so client script and server code can share a value through it. The TextBoxes that
        ''' follow use the same pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlPasswordGeneratorEnabled() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
            Me.PasswordGeneratorEnabled = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PasswordGeneratorEnabled"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112400, 95, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control249() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112495, 14, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Same hidden-input pattern, stored in AuditingEnabled; only its ID and field differ from
        ''' the previous TextBox.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlAuditingEnabled() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
            Me.AuditingEnabled = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AuditingEnabled"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112509, 86, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control250() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112595, 14, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Hidden input stored in HostsEnabled, posted with the form like the other hidden
        ''' TextBoxes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlHostsEnabled() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
            Me.HostsEnabled = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "HostsEnabled"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112609, 83, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control251() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112692, 14, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Hidden input stored in AdministrationEnabled; script can read it by the rendered client
        ''' ID, which derives from the ID set here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlAdministrationEnabled() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
            Me.AdministrationEnabled = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AdministrationEnabled"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112706, 92, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control252() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112798, 14, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Hidden input stored in PasswordstateBrowserExtensionURL, again rendered and posted
        ''' despite being invisible.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlPasswordstateBrowserExtensionURL() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
            Me.PasswordstateBrowserExtensionURL = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PasswordstateBrowserExtensionURL"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112812, 103, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control253() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112915, 14, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' A page-level hidden input that is separate from the NotificationID data field each row's
        ''' close button reads through Eval; the two share only a name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlNotificationID() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
            Me.NotificationID = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "NotificationID"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112929, 85, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control254() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113014, 14, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Hidden LinkButton kept in ProcessClearNotificationsButton. It has no text and is not
        ''' displayed, so a user cannot click it. It is still rendered, so script can trigger its
        ''' postback. Unlike ClearAllButton, its CausesValidation keeps the default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlProcessClearNotificationsButton() As System.Web.UI.WebControls.LinkButton
            Dim __ctrl As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
            Me.ProcessClearNotificationsButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ProcessClearNotificationsButton"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113028, 108, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Ends the hidden-field section with a closing HTML comment marker.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control255() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "            <!-- End Of Hidden Password Fields -->" & vbCrLf & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113136, 68, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Creates an empty div with class popupmessage and stores it in PopUpMessage. Nothing is
        ''' added to it here, so any message content has to be supplied later through that field or
        ''' by client script.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlPopUpMessage() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.PopUpMessage = __ctrl
            __ctrl.ID = "PopUpMessage"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "popupmessage")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113204, 65, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Emits a script tag for App_JScript/SlideInPanel/main.js after the panel and hidden
        ''' fields. When that script runs, the browser has already parsed the markup above it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control256() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "           " & vbCrLf & "        <script src=""App_JScript/SlideInPanel/main.js""></script> <!-- Resource jQuery -->" & vbCrLf & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113269, 116, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds RadCodeBlock4 with no child controls; its output comes entirely from
        ''' __RenderRadCodeBlock4, registered as the render delegate. Changes to its content
        ''' therefore belong in that method, not here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlRadCodeBlock4() As Telerik.Web.UI.RadCodeBlock
            Dim __ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock4 = __ctrl
            __ctrl.ID = "RadCodeBlock4"
            __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock4))
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113385, 2588, False})
            Return __ctrl
        End Function

    End Class
End Namespace
