Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class app_themes_code_default_main_master

    '''<summary>
    '''RadCodeBlockHeadScripts control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadCodeBlockHeadScripts As Global.Telerik.Web.UI.RadCodeBlock

    '''<summary>
    '''Head1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    '''<summary>
    '''NumericTextBoxItem control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents NumericTextBoxItem As Global.TCAdmin.SDK.Web.UI.NumericTextBox

    '''<summary>
    '''SliderItem control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SliderItem As Global.Telerik.Web.UI.RadSlider

    '''<summary>
    '''XmlHttpPanelDynamicBreadCrumbItems control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents XmlHttpPanelDynamicBreadCrumbItems As Global.Telerik.Web.UI.RadXmlHttpPanel

    '''<summary>
    '''Logo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Logo As Global.TCAdmin.SDK.Web.UI.Image

    '''<summary>
    '''RadCodeBlockHeader control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadCodeBlockHeader As Global.Telerik.Web.UI.RadCodeBlock

    '''<summary>
    '''OuterBreadCrumb control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents OuterBreadCrumb As Global.TCAdmin.SDK.Web.UI.Panel

    '''<summary>
    '''LabelMyAccount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelMyAccount As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''ImagePageIcon control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ImagePageIcon As Global.TCAdmin.SDK.Web.UI.Image

    '''<summary>
    '''LabelPageDescription control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelPageDescription As Global.TCAdmin.SDK.Web.UI.Label

    '''<summary>
    '''LabelPageDescription2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelPageDescription2 As Global.TCAdmin.SDK.Web.UI.Label

    '''<summary>
    '''ImageDockConfig control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ImageDockConfig As Global.TCAdmin.SDK.Web.UI.ImageButton

    '''<summary>
    '''RadPanelbarSideBar control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadPanelbarSideBar As Global.Telerik.Web.UI.RadPanelBar

    '''<summary>
    '''ContentPlaceHolderMain control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ContentPlaceHolderMain As Global.System.Web.UI.WebControls.ContentPlaceHolder

    '''<summary>
    '''PageIcons control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PageIcons As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''DivCustomHtmlFooter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DivCustomHtmlFooter As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''RadCodeBlockCustomHtmlFooter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadCodeBlockCustomHtmlFooter As Global.Telerik.Web.UI.RadCodeBlock

    '''<summary>
    '''PanelInfo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PanelInfo As Global.TCAdmin.SDK.Web.UI.Label

    '''<summary>
    '''RadCodeBlockDefaultFooter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadCodeBlockDefaultFooter As Global.Telerik.Web.UI.RadCodeBlock

    '''<summary>
    '''RadCodeBlockFooter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadCodeBlockFooter As Global.Telerik.Web.UI.RadCodeBlock

    '''<summary>
    '''DivNotificationIcons control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DivNotificationIcons As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''PlaceHolderDebugConsole control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PlaceHolderDebugConsole As Global.TCAdmin.SDK.Web.UI.PlaceHolder

    '''<summary>
    '''Notifications control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Notifications As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''aspnetForm control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents aspnetForm As Global.System.Web.UI.HtmlControls.HtmlForm
End Class
End Namespace
