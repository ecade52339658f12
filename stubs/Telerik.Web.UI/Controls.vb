' Stand-in for the plain Telerik UI for ASP.NET AJAX controls the page uses: RadCodeBlock,
' RadScriptManager, RadWindowManager, the AJAX manager and panel, and the base classes the page casts to.

' A container whose children (or render method) are written as they are.
Public Class RadCodeBlock
    Inherits Control
End Class

' ASP.NET AJAX's own ScriptManager does this work here.
Public Class RadScriptManager
    Inherits ScriptManager
End Class

' A div, unless a control says otherwise.
Public Class RadDataBoundControl
    Inherits WebControl

    Public Sub New()
        MyBase.New(HtmlTextWriterTag.Div)
    End Sub

    Public Property Skin As String
End Class

Public Class ControlItem
    Inherits WebControl
End Class

' Holds the settings of the page's pop-up windows; nothing of it is visible until a window opens.
Public Class RadWindowManager
    Inherits WebControl

    Public Property Skin As String
    Public Property VisibleStatusbar As Boolean
    Public Property Modal As Boolean
    Public Property Behaviors As WindowBehaviors
    Public Property VisibleTitlebar As Boolean
    Public Property AutoSizeBehaviors As WindowAutoSizeBehaviors
    Public Property ShowContentDuringLoad As Boolean
    Public Property ReloadOnShow As Boolean
    Public Property VisibleOnPageLoad As Boolean
    Public Property DestroyOnClose As Boolean
    Public Property KeepInScreenBounds As Boolean
    Public Property OnClientClose As String
    Public Property OnClientDragStart As String

    Protected Overrides Sub Render(writer As HtmlTextWriter)
    End Sub
End Class

' Does no partial rendering: a postback re-renders the whole page, which gives the same result.
Public Class RadAjaxManager
    Inherits WebControl

    Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection()

    Protected Overrides Sub Render(writer As HtmlTextWriter)
    End Sub
End Class

Public Class AjaxSettingsCollection
    Inherits List(Of AjaxSetting)
End Class

Public Class AjaxSetting
    Public Property AjaxControlID As String
    Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection()
End Class

Public Class AjaxUpdatedControlsCollection
    Inherits List(Of AjaxUpdatedControl)
End Class

Public Class AjaxUpdatedControl
    Public Property ControlID As String
    Public Property UpdatePanelRenderMode As UpdatePanelRenderMode
End Class

' A div holding its children.
Public Class RadAjaxPanel
    Inherits WebControl

    Public Sub New()
        MyBase.New(HtmlTextWriterTag.Div)
    End Sub
End Class
