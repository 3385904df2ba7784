Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the tab tool bar (~/Interface/Base/UserControls/TabToolBar.ascx): the tool bar
    ''' over a list or edit page, with the Save, Delete and Cancel buttons of its markup (a page hides
    ''' those it has no use for and adds its own with AddButton) and a message beside them. A click on
    ''' a button that posts back raises ButtonClick with that button (its Value and CommandName:
    ''' "save", "delete", or the page's own); Cancel goes back to the page before.
    ''' </summary>
    Public Class TabToolBar
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents PanelWrapper As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadToolBar1 As RadToolBar
        Protected WithEvents PanelMessageTarget As HtmlGenericControl
        Protected WithEvents PanelMessageRightTarget As HtmlGenericControl
        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message

        Public Event ButtonClick As EventHandler(Of RadToolBarEventArgs)

        Public Property UseCellCss As Boolean = True
        Public Property DisableTopBorder As Boolean
        Public Property DisableBottomBorder As Boolean
        Public Property DisableLeftBorder As Boolean
        Public Property DisableRightBorder As Boolean

        Public ReadOnly Property ToolBar As RadToolBar
            Get
                Return RadToolBar1
            End Get
        End Property

        Public ReadOnly Property ButtonSave As RadToolBarButton
            Get
                Return DirectCast(RadToolBar1.Items.FindItemByValue("save"), RadToolBarButton)
            End Get
        End Property

        Public ReadOnly Property ButtonDelete As RadToolBarButton
            Get
                Return DirectCast(RadToolBar1.Items.FindItemByValue("delete"), RadToolBarButton)
            End Get
        End Property

        Public ReadOnly Property ButtonCancel As RadToolBarButton
            Get
                Return DirectCast(RadToolBar1.Items.FindItemByValue("cancel"), RadToolBarButton)
            End Get
        End Property

        ''' <summary>Adds a button (value: its Value and CommandName; skinId: the theme's skin that gives its icon, e.g. "TabToolBarNewButton").</summary>
        Public Function AddButton(text As String, value As String, skinId As String) As RadToolBarButton
            Dim button As New RadToolBarButton With {.Text = text, .Value = value, .CommandName = value, .SkinID = skinId}
            button.ApplyStyleSheetSkin(Me.Page)
            RadToolBar1.Items.Add(button)
            Return button
        End Function

        Public Sub ShowError(text As String)
            Message1.ShowError(text)
        End Sub

        Public Sub ShowInformation(text As String)
            Message1.ShowInformation(text)
        End Sub

        Private Sub RadToolBar1_ButtonClick(sender As Object, e As RadToolBarEventArgs) Handles RadToolBar1.ButtonClick
            RaiseEvent ButtonClick(Me, e)
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If String.IsNullOrEmpty(ButtonCancel.NavigateUrl) Then ButtonCancel.NavigateUrl = "javascript:history.back();"
            PanelWrapper.CssClass = If(UseCellCss, "TabToolBar TabToolBarCell", "TabToolBar")
            For Each side As String In {If(DisableTopBorder, "top", Nothing), If(DisableBottomBorder, "bottom", Nothing), If(DisableLeftBorder, "left", Nothing), If(DisableRightBorder, "right", Nothing)}
                If side IsNot Nothing Then PanelWrapper.Style("border-" & side) = "none"
            Next
        End Sub
    End Class
End Namespace
