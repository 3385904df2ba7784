' Stand-in for the upload library's file input (Brettle.Web.NeatUpload.InputFile): a file field of
' the form (which it makes a multipart form) and the file posted in it: whether there is one, its
' name and its content.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Brettle.Web.NeatUpload
    Public Class InputFile
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Input)
        End Sub

        Private ReadOnly Property PostedFile As HttpPostedFile
            Get
                Return If(Me.Page Is Nothing, Nothing, Me.Page.Request.Files(Me.UniqueID))
            End Get
        End Property

        Public ReadOnly Property HasFile As Boolean
            Get
                Return Me.PostedFile IsNot Nothing AndAlso Me.PostedFile.FileName.Length > 0
            End Get
        End Property

        ''' <summary>The posted file's name, without the folders of the browser's machine.</summary>
        Public ReadOnly Property FileName As String
            Get
                Return If(Me.HasFile, IO.Path.GetFileName(Me.PostedFile.FileName.Replace("\"c, "/"c)), String.Empty)
            End Get
        End Property

        Public ReadOnly Property FileContent As IO.Stream
            Get
                Return If(Me.HasFile, Me.PostedFile.InputStream, IO.Stream.Null)
            End Get
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If Me.Page.Form IsNot Nothing Then Me.Page.Form.Enctype = "multipart/form-data"
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "file")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, Me.UniqueID)
            MyBase.AddAttributesToRender(writer)
        End Sub
    End Class
End Namespace
