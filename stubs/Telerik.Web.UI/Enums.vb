' Stand-in for the enums of Telerik UI for ASP.NET AJAX that the page names: only the members it uses.

Public Enum AnimationType
    None
End Enum

Public Enum ItemFlow
    Vertical
End Enum

Public Enum ExpandDirection
    Right
End Enum

Public Enum TabStripOrientation
    HorizontalTop
End Enum

Public Enum SearchBoxFilter
    Contains
End Enum

Public Enum RenderMode
    Classic
End Enum

<Flags>
Public Enum WindowBehaviors
    None = 0
End Enum

<Flags>
Public Enum WindowAutoSizeBehaviors
    None = 0
End Enum
