Partial Public Class _default

    '''<summary>
    '''RadMenu5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadMenu5 As Global.Telerik.Web.UI.RadMenu

    '''<summary>
    '''PopOutMenu_Reports control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PopOutMenu_Reports As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''RadMenu6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadMenu6 As Global.Telerik.Web.UI.RadMenu

    '''<summary>
    '''PopOutMenu_Preferences control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PopOutMenu_Preferences As Global.System.Web.UI.HtmlControls.HtmlGenericControl

End Class
