Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    ''' <summary>
    ''' Builds the link inside the maintenance-mode banner. The field A5 is assigned before any
    ''' property is set, so page code that reads A5 gets this same instance with its ID, handler and
    ''' label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlA5() As HtmlAnchor
        Dim ctrl As New HtmlAnchor()
        Me.A5 = ctrl
        ctrl.ID = "A5"
        ctrl.HRef = "#"
        ' The inline handler ends with "return false;" so the browser runs
        ' viewAdminAreaForMaintenanceMode() but does not follow HRef "#". Without it, each click
        ' would also jump to the top of the page.
        CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "viewAdminAreaForMaintenanceMode(); return false;")
        ctrl.Title = ""
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "color: White; text-decoration: underline;")
        ' The literal from __BuildControl__control51 is the anchor's only child, so its text is
        ' the visible label of the link.
        Dim child As LiteralControl = Me.__BuildControl__control51()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(child)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 75139, 173, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' A lone ")" literal. __BuildControlMaintenanceModeDiv adds it right after A5, so the banner's
    ''' text ends with a closing parenthesis after the link.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As LiteralControl
        Dim ctrl As New LiteralControl(")")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 75312, 1, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the maintenance banner that sits inside HeaderColumn. It holds the leading literal,
    ''' the A5 link and the ")" literal, in that order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMaintenanceModeDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.MaintenanceModeDiv = ctrl
        ctrl.ID = "MaintenanceModeDiv"
        ' Because of display:none the div and its link are always in the markup but hidden.
        ' Something must change the style to show them. Removing that rule would show the banner
        ' on every page load.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left; width: 150px; font-family: 'Segoe UI',Tahoma,arial,sans-serif; font-size: 13px; color: White; display:none;")
        Dim first As LiteralControl = Me.__BuildControl__control50()
        Dim parser As IParserAccessor = ctrl
        ' AddParsedSubObject appends to the div's child list, so the order of these three calls is
        ' the render order: text, link, then ")".
        parser.AddParsedSubObject(first)
        parser.AddParsedSubObject(Me.__BuildControlA5())
        parser.AddParsedSubObject(Me.__BuildControl__control52())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 74965, 354, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Holds only a line break and 36 spaces of indentation. Changing the count alters the
    ''' whitespace in the HTML, not the layout.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & Space(36))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 75319, 38, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the middle cell of the header row. It is stored in HeaderColumn and holds the build,
    ''' passive-node and maintenance blocks separated by whitespace literals.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHeaderColumn() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        Me.HeaderColumn = ctrl
        ctrl.ID = "HeaderColumn"
        ' "!important" keeps the bottom alignment even where a stylesheet rule targets td, so the
        ' three blocks sit along the lower edge of the header.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: bottom !important;")
        ' The seven children are added in markup order, alternating whitespace literals with the
        ' three blocks. Swapping two calls swaps those blocks on screen.
        Dim first As LiteralControl = Me.__BuildControl__control44()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(first)
        parser.AddParsedSubObject(Me.__BuildControlBuildDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control47())
        parser.AddParsedSubObject(Me.__BuildControlPassiveNodeMessage())
        parser.AddParsedSubObject(Me.__BuildControl__control49())
        parser.AddParsedSubObject(Me.__BuildControlMaintenanceModeDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control53())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 74157, 1205, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace placed before LogoutButtonDiv in the buttons cell: two line breaks with
    ''' indentation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & Space(39) & vbCrLf & Space(40))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 75450, 83, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the logout button as an empty div. The icon is a centred background image in a fixed
    ''' 50px-wide, full-height box, so there is no child content. The onclick returns the value of
    ''' Logout_Clicked() to the browser.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLogoutButtonDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.LogoutButtonDiv = ctrl
        ctrl.ID = "LogoutButtonDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: right; width: 50px; height: 100%; border-left: 1px solid #9ebfd8; background: url(/images/white-logoff-16.png) no-repeat center;")
        CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "return Logout_Clicked();")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 75533, 226, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace between LogoutButtonDiv and UserNameButtonDiv in the buttons cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & Space(39) & vbCrLf & Space(40))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 75759, 83, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens two nested divs and writes the preferences icon as raw markup. Their closing tags come
    ''' from __BuildControl__control58, and the UserName label is added between the two literals.
    ''' Editing one literal without the other leaves the HTML unbalanced.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As LiteralControl
        Dim ctrl As New LiteralControl(" " & vbCrLf & Space(44) & "<div class=""vcenter"" style=""padding-left: 15px; padding-right: 15px;"">" & vbCrLf & Space(48) & "<div style=""vertical-align: middle; height: 18px;"">" & vbCrLf & Space(49) & "<img  src=""/images/white-preferences-16.png"" alt="""" style=""padding-right: 7px; margin-top: -3px;"" />")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 76004, 369, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the label that shows the user name. ApplyStyleSheetSkin runs before the ID and style
    ''' are set, so values assigned afterward replace any the skin supplied.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUserName() As Label
        Dim ctrl As New Label()
        Me.UserName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserName"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 76373, 61, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the two divs opened by __BuildControl__control57, then adds trailing spaces and
    ''' indentation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & Space(48) & "</div>" & vbCrLf & Space(44) & "</div>" & Space(86) & vbCrLf & Space(39))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 76434, 235, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the user-name button. Unlike the logout and notification divs it has no width, so it
    ''' widens with the length of the name. Clicking returns the value of Goto_Preferences().
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUserNameButtonDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.UserNameButtonDiv = ctrl
        ctrl.ID = "UserNameButtonDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: right; height: 100%; border-left: 1px solid #9ebfd8; color: white;")
        CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "return Goto_Preferences();")
        ' The children are the opening markup, the UserName label and the closing markup, in that
        ' order. The label must stay between the two literals so it renders inside the inner div.
        Dim first As LiteralControl = Me.__BuildControl__control57()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(first)
        parser.AddParsedSubObject(Me.__BuildControlUserName())
        parser.AddParsedSubObject(Me.__BuildControl__control58())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 75842, 833, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Writes a raw opening &lt;a href="#0" class="cd-btn"&gt; tag, which __BuildControl__control62
    ''' closes. In the output HTML the notifications div is therefore nested in this anchor, even
    ''' though the control tree holds only sibling literals around it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & Space(39) & "<a href=""#0""  class=""cd-btn"" >" & vbCrLf & Space(43))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 76675, 118, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & Space(48))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 77016, 50, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the notification badge span. It is empty here, so it shows nothing until page code
    ''' sets its content.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlNotificationCount() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("span")
        Me.NotificationCount = ctrl
        ctrl.ID = "NotificationCount"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "badge")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 77066, 65, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & Space(43))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 77131, 45, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the notifications button. position:relative makes this div the containing block for
    ''' any absolutely positioned descendant, such as the NotificationCount span if a stylesheet
    ''' places it that way.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlNotificationsButtonDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.NotificationsButtonDiv = ctrl
        ctrl.ID = "NotificationsButtonDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "position:relative; float: right; width: 50px; height: 100%; border-left: 1px solid #9ebfd8; background: url(/images/white-notifications-fill-16.png) no-repeat center;")
        ' The children are whitespace, the badge span, then whitespace.
        Dim first As LiteralControl = Me.__BuildControl__control60()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(first)
        parser.AddParsedSubObject(Me.__BuildControlNotificationCount())
        parser.AddParsedSubObject(Me.__BuildControl__control61())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 76793, 389, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the raw anchor opened by __BuildControl__control59, with surrounding indentation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As LiteralControl
        Dim ctrl As New LiteralControl(Space(42) & vbCrLf & Space(39) & "</a>" & vbCrLf & Space(80) & vbCrLf & Space(40))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 77182, 211, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & Space(44))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 77546, 46, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the global search box, a Telerik RadSearchBox stored in Searchbox. As with the other
    ''' skinned controls, ApplyStyleSheetSkin runs first so the explicit settings below win over the
    ''' theme.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSearchbox() As Global.Telerik.Web.UI.RadSearchBox
        Dim ctrl As New Global.Telerik.Web.UI.RadSearchBox()
        Me.Searchbox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Searchbox"
        ' 280.0R is a Double literal and UnitType.Pixel fixes the unit, giving a 280px-wide box.
        ctrl.Width = New Unit(280.0R, UnitType.Pixel)
        ctrl.Filter = Global.Telerik.Web.UI.SearchBoxFilter.Contains
        ctrl.Skin = "Metro"
        ' AutoPostBack is written through IAttributeAccessor, so it is stored as a plain attribute
        ' with the string "false" rather than assigned through a typed property.
        CType(ctrl, IAttributeAccessor).SetAttribute("AutoPostBack", "false")
        ' With autocomplete off, typing offers no suggestions and the search runs only when the
        ' user submits.
        ctrl.EnableAutoComplete = False
        ctrl.TabIndex = 0S
        ' OnClientSearch names a browser-side function. A script function called
        ' searchPasswordOrHost must exist on the page for searches to do anything.
        ctrl.OnClientSearch = "searchPasswordOrHost"
        ctrl.ToolTip = "Append P or H to specifically search for Passwords or Hosts"
        ctrl.EmptyMessage = "Search Passwords or Hosts ..."
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 77592, 332, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & Space(40))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 77924, 42, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Wraps Searchbox in a right-floated div with the vcenter class and a 10px right margin. The
    ''' "!important" flags keep the float and position even if other rules target it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGlobalSearchDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.GlobalSearchDiv = ctrl
        ctrl.ID = "GlobalSearchDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "vcenter")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: right !important; margin-right: 10px !important; position: relative !important; ")
        Dim first As LiteralControl = Me.__BuildControl__control63()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(first)
        parser.AddParsedSubObject(Me.__BuildControlSearchbox())
        parser.AddParsedSubObject(Me.__BuildControl__control64())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 77393, 579, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & Space(36))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 77972, 40, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the right-hand header cell, which is not stored in a field. Its children are the
    ''' logout, user-name, notifications and search blocks, separated by whitespace and the raw
    ''' anchor literals.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 100%; vertical-align: middle;")
        Dim first As LiteralControl = Me.__BuildControl__control55()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(first)
        ' All four blocks float right, and right floats stack leftward in the order they appear.
        ' The result from right to left is logout, user name, notifications (inside the raw
        ' anchor), then search. Reordering these calls reorders the buttons on screen.
        parser.AddParsedSubObject(Me.__BuildControlLogoutButtonDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control56())
        parser.AddParsedSubObject(Me.__BuildControlUserNameButtonDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control59())
        parser.AddParsedSubObject(Me.__BuildControlNotificationsButtonDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control62())
        parser.AddParsedSubObject(Me.__BuildControlGlobalSearchDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control65())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 75400, 2617, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills the header row's cell collection. The order of Add calls is the column order: logo
    ''' cell, HeaderColumn, then the buttons cell from __BuildControl__control54.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control41(ByVal __ctrl As HtmlTableCellCollection)
        Dim logoCell As HtmlTableCell = Me.__BuildControllogoTD()
        __ctrl.Add(logoCell)
        Dim headerCell As HtmlTableCell = Me.__BuildControlHeaderColumn()
        __ctrl.Add(headerCell)
        Dim buttonsCell As HtmlTableCell = Me.__BuildControl__control54()
        __ctrl.Add(buttonsCell)
    End Sub

    ''' <summary>
    ''' Builds the header's single row. Its cells go in through the Cells collection rather than
    ''' AddParsedSubObject, and they are filled before the trace call records the row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As HtmlTableRow
        Dim ctrl As New HtmlTableRow()
        Me.__BuildControl__control41(ctrl.Cells)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 73544, 4545, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the row from __BuildControl__control40 to the table's rows. This is the only row, so
    ''' the header is a one-row, three-column table.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control39(ByVal __ctrl As HtmlTableRowCollection)
        Dim row As HtmlTableRow = Me.__BuildControl__control40()
        __ctrl.Add(row)
    End Sub

    ''' <summary>
    ''' Builds the outer header table, stores it in headerTable and fills its rows through
    ''' __BuildControl__control39.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlheaderTable() As HtmlTable
        Dim ctrl As New HtmlTable()
        Me.headerTable = ctrl
        ctrl.ID = "headerTable"
        ' border-spacing 0 lets the cells touch, so the border-left lines on the button divs are
        ' the only separators between header items.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%; border-style: none; border-spacing: 0px !important; ")
        Me.__BuildControl__control39(ctrl.Rows)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 73397, 4758, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace with two line breaks and 28 spaces of indentation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & Space(28))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 78155, 32, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace with one line break and 32 spaces of indentation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & Space(32))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 78361, 34, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & Space(36))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 78611, 38, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the menu toggle icon. Its source is set as a raw "src" attribute instead of through a
    ''' typed property, and its size is fixed at 13 by 13 pixels with no border.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlShowHideMenuImage() As Image
        Dim ctrl As New Image()
        Me.ShowHideMenuImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowHideMenuImage"
        CType(ctrl, IAttributeAccessor).SetAttribute("src", "/images/white-menushowhide-16.png")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 13px; height: 13px; border: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 78649, 140, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control69() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & Space(32))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 78789, 34, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the link that shows or hides the vertical menu. The onclick passes the string '0' to
    ''' ShowHideVerticalMenu and returns false, so the "#" href is never followed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlShowHideMenuLink() As HtmlAnchor
        Dim ctrl As New HtmlAnchor()
        Me.ShowHideMenuLink = ctrl
        ctrl.ID = "ShowHideMenuLink"
        ctrl.HRef = "#"
        CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "ShowHideVerticalMenu('0'); return false;")
        ctrl.Title = "Click to expand or collapse the Navigation Menu"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left; padding-top: 12px; padding-left: 10px;")
        ' The children are whitespace, ShowHideMenuImage, then whitespace, so the image is the
        ' link's whole visible content.
        Dim first As LiteralControl = Me.__BuildControl__control68()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(first)
        parser.AddParsedSubObject(Me.__BuildControlShowHideMenuImage())
        parser.AddParsedSubObject(Me.__BuildControl__control69())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 78395, 432, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Three spaces, two line breaks and indentation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As LiteralControl
        Dim ctrl As New LiteralControl("   " & vbCrLf & vbCrLf & Space(32))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 78827, 39, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & Space(32))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 79038, 34, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the pin icon as an HtmlImage stored in PinnedImage. It starts with the unpinned
    ''' image. Alt is set explicitly, and the style floats it right at 14 by 14 pixels with no
    ''' border.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPinnedImage() As HtmlImage
        Dim ctrl As New HtmlImage()
        Me.PinnedImage = ctrl
        ctrl.ID = "PinnedImage"
        ctrl.Src = "/images/white-unpinned-16.png"
        ctrl.Alt = ""
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: right; border-style: none; width: 14px; height: 14px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 79072, 151, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace with one line break and 32 spaces of indentation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & Space(32))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 79223, 34, True})
        Return ctrl
    End Function
End Class
End Namespace
