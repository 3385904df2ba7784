Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' What the forms of one stored object share (DatacenterDetails, PrivateNetworkDetails,
    ''' FileServerDetails, VirtualServerDetails): with NewMode the form makes a new object; without
    ''' it, it edits or deletes the object whose id the query string value of the id key gives, and
    ''' draws nothing when there is none. Save checks the form's validation group, fills the object
    ''' and saves it, then goes back to the list for a new object or says the saved message; cancel
    ''' goes back to the list. The modules' tabs of the form (DynamicTabControls) show and keep their
    ''' settings with the object (their LoadSettings and SaveSettings).
    ''' </summary>
    Public MustInherit Class ObjectDetails(Of T As {ObjectBase, New})
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabToolBar1 As TabToolBar
        Protected WithEvents RecordInformation1 As RecordInformation
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private ReadOnly _idKey As String
        Private ReadOnly _listUrl As String
        Private ReadOnly _validationGroup As String
        Private ReadOnly _savedMessage As String
        Private _found As Boolean

        Protected Sub New(idKey As String, listUrl As String, validationGroup As String, savedMessage As String)
            _idKey = idKey
            _listUrl = listUrl
            _validationGroup = validationGroup
            _savedMessage = savedMessage
        End Sub

        ''' <summary>Set by the create page (before Load): the form makes a new object.</summary>
        Public Property NewMode As Boolean

        ''' <summary>The object edited; Nothing for a new one.</summary>
        Protected Property Item As T

        ''' <summary>Finds the object edited (Item); False when the form has nothing to work on.</summary>
        Protected Overridable Function Find() As Boolean
            If Me.NewMode Then Return True
            Dim id As Integer
            If Integer.TryParse(Me.Request.QueryString(_idKey), id) Then Me.Item = ObjectBase.GetById(Of T)(id)
            Return Me.Item IsNot Nothing
        End Function

        ''' <summary>A new object, before the form fills it.</summary>
        Protected Overridable Function NewItem() As T
            Return New T()
        End Function

        ''' <summary>The list the form goes back to.</summary>
        Protected Overridable ReadOnly Property ListUrl As String
            Get
                Return _listUrl
            End Get
        End Property

        ''' <summary>After the object is saved, before the form goes back to the list.</summary>
        Protected Overridable Sub Saved(item As T)
        End Sub

        ''' <summary>Before the object is deleted.</summary>
        Protected Overridable Sub Deleting(item As T)
        End Sub

        ''' <summary>Shows the object's values in the form (on the first request).</summary>
        Protected MustOverride Sub Show(item As T)

        ''' <summary>Puts the form's values into the object.</summary>
        Protected MustOverride Sub Fill(item As T)

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            _found = Find()
            If Not _found Then
                Me.PanelContainer.Visible = False
                Return
            End If
            Me.TabToolBar1.ButtonDelete.Visible = Not Me.NewMode
            If Me.IsPostBack Then Return
            Dim item As T = If(Me.Item, NewItem())
            Show(item)
            ' The modules' tabs are in other parts: late bound.
            Me.DynamicTabControls.ForEach(Sub(c) CObj(c).LoadSettings(item))
            Me.RecordInformation1.LoadRecordInformation(item)
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If Not _found Then Return
            Select Case e.Item.Value
                Case "save"
                    Me.Page.Validate(_validationGroup)
                    If Not Me.Page.IsValid Then Return
                    Dim item As T = If(Me.Item, NewItem())
                    Fill(item)
                    Me.DynamicTabControls.ForEach(Sub(c) CObj(c).SaveSettings(item))
                    Me.RecordInformation1.SaveRecordInformation(item)
                    item.Save()
                    Saved(item)
                    If Me.NewMode Then Me.Response.Redirect(Me.ListUrl, True)
                    Me.TabToolBar1.ShowInformation(_savedMessage)
                Case "delete"
                    If Me.Item IsNot Nothing Then
                        Deleting(Me.Item)
                        Me.Item.Delete()
                    End If
                    Me.Response.Redirect(Me.ListUrl, True)
                Case "cancel"
                    Me.Response.Redirect(Me.ListUrl, True)
            End Select
        End Sub
    End Class
End Namespace
