' Builds part of the default page's control tree: the head element with its links, title and code
' blocks; the body's script manager, Ajax manager and modal popup window manager; and the header's
' logo cell, build-info block and read-only notice. Each builder creates one control and stores it
' in the matching page field when the control has an ID. It then sets properties, reports the
' control to __PageInspector_SetTraceData and returns it, so a parent builder can add it through
' IParserAccessor.AddParsedSubObject. Parents call child builders in markup order, so the order of
' those calls is the order in which the HTML renders. The RadAjaxManager builder fills its
' settings through a chain of helpers, one per setting and one per list of updated controls.
Imports System.Configuration
Imports System.Web.UI
Imports Telerik.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this builder and every other one here by
    ''' default, so stepping through page construction skips straight past them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTrackCodeUsage2() As Telerik.Web.UI.RadCodeBlock
        Dim __ctrl As Telerik.Web.UI.RadCodeBlock

        ' A code block has no properties set here. Its content comes from the child controls the
        ' markup places inside it.
        __ctrl = New Telerik.Web.UI.RadCodeBlock

        ' The page field is assigned before the ID or any other property is set, so
        ' TrackCodeUsage2 on the page refers to the same instance that the head will later hold as
        ' a child.
        Me.TrackCodeUsage2 = __ctrl
        __ctrl.ID = "TrackCodeUsage2"

        ' The array passes the control, Nothing, two numbers and a flag. The flag is False for
        ' every server control with an ID in this file and True for every plain LiteralControl.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 70106, 81, False})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlHead

        ' The tag name "head" is passed to the constructor, so the control renders as a head
        ' element that server code can reach through the Head1 field.
        __ctrl = New System.Web.UI.HtmlControls.HtmlHead("head")

        Me.Head1 = __ctrl
        __ctrl.ID = "Head1"

        ' Children are appended through IParserAccessor in the order below, and that order is the
        ' render order inside the head element. Moving a call therefore reorders the emitted
        ' links, literal text, title and code blocks.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlLink
        __ctrl1 = Me.__BuildControl__control3

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlLink
        __ctrl2 = Me.__BuildControl__control4

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlLink
        __ctrl3 = Me.__BuildControl__control5

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control6

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlLink
        __ctrl5 = Me.__BuildControl__control7

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As System.Web.UI.LiteralControl
        __ctrl6 = Me.__BuildControl__control8

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control9

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlLink
        __ctrl8 = Me.__BuildControl__control10

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control11

        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlTitle
        __ctrl10 = Me.__BuildControl__control12

        ' The title control is added before litHead and the code blocks, so anything those later
        ' children write appears after the title in the head.
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.WebControls.Literal
        __ctrl11 = Me.__BuildControllitHead

        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As Telerik.Web.UI.RadCodeBlock
        __ctrl12 = Me.__BuildControlTrackCodeUsage1

        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As Telerik.Web.UI.RadCodeBlock
        __ctrl13 = Me.__BuildControlRadCodeBlock1

        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As Telerik.Web.UI.RadCodeBlock
        ' TrackCodeUsage2 is the last child added, after the literals and the other two code
        ' blocks, so its output renders at the very end of the head.
        __ctrl14 = Me.__BuildControlTrackCodeUsage2

        __parser.AddParsedSubObject(__ctrl14)

        ' The head is reported only after all its children have been added, so it is traced with
        ' its full subtree in place.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 260, 69940, False})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' Writes a CR LF, the opening body tag with the BaseColor class, and indentation as raw
        ' text. The body element is therefore not a server control and has no page field to reach
        ' it.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <body class=""BaseColor"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 70200, 36, True})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' Holds only a line break and indentation that keep the markup layout between sibling
        ' controls. Removing it changes whitespace in the output, not structure.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 70268, 6, True})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim __ctrl As Telerik.Web.UI.RadScriptManager

        __ctrl = New Telerik.Web.UI.RadScriptManager

        ' The ID "RadScriptManager1" is what client script and other controls use to find this
        ' manager, so it must stay in step with the field name.
        Me.RadScriptManager1 = __ctrl
        __ctrl.ID = "RadScriptManager1"

        ' AsyncPostBackTimeout is in seconds, so 3600 lets a partial postback run for up to one
        ' hour before the client abandons it.
        __ctrl.AsyncPostBackTimeout = 3600

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 70274, 119, False})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' Emits an HTML comment into the page output. It refers to the z-index style that
        ' __BuildControlPopupWindow puts on the window manager.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <!-- Do not remove z-index. Required so the RadMenu does not show when RadWindowManager is called on default.aspx - otherwise RadMenu will be visible, and shouldn't be with the modal setting -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 70393, 206, True})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPopupWindow() As Telerik.Web.UI.RadWindowManager
        Dim __ctrl As Telerik.Web.UI.RadWindowManager

        __ctrl = New Telerik.Web.UI.RadWindowManager

        Me.PopupWindow = __ctrl
        ' ApplyStyleSheetSkin runs before the explicit assignments below. Any value a stylesheet
        ' theme skin supplies is therefore overwritten by the Skin, size and behavior settings
        ' that follow.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PopupWindow"

        __ctrl.Skin = "Metro"

        ' Together with the height below, this gives a default of 400 by 200 pixels for windows
        ' opened through this manager.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(400, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Height = New System.Web.UI.WebControls.Unit(200, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.VisibleStatusbar = False

        ' Modal windows block the page behind them. The HTML comment emitted just before this
        ' manager ties its z-index to keeping the menu hidden in that state.
        __ctrl.Modal = True

        ' Behaviors and AutoSizeBehaviors are flag enums set from integer combinations. Changing
        ' them means changing the integer or replacing it with named enum members combined with
        ' Or.
        __ctrl.Behaviors = CType(33, Telerik.Web.UI.WindowBehaviors)

        __ctrl.VisibleTitlebar = True

        __ctrl.AutoSizeBehaviors = CType(10, Telerik.Web.UI.WindowAutoSizeBehaviors)

        ' With content hidden during load and ReloadOnShow off, a window shows its content only
        ' once loading finishes and does not refetch it each time it is shown.
        __ctrl.ShowContentDuringLoad = False

        __ctrl.ReloadOnShow = False

        __ctrl.VisibleOnPageLoad = False

        ' DestroyOnClose removes a window's client object when it closes. Together with
        ' ReloadOnShow False, reopening builds a fresh window instead of showing the old one.
        __ctrl.DestroyOnClose = True

        __ctrl.KeepInScreenBounds = True

        ' OnClientClose and OnClientDragStart take names of client-side JavaScript functions as
        ' plain strings. Renaming those functions in page script breaks these hooks without any
        ' compile error.
        __ctrl.OnClientClose = "OnClientCloseHandler"

        __ctrl.OnClientDragStart = "WindowDragStart"

        ' The style is written as a raw attribute through IAttributeAccessor, so the literal text
        ' "z-index: 7002 !important;" appears unchanged in the rendered markup.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "z-index: 7002 !important;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 70599, 469, False})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 71068, 6, True})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        ' ControlID is a string matched against control IDs at request time. Here PopUpMessage is
        ' both the trigger and the only control it refreshes.
        __ctrl.ControlID = "PopUpMessage"

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control19(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ' The helper fills the collection it is handed in place and returns nothing, so the caller
        ' must pass the live UpdatedControls collection.
        ctrl = Me.__BuildControl__control20()

        __ctrl.Add(ctrl)

    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        __ctrl.AjaxControlID = "PopUpMessage"

        ' UpdatedControls is filled in place by __BuildControl__control19, so the setting returned
        ' here already lists PopUpMessage as its target.
        Me.__BuildControl__control19(__ctrl.UpdatedControls)

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        ' ClearClipboardButton, like PopUpMessage, refreshes only itself when it posts back.
        __ctrl.ControlID = "ClearClipboardButton"

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control22(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control23()

        __ctrl.Add(ctrl)

    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        __ctrl.AjaxControlID = "ClearClipboardButton"

        Me.__BuildControl__control22(__ctrl.UpdatedControls)

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "NotificationsButtonDiv"

        ' Inline render mode wraps the updated control in a span rather than a div. The Ajax
        ' wrapper therefore adds no block-level break around the notifications button.
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "NotificationCount"

        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "NotificationsListView"

        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "Searchbox"

        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function
    ''' <summary>
    ''' The four targets are added in this order: button div, count, list view, search box. Each is
    ''' a separate AjaxUpdatedControl created by its own builder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control25(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control26()

        __ctrl.Add(ctrl)

        Dim ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        ctrl1 = Me.__BuildControl__control27()

        __ctrl.Add(ctrl1)

        Dim ctrl2 As Telerik.Web.UI.AjaxUpdatedControl

        ctrl2 = Me.__BuildControl__control28()

        __ctrl.Add(ctrl2)

        Dim ctrl3 As Telerik.Web.UI.AjaxUpdatedControl

        ctrl3 = Me.__BuildControl__control29()

        __ctrl.Add(ctrl3)

    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        ' A postback from ProcessClearNotificationsButton refreshes the notification button, count
        ' and list, and the search box, all rendered inline.
        __ctrl.AjaxControlID = "ProcessClearNotificationsButton"

        Me.__BuildControl__control25(__ctrl.UpdatedControls)

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        ' This builds a second, separate AjaxUpdatedControl for the same ID used by
        ' __BuildControl__control26. The two settings share no objects, so editing one target list
        ' does not carry over to the other.
        __ctrl.ControlID = "NotificationsButtonDiv"

        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "NotificationCount"

        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "NotificationsListView"

        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "Searchbox"

        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control31(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control32()

        __ctrl.Add(ctrl)

        Dim ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        ctrl1 = Me.__BuildControl__control33()

        __ctrl.Add(ctrl1)

        Dim ctrl2 As Telerik.Web.UI.AjaxUpdatedControl

        ctrl2 = Me.__BuildControl__control34()

        __ctrl.Add(ctrl2)

        Dim ctrl3 As Telerik.Web.UI.AjaxUpdatedControl

        ctrl3 = Me.__BuildControl__control35()

        __ctrl.Add(ctrl3)

    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        ' UpdateNotificationsButton refreshes the same four controls, in the same order, as
        ' ProcessClearNotificationsButton.
        __ctrl.AjaxControlID = "UpdateNotificationsButton"

        Me.__BuildControl__control31(__ctrl.UpdatedControls)

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control17(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)

        ' Settings are added in the order PopUpMessage, ClearClipboardButton,
        ' ProcessClearNotificationsButton, UpdateNotificationsButton. Each setting pairs one
        ' trigger ID with its own list of updated IDs.
        Dim ctrl As Telerik.Web.UI.AjaxSetting

        ctrl = Me.__BuildControl__control18()

        __ctrl.Add(ctrl)

        Dim ctrl1 As Telerik.Web.UI.AjaxSetting

        ctrl1 = Me.__BuildControl__control21()

        __ctrl.Add(ctrl1)

        Dim ctrl2 As Telerik.Web.UI.AjaxSetting

        ctrl2 = Me.__BuildControl__control24()

        __ctrl.Add(ctrl2)

        Dim ctrl3 As Telerik.Web.UI.AjaxSetting

        ctrl3 = Me.__BuildControl__control30()

        __ctrl.Add(ctrl3)

    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim __ctrl As Telerik.Web.UI.RadAjaxManager

        __ctrl = New Telerik.Web.UI.RadAjaxManager

        Me.RadAjaxManager1 = __ctrl
        ' As with the window manager, the stylesheet skin is applied before the ID and settings
        ' are assigned, so values set later in this builder take precedence.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadAjaxManager1"

        ' Here AsyncPostBackTimeout is added as a string attribute through IAttributeAccessor, not
        ' as the typed integer property that RadScriptManager1 uses.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")

        ' The AjaxSettings collection is filled in place, after the ID is set and before the
        ' manager is traced and returned.
        Me.__BuildControl__control17(__ctrl.AjaxSettings)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 71074, 2080, False})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73154, 14, True})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' Opens a div with height 100% as raw text, so the div is not a server control and cannot
        ' be reached from code.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <div style=""height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73224, 67, True})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' Emits an HTML comment marking the header, followed by a blank line and indentation.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <!-- Header -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73324, 73, True})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' Opens an anchor to the site root as raw text. The anchor stays open until
        ' __BuildControl__control43 writes the closing tag after the logo image.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <a href=""/"" title=""Passwordstate Home Page"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73659, 132, True})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordstateLogo() As System.Web.UI.HtmlControls.HtmlImage
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlImage

        __ctrl = New System.Web.UI.HtmlControls.HtmlImage

        Me.PasswordstateLogo = __ctrl
        __ctrl.ID = "PasswordstateLogo"

        ' The image path is root-relative, so it resolves the same way from any page depth. The
        ' Alt text matches the enclosing anchor's title.
        __ctrl.Src = "/images/logos/passwordstate_logo.png"

        __ctrl.Alt = "Passwordstate Home Page"

        ' The logo floats left with padding on both sides, which lets the build-info block beside
        ' it line up on the same row.
        __ctrl.Attributes("style") = "float: left; border-style: none; padding-right: 10px; padding-left: 5px;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73791, 199, False})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </a>                                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73990, 124, True})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllogoTD() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ' The tag name "td" makes this a server-side table cell, so code can reach it through
        ' logoTD. It is fixed at 212 pixels wide.
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        Me.logoTD = __ctrl
        __ctrl.ID = "logoTD"

        __ctrl.Attributes("style") = "width: 212px; vertical-align: middle !important;"

        ' The order is anchor opening literal, logo image, then anchor closing literal, which
        ' renders as an anchor wrapping an img. Reordering these calls would leave the image
        ' outside the link or the anchor unclosed.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control42

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlImage
        __ctrl2 = Me.__BuildControlPasswordstateLogo

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control43

        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73586, 533, False})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74237, 42, True})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74380, 46, True})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBuildLabel() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label

        Me.BuildLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BuildLabel"

        ' Text starts empty, so the label renders no visible text unless code assigns
        ' BuildLabel.Text before rendering.
        __ctrl.Text = ""

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74426, 62, False})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' The non-breaking space after the label keeps a gap in the block even when the label text
        ' is empty.
        __ctrl = New System.Web.UI.LiteralControl("&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74488, 48, True})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBuildDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.BuildDiv = __ctrl
        __ctrl.ID = "BuildDiv"

        ' Visible is set explicitly to True, so the block renders unless code hides it through the
        ' BuildDiv field.
        __ctrl.Visible = True

        __ctrl.Attributes("style") = "float: left; font-size: 13px; color: White;"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control45

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.Label
        __ctrl2 = Me.__BuildControlBuildLabel

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control46

        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74279, 263, False})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74542, 44, True})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            (High Availability Passive Node - Read Only)&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74736, 138, True})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPassiveNodeMessage() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.PassiveNodeMessage = __ctrl
        __ctrl.ID = "PassiveNodeMessage"

        ' With Visible False, ASP.NET renders neither this div nor its message. The notice appears
        ' only if code sets PassiveNodeMessage.Visible to True.
        __ctrl.Visible = False

        ' This block uses the same float, font and color as BuildDiv, with extra side margins so
        ' the notice sits apart from the build text.
        __ctrl.Attributes("style") = "float: left; font-size: 13px; color: White; margin-left: 7px; margin-right: 10px;"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control48

        ' The only child is the read-only notice literal from __BuildControl__control48.
        __parser.AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74586, 294, False})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74880, 85, True})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' Emits a single opening parenthesis. It has no ID or page field, so it is reachable only
        ' through its parent's Controls collection.
        __ctrl = New System.Web.UI.LiteralControl("(")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75138, 1, True})

        Return __ctrl

    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' Emits the words Maintenance Mode as plain text. Like the parenthesis literal, it carries
        ' no ID.
        __ctrl = New System.Web.UI.LiteralControl("Maintenance Mode")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75292, 16, True})

        Return __ctrl

    End Function

End Class
End Namespace
