' Stand-in for the UI library's tool bar (Telerik.Web.UI.RadToolBar, RadToolBarItem,
' RadToolBarItemCollection, RadToolBarDropDown, RadToolBarEventArgs): a list of buttons; a button
' that posts back is a submit button that raises the tool bar's ButtonClick.
Imports System.Text.RegularExpressions
Imports System.Web.UI

Namespace Telerik.Web.UI
    Public Class RadToolBar
        Inherits RadDataBoundControl
        Implements INamingContainer

        Public Property OnClientButtonClicked As String
        Public Property OnClientButtonClicking As String
        Public ReadOnly Property Items As RadToolBarItemCollection = New RadToolBarItemCollection(Me)

        Public Event ButtonClick As EventHandler(Of RadToolBarEventArgs)

        Friend Sub OnButtonClick(item As RadToolBarItem)
            RaiseEvent ButtonClick(Me, New RadToolBarEventArgs(item))
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rtbUL")
            writer.RenderBeginTag(HtmlTextWriterTag.Ul)
            Me.RenderChildren(writer)
            writer.RenderEndTag()
        End Sub
    End Class

    Public MustInherit Class RadToolBarItem
        Inherits Control

        Public Property Text As String
        Public Property Value As String
        Public Property CssClass As String
    End Class

    Public Class RadToolBarItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadToolBarItem)

        Private ReadOnly _owner As RadToolBar

        Public Sub New(owner As RadToolBar)
            _owner = owner
        End Sub

        ''' <summary>The item whose Value is this, or Nothing.</summary>
        Public Function FindItemByValue(value As String) As RadToolBarItem
            Return Me.FirstOrDefault(Function(i) i.Value = value)
        End Function

        ''' <summary>An item without ID takes its Value as ID when it can (so its posted name ends in "$value").</summary>
        Protected Overrides Sub InsertItem(index As Integer, item As RadToolBarItem)
            If String.IsNullOrEmpty(item.ID) Then item.ID = If(Regex.IsMatch(If(item.Value, String.Empty), "^[A-Za-z][A-Za-z0-9_]*$"), item.Value, "Item" & Me.Count)
            MyBase.InsertItem(index, item)
            _owner.Controls.AddAt(index, item)
        End Sub
    End Class

    ''' <summary>A group of buttons; drawn only when it has some.</summary>
    Public Class RadToolBarDropDown
        Inherits RadToolBarItem

        Public Property OuterCssClass As String

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            If Not Me.HasControls() Then Return
            writer.AddAttribute(HtmlTextWriterAttribute.Class, Me.OuterCssClass)
            writer.RenderBeginTag(HtmlTextWriterTag.Li)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, Me.CssClass)
            writer.RenderBeginTag(HtmlTextWriterTag.Ul)
            Me.RenderChildren(writer)
            writer.RenderEndTag()
            writer.RenderEndTag()
        End Sub
    End Class

    Public Class RadToolBarEventArgs
        Inherits EventArgs

        Public Sub New(item As RadToolBarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As RadToolBarItem
    End Class
End Namespace
