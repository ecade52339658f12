Option Strict On
Option Explicit On


Partial Public Class _default

    '''<summary>
    '''PinMenuLink control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PinMenuLink As Global.System.Web.UI.HtmlControls.HtmlAnchor

    '''<summary>
    '''PinnedImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PinnedImage As Global.System.Web.UI.HtmlControls.HtmlImage

    '''<summary>
    '''ExpandCollapseDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ExpandCollapseDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''RadTabStrip1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip

    '''<summary>
    '''NavTitle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents NavTitle As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''ClearClipboardButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ClearClipboardButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''ImpersonatingUserDIV control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ImpersonatingUserDIV As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''ImpersUserName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ImpersUserName As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GreyHeaderBar control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GreyHeaderBar As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''wrapper control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents wrapper As Global.System.Web.UI.HtmlControls.HtmlGenericControl
End Class
