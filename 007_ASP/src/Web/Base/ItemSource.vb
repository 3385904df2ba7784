Imports TCAdmin.SDK.Web.Resources.DynamicForms

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the entries part of a list item's settings
    ''' (~/Interface/Base/UserControls/DynamicForms/FormBuilder/Common/ItemSource.ascx): where the
    ''' entries come from (a list of its own, or the files or folders under the game server's folder,
    ''' with the default entries used where that can't be read), the entries in HiddenFieldCustomItems
    ''' (DynamicFormItem.FormatListItems), which the item builder dialog (ItemBuilder.aspx) edits, and
    ''' the value format. The first entry's index is offered where the list takes several (ShowIndex).
    ''' </summary>
    Public Class ItemSource
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManagerProxy1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents LabelStartIndex As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxStartIndex As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents PlaceHolderIndex As System.Web.UI.WebControls.PlaceHolder
        Protected WithEvents LabelSource As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListSource As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents DialogLinkButtonConfigureItems As TCAdmin.SDK.Web.UI.DialogLinkButton
        Protected WithEvents DialogLinkButtonConfigureDefaultItems As TCAdmin.SDK.Web.UI.DialogLinkButton
        Protected WithEvents HiddenFieldCustomItems As TCAdmin.SDK.Web.UI.HiddenField
        Protected WithEvents PlaceHolderCustomList As System.Web.UI.WebControls.PlaceHolder
        Protected WithEvents LabelFileSystemFilterType As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListFileSystemFilterType As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelFilter As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFilter As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelExcludeFilter As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxExcludeFilter As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckBoxIncludeSubDirectories As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelItemValue As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListItemValue As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelItemDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListItemDisplay As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents Label1 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxValueFormat As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PlaceHolderFileSystem As System.Web.UI.WebControls.PlaceHolder
        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock

        Public Property ShowIndex As Boolean

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim fileSystem As Boolean = Me.DropDownListSource.SelectedValue = CInt(ItemDataSource.FileSystem).ToString()
            Me.PlaceHolderIndex.Visible = Me.ShowIndex
            Me.PlaceHolderFileSystem.Visible = fileSystem
            Me.DialogLinkButtonConfigureItems.Visible = Not fileSystem
            Me.DialogLinkButtonConfigureDefaultItems.Visible = fileSystem
        End Sub
    End Class
End Namespace
