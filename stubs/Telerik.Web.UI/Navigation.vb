' Stand-in for Telerik's RadMenu and RadTabStrip with their items and collections: plain HTML lists
' under the controls' IDs, with client objects for the menu and tab strip (ClientObjects.vb).

' The items of a menu, menu item or tab strip are child controls of their owner, so the controls
' instantiated from an item's template are real controls in the page.
Public Class ControlItemCollection(Of T As Control)
    Implements IEnumerable(Of T)

    Private ReadOnly owner As Control

    Public Sub New(owner As Control)
        Me.owner = owner
    End Sub

    Public Sub Add(item As T)
        owner.Controls.Add(item)
    End Sub

    Public Function GetEnumerator() As IEnumerator(Of T) Implements IEnumerable(Of T).GetEnumerator
        Return owner.Controls.OfType(Of T)().GetEnumerator()
    End Function

    Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
        Return GetEnumerator()
    End Function

    Friend Sub Render(writer As HtmlTextWriter, hidden As Boolean)
        If hidden Then writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
        writer.RenderBeginTag(HtmlTextWriterTag.Ul)
        For Each item As T In Me
            item.RenderControl(writer)
        Next
        writer.RenderEndTag()
    End Sub
End Class

Public Class RadMenuItemCollection
    Inherits ControlItemCollection(Of RadMenuItem)

    Public Sub New(owner As Control)
        MyBase.New(owner)
    End Sub
End Class

Public Class RadTabCollection
    Inherits ControlItemCollection(Of RadTab)

    Public Sub New(owner As Control)
        MyBase.New(owner)
    End Sub
End Class

Public Class AnimationSettings
    Public Property Type As AnimationType
End Class

Public Class RadMenuItemGroupSettings
    Public Property OffsetX As Integer
    Public Property OffsetY As Integer
    Public Property ExpandDirection As ExpandDirection
End Class

Public Class RadMenu
    Inherits RadDataBoundControl

    Public Sub New()
        Items = New RadMenuItemCollection(Me)
    End Sub

    Public ReadOnly Property Items As RadMenuItemCollection
    Public ReadOnly Property ExpandAnimation As New AnimationSettings()
    Public ReadOnly Property CollapseAnimation As New AnimationSettings()
    Public Property EnableEmbeddedSkins As Boolean
    Public Property ExpandDelay As Integer
    Public Property CollapseDelay As Integer
    Public Property Flow As ItemFlow
    Public Property EnableImagePreloading As Boolean
    Public Property ClickToOpen As Boolean

    Protected Overrides Sub OnPreRender(e As EventArgs)
        MyBase.OnPreRender(e)
        ' Passing "null" sends none of the menu's settings to the client, so ClickToOpen,
        ' ExpandDelay, CollapseDelay and the animation settings change nothing here, unlike
        ' Telerik's RadMenu, which honours them.
        ClientObjects.Register(Me, "null")
    End Sub

    Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
        Items.Render(writer, False)
    End Sub
End Class

' A menu item: its image and the content of its template, with the item's attributes, then its child
' items in a group beside them, shown while the pointer is over the item.
Public Class RadMenuItem
    Inherits ControlItem

    Public Sub New()
        Items = New RadMenuItemCollection(Me)
    End Sub

    Public ReadOnly Property Items As RadMenuItemCollection
    Public ReadOnly Property GroupSettings As New RadMenuItemGroupSettings()
    Public Property ItemTemplate As ITemplate
    Public Property Value As String
    Public Property ImageUrl As String

    Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
        Get
            Return HtmlTextWriterTag.Div
        End Get
    End Property

    Protected Overrides Sub OnInit(e As EventArgs)
        MyBase.OnInit(e)
        If ItemTemplate IsNot Nothing Then ItemTemplate.InstantiateIn(Me)
    End Sub

    Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
        If Not String.IsNullOrEmpty(ImageUrl) Then
            writer.AddAttribute(HtmlTextWriterAttribute.Src, ResolveClientUrl(ImageUrl))
            writer.AddAttribute(HtmlTextWriterAttribute.Alt, "")
            writer.RenderBeginTag(HtmlTextWriterTag.Img)
            writer.RenderEndTag()
        End If
        For Each child As Control In Controls
            If Not TypeOf child Is RadMenuItem Then child.RenderControl(writer)
        Next
    End Sub

    Protected Overrides Sub Render(writer As HtmlTextWriter)
        writer.RenderBeginTag(HtmlTextWriterTag.Li)
        MyBase.Render(writer)
        If Items.Any() Then Items.Render(writer, True)
        writer.RenderEndTag()
    End Sub
End Class

Public Class RadTabStrip
    Inherits RadDataBoundControl

    Public Sub New()
        Tabs = New RadTabCollection(Me)
    End Sub

    Public ReadOnly Property Tabs As RadTabCollection
    Public Property Orientation As TabStripOrientation
    ''' <summary>
    ''' SelectedIndex is stored but never read: the selected tab comes only from each RadTab's
    ''' Selected, whereas setting SelectedIndex on Telerik's RadTabStrip selects that tab.
    ''' </summary>
    Public Property SelectedIndex As Integer
    Public Property CausesValidation As Boolean
    Public Property OnClientTabSelected As String

    Protected Overrides Sub OnPreRender(e As EventArgs)
        MyBase.OnPreRender(e)
        ClientObjects.Register(Me, ClientObjects.Handler("onClientTabSelected", OnClientTabSelected))
    End Sub

    Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
        Tabs.Render(writer, False)
    End Sub
End Class

' A tab; the selected one carries the class "selected".
Public Class RadTab
    Inherits ControlItem

    Public Property Text As String
    Public Property Selected As Boolean

    Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
        Get
            Return HtmlTextWriterTag.Li
        End Get
    End Property

    Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
        MyBase.AddAttributesToRender(writer)
        If Selected Then writer.AddAttribute(HtmlTextWriterAttribute.Class, "selected")
    End Sub

    Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
        writer.WriteEncodedText(Text)
    End Sub
End Class
