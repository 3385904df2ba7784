' Stand-in for the UI library's tree node (Telerik.Web.UI.RadTreeNode) and node collection
' (RadTreeNodeCollection): a node's text, value, check state and child nodes; the arguments of a
' click on a node (RadTreeNodeEventArgs).
Namespace Telerik.Web.UI
    Public Class RadTreeNode
        Public Sub New(text As String, value As String)
            Me.Text = text
            Me.Value = value
        End Sub

        Public Property Text As String
        Public Property Value As String
        Public Property Checked As Boolean
        Public ReadOnly Property Nodes As New RadTreeNodeCollection()
    End Class

    Public Class RadTreeNodeEventArgs
        Inherits EventArgs

        Public Sub New(node As RadTreeNode)
            Me.Node = node
        End Sub

        Public ReadOnly Property Node As RadTreeNode
    End Class

    Public Class RadTreeNodeCollection
        Inherits List(Of RadTreeNode)
    End Class
End Namespace
