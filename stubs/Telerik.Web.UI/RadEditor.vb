' Stand-in for the UI library's HTML editor (Telerik.Web.UI.RadEditor) and the settings its markup
' gives it (EditorToolGroup, EditorTool, EditorSeparator, EditorDropDown, EditorDropDownItem, their
' collections, ImageManagerDialogConfiguration, FileManagerDialogConfiguration): a text area whose
' posted text (HTML-encoded by the browser on submit) is its HTML content; the tool bar settings are
' kept, not drawn.
Imports System.Collections.ObjectModel
Imports System.Collections.Specialized
Imports System.Web.UI

Namespace Telerik.Web.UI
    Public Class RadEditor
        Inherits SkinnedControl
        Implements IPostBackDataHandler

        Public Property ContentAreaCssFile As String
        Public Property EnableResize As Boolean = True
        Public Property ImageManager As New ImageManagerDialogConfiguration()
        Public Property DocumentManager As New FileManagerDialogConfiguration()
        Public ReadOnly Property Tools As New EditorToolGroupCollection()

        Public Property Content As String
            Get
                Return If(CStr(Me.ViewState("Content")), String.Empty)
            End Get
            Set(value As String)
                Me.ViewState("Content") = value
            End Set
        End Property

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Textarea
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, Me.UniqueID)
            MyBase.AddAttributesToRender(writer)
        End Sub

        ''' <summary>Like the editor, the browser sends the content HTML-encoded, so that the request's validation lets it through.</summary>
        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Me.Page.ClientScript.RegisterOnSubmitStatement(GetType(RadEditor), Me.ClientID,
                String.Format("var e=document.getElementById('{0}');if(e)e.value=e.value.replace(/&/g,'&amp;').replace(/</g,'&lt;');", Me.ClientID))
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.WriteEncodedText(Me.Content)
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted As String = System.Web.HttpUtility.HtmlDecode(postCollection(postDataKey))
            If posted Is Nothing OrElse posted = Me.Content Then Return False
            Me.Content = posted
            Return True
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

    Public MustInherit Class EditorToolBase
        Public Property Name As String
        Public Property Text As String
        Public Property Visible As Boolean = True
    End Class

    Public Class EditorTool
        Inherits EditorToolBase
    End Class

    Public Class EditorSeparator
        Inherits EditorToolBase
    End Class

    Public Class EditorDropDown
        Inherits EditorToolBase

        Public ReadOnly Property Items As New EditorDropDownItemCollection()
    End Class

    Public Class EditorDropDownItem
        Public Property Name As String
        Public Property Value As String
    End Class

    Public Class EditorDropDownItemCollection
        Inherits Collection(Of EditorDropDownItem)
    End Class

    Public Class EditorToolBaseCollection
        Inherits Collection(Of EditorToolBase)
    End Class

    Public Class EditorToolGroup
        Public ReadOnly Property Tools As New EditorToolBaseCollection()
    End Class

    Public Class EditorToolGroupCollection
        Inherits Collection(Of EditorToolGroup)
    End Class

    Public Class FileManagerDialogConfiguration
        Public Property UploadPaths As String()
        Public Property ViewPaths As String()
        Public Property DeletePaths As String()
    End Class

    Public Class ImageManagerDialogConfiguration
        Inherits FileManagerDialogConfiguration

        Public Property EnableImageEditor As Boolean
        Public Property ImageEditorFileSuffix As String
    End Class
End Namespace
