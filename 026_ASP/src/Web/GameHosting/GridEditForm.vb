Imports System.Web.UI
Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' What the edit forms of the game-hosting grids share (the user control a grid's edit form
    ''' settings name, opened for a row or for a new one): the object of its row (Nothing for a new
    ''' one) is shown in the fields when the form is bound; Apply, while every validator of the page
    ''' holds, saves the fields to it (or to the new one NewItem makes), and Delete deletes it. The
    ''' form is a validator of the page itself (Validate, valid unless a form says otherwise), so
    ''' that the grid keeps it open with its message.
    ''' </summary>
    Public MustInherit Class GridEditForm(Of T As ObjectBase)
        Inherits TCAdmin.SDK.Web.UI.UserControl
        Implements IValidator

        Protected WithEvents ButtonApply As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonDelete As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonCancel As TCAdmin.SDK.Web.UI.Button

        ''' <summary>The object of the grid row the form edits; Nothing for a new one.</summary>
        Protected ReadOnly Property Item As T
            Get
                Return TryCast(DirectCast(Me.NamingContainer, Telerik.Web.UI.GridDataItem).DataItem, T)
            End Get
        End Property

        ''' <summary>A new object for the form to save to; Nothing when there is none to make.</summary>
        Protected Overridable Function NewItem() As T
            Return Nothing
        End Function

        ''' <summary>Shows the object in the form's fields.</summary>
        Protected Overridable Sub ShowItem(item As T)
        End Sub

        ''' <summary>Takes the form's fields back into the object and saves it.</summary>
        Protected MustOverride Sub SaveItem(item As T)

        Public Property ErrorMessage As String Implements IValidator.ErrorMessage
        Public Property IsValid As Boolean = True Implements IValidator.IsValid

        Public Overridable Sub Validate() Implements IValidator.Validate
        End Sub

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.Page.Validators.Add(Me)
        End Sub

        Protected Overrides Sub OnUnload(e As EventArgs)
            Me.Page.Validators.Remove(Me)
            MyBase.OnUnload(e)
        End Sub

        Protected Overrides Sub OnDataBinding(e As EventArgs)
            MyBase.OnDataBinding(e)
            If Me.ButtonDelete IsNot Nothing Then Me.ButtonDelete.Visible = Me.Item IsNot Nothing
            If Me.Item IsNot Nothing Then ShowItem(Me.Item)
        End Sub

        Private Sub ButtonApply_Click(sender As Object, e As EventArgs) Handles ButtonApply.Click
            If Not Me.Page.Validators.Cast(Of IValidator)().All(Function(v) v.IsValid) Then Return
            Dim item As T = If(Me.Item, NewItem())
            If item IsNot Nothing Then SaveItem(item)
        End Sub

        Private Sub ButtonDelete_Click(sender As Object, e As EventArgs) Handles ButtonDelete.Click
            ' Late bound, so that an object's own Delete runs.
            If Me.Item IsNot Nothing Then CObj(Me.Item).Delete()
        End Sub
    End Class
End Namespace
