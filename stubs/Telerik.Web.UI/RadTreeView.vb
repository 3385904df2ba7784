' Stand-in for the UI library's tree view (Telerik.Web.UI.RadTreeView): a div with its nodes as
' nested lists; with CheckBoxes, each node has a check box (named after the tree and the node's
' value) whose state comes back on postback. The nodes are not kept in view state: the page adds
' them on every request, before the posted data is loaded (in Init). With CheckChildNodes, a checked
' node checks the nodes under it. A tree whose NodeClick is handled draws each node as a button
' (named after the tree and the node's value) that posts back and raises NodeClick.
Imports System.Collections.Specialized
Imports System.Web.UI

Namespace Telerik.Web.UI
    Public Class RadTreeView
        Inherits SkinnedControl
        Implements IPostBackDataHandler

        Public ReadOnly Property Nodes As New RadTreeNodeCollection()
        Public Property CheckBoxes As Boolean
        Public Property CheckChildNodes As Boolean

        Public Event NodeClick As EventHandler(Of RadTreeNodeEventArgs)
        Private _clicked As RadTreeNode

        ''' <summary>Every node, depth first.</summary>
        Public Function GetAllNodes() As List(Of RadTreeNode)
            Dim all As New List(Of RadTreeNode)()
            AddNodes(Me.Nodes, all)
            Return all
        End Function

        Private Shared Sub AddNodes(nodes As RadTreeNodeCollection, all As List(Of RadTreeNode))
            For Each node As RadTreeNode In nodes
                all.Add(node)
                AddNodes(node.Nodes, all)
            Next
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If (Me.CheckBoxes OrElse NodeClickEvent IsNot Nothing) AndAlso Me.Page IsNot Nothing Then Me.Page.RegisterRequiresPostBack(Me)
        End Sub

        Private Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            If Not Me.CheckBoxes Then
                _clicked = GetAllNodes().Find(Function(n) postCollection(Me.UniqueID & "$" & n.Value) IsNot Nothing)
                Return _clicked IsNot Nothing
            End If
            LoadChecks(Me.Nodes, postCollection, False)
            Return False
        End Function

        Private Sub LoadChecks(nodes As RadTreeNodeCollection, postCollection As NameValueCollection, parentChecked As Boolean)
            For Each node As RadTreeNode In nodes
                node.Checked = (parentChecked AndAlso Me.CheckChildNodes) OrElse postCollection(Me.UniqueID & "$" & node.Value) IsNot Nothing
                LoadChecks(node.Nodes, postCollection, node.Checked)
            Next
        End Sub

        Private Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            If _clicked IsNot Nothing Then RaiseEvent NodeClick(Me, New RadTreeNodeEventArgs(_clicked))
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            MyBase.RenderContents(writer)
            RenderNodes(writer, Me.Nodes)
        End Sub

        Private Sub RenderNodes(writer As HtmlTextWriter, nodes As RadTreeNodeCollection)
            If nodes.Count = 0 Then Return
            writer.RenderBeginTag(HtmlTextWriterTag.Ul)
            For Each node As RadTreeNode In nodes
                writer.RenderBeginTag(HtmlTextWriterTag.Li)
                writer.RenderBeginTag(HtmlTextWriterTag.Label)
                If Me.CheckBoxes Then
                    writer.AddAttribute(HtmlTextWriterAttribute.Type, "checkbox")
                    writer.AddAttribute(HtmlTextWriterAttribute.Name, Me.UniqueID & "$" & node.Value)
                    If node.Checked Then writer.AddAttribute(HtmlTextWriterAttribute.Checked, "checked")
                    If Me.CheckChildNodes Then
                        ' In the browser: (un)checks the nodes under it; unchecking also unchecks the nodes above.
                        writer.AddAttribute(HtmlTextWriterAttribute.Onclick, "var c=this.parentNode.parentNode.getElementsByTagName('input');for(var i=0;i<c.length;i++)c[i].checked=this.checked;" &
                            "if(!this.checked)for(var l=this.parentNode.parentNode.parentNode;l&&l.tagName!='DIV';l=l.parentNode)if(l.tagName=='LI')l.getElementsByTagName('input')[0].checked=false;")
                    End If
                    writer.RenderBeginTag(HtmlTextWriterTag.Input)
                    writer.RenderEndTag()
                End If
                If Not Me.CheckBoxes AndAlso NodeClickEvent IsNot Nothing Then
                    writer.AddAttribute(HtmlTextWriterAttribute.Type, "submit")
                    writer.AddAttribute(HtmlTextWriterAttribute.Name, Me.UniqueID & "$" & node.Value)
                    writer.AddAttribute(HtmlTextWriterAttribute.Value, node.Text)
                    writer.AddAttribute(HtmlTextWriterAttribute.Class, "TreeNodeLink")
                    writer.RenderBeginTag(HtmlTextWriterTag.Input)
                    writer.RenderEndTag()
                Else
                    writer.WriteEncodedText(node.Text)
                End If
                writer.RenderEndTag()
                RenderNodes(writer, node.Nodes)
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
        End Sub
    End Class
End Namespace
