' Stand-in for the UI library's tree view (Telerik.Web.UI.RadTreeView): a div with its nodes as
' nested lists; with CheckBoxes, each node has a check box (named after the tree and the node's
' value) whose state comes back on postback. The nodes are not kept in view state: the page adds
' them on every request, before the posted data is loaded (in Init). With CheckChildNodes, a checked
' node checks the nodes under it. With AutoPostBack (an attribute of the markup), or a NodeClick
' handler, a node's text is a link that posts back and raises NodeClick with that node, which
' becomes the selected one.
Imports System.Collections.Specialized
Imports System.Web.UI

Namespace Telerik.Web.UI
    Public Class RadTreeView
        Inherits SkinnedControl
        Implements IPostBackDataHandler, IPostBackEventHandler

        Public ReadOnly Property Nodes As New RadTreeNodeCollection()
        Public Property CheckBoxes As Boolean
        Public Property CheckChildNodes As Boolean
        ''' <summary>Moving nodes by dragging them in the browser; the stand-in draws none.</summary>
        Public Property EnableDragAndDrop As Boolean
        Public Property EnableDragAndDropBetweenNodes As Boolean

        Public Event NodeClick As EventHandler(Of RadTreeNodeEventArgs)

        Public ReadOnly Property SelectedNode As RadTreeNode
            Get
                Return GetAllNodes().FirstOrDefault(Function(n) n.Selected)
            End Get
        End Property

        Private ReadOnly Property AutoPostBack As Boolean
            Get
                Return String.Equals(Me.Attributes("AutoPostBack"), "True", StringComparison.OrdinalIgnoreCase) OrElse NodeClickEvent IsNot Nothing
            End Get
        End Property

        Private Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Dim clicked As RadTreeNode = GetAllNodes().FirstOrDefault(Function(n) n.Value = eventArgument)
            If clicked Is Nothing Then Return
            For Each node As RadTreeNode In GetAllNodes()
                node.Selected = node Is clicked
            Next
            RaiseEvent NodeClick(Me, New RadTreeNodeEventArgs(clicked))
        End Sub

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
            If Me.CheckBoxes AndAlso Me.Page IsNot Nothing Then Me.Page.RegisterRequiresPostBack(Me)
        End Sub

        Private Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            If Not Me.CheckBoxes Then Return False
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
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            MyBase.RenderContents(writer)
            RenderNodes(writer, Me.Nodes)
        End Sub

        Private Sub RenderNodes(writer As HtmlTextWriter, nodes As RadTreeNodeCollection)
            If nodes.Count = 0 Then Return
            writer.RenderBeginTag(HtmlTextWriterTag.Ul)
            For Each node As RadTreeNode In nodes
                If Not node.Visible Then Continue For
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
                If Me.AutoPostBack Then
                    writer.AddAttribute(HtmlTextWriterAttribute.Href, Me.Page.ClientScript.GetPostBackClientHyperlink(Me, node.Value))
                    If node.Selected Then writer.AddAttribute(HtmlTextWriterAttribute.Class, "rtSelected")
                    writer.RenderBeginTag(HtmlTextWriterTag.A)
                    writer.WriteEncodedText(node.Text)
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
