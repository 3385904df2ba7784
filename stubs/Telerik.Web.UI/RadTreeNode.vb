' Stand-in for the UI library's tree node (Telerik.Web.UI.RadTreeNode) and node collection
' (RadTreeNodeCollection): a node's text, value, check and selected state and child nodes; and the
' arguments of a node's event (RadTreeNodeEventArgs).
Namespace Telerik.Web.UI
    Public Class RadTreeNode
        Public Sub New()
        End Sub

        Public Sub New(text As String, value As String)
            Me.Text = text
            Me.Value = value
        End Sub

        Public Property Text As String
        Public Property Value As String
        Public Property Checked As Boolean
        Public Property Selected As Boolean
        ''' <summary>Whether the nodes under it show; the stand-in tree shows them all.</summary>
        Public Property Expanded As Boolean
        ''' <summary>A node that is not visible is not drawn, nor the nodes under it.</summary>
        Public Property Visible As Boolean = True
        ''' <summary>Whether the node may be dragged in the browser; the stand-in drags none.</summary>
        Public Property AllowDrag As Boolean = True

        ''' <summary>Nodes take no skin here.</summary>
        Public Sub ApplyStyleSheetSkin(page As System.Web.UI.Page)
        End Sub
        Public ReadOnly Property Nodes As New RadTreeNodeCollection()
    End Class

    Public Class RadTreeNodeCollection
        Inherits List(Of RadTreeNode)
    End Class

    Public Class RadTreeNodeEventArgs
        Inherits EventArgs

        Public Sub New(node As RadTreeNode)
            Me.Node = node
        End Sub

        Public ReadOnly Property Node As RadTreeNode
    End Class
End Namespace
