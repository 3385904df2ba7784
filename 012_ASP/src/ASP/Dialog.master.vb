' Builds a dialog master page as a tree of server controls in the order they are output. First
' come the doctype and the opening html tag. Next is a head with a Page-Enter meta tag, a title
' and a jQuery ready script. Last is a body of class DialogMainBody that wraps one server form.
' FrameworkInitialize calls __BuildControlTree, which calls the head and form builders, and the
' form builder in turn builds ContentPlaceHolderMain. That placeholder is filled from the content
' page's template when one is supplied.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Public Class app_themes_code_default_dialog_master
    Inherits TCAdmin.SDK.Web.UI.MasterPage

    Private __Template_ContentPlaceHolderMain As ITemplate
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' The placeholder name must be registered here, before the tree is built, so that content
    ''' pages can supply content for it.
    ''' </summary>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/App_Themes_Code/Default/Dialog.master"
        If Not __initialized Then
            __initialized = True
        End If
        Me.ContentPlaceHolders.Add("contentplaceholdermain")
    End Sub

    ''' <summary>
    ''' Typed view of the request's profile, cast from Context.Profile.
    ''' </summary>
    Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Typed view of the running application object, cast from Context.ApplicationInstance.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    ''' <summary>
    ''' Template for the main placeholder, instantiated once per page.
    ''' </summary>
    <TemplateContainer(GetType(TCAdmin.SDK.Web.UI.MasterPage))>
    <TemplateInstance(TemplateInstance.Single)>
    Public Overridable Property Template_ContentPlaceHolderMain As ITemplate
        Get
            Return __Template_ContentPlaceHolderMain
        End Get
        Set(ByVal value As ITemplate)
            __Template_ContentPlaceHolderMain = value
        End Set
    End Property

    Private Function __BuildControl__control2() As HtmlMeta
        Dim meta As New HtmlMeta()
        ' Sets http-equiv through IAttributeAccessor, so the attribute is written under exactly
        ' that name.
        DirectCast(meta, IAttributeAccessor).SetAttribute("http-equiv", "Page-Enter")
        meta.Content = "Alpha(opacity=100)"
        Return meta
    End Function

    Private Function __BuildControl__control3() As HtmlTitle
        Dim title As New HtmlTitle()
        Dim parser As IParserAccessor = title
        ' The single-space literal makes the title element render with a space inside it rather
        ' than empty.
        parser.AddParsedSubObject(New LiteralControl(" "))
        Return title
    End Function

    ''' <summary>
    ''' Assigns the head to Head1 so the class can reach it by name. Its children are added in
    ''' output order: meta, then title, then the script literal.
    ''' </summary>
    Private Function __BuildControlHead1() As HtmlHead
        Dim head As New HtmlHead("head")
        Head1 = head
        head.ID = "Head1"
        Dim meta As HtmlMeta = __BuildControl__control2()
        Dim title As HtmlTitle
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(meta)
        title = __BuildControl__control3()
        parser.AddParsedSubObject(title)
        ' Once jQuery reports the DOM ready, this script sets window.documentReady to true, so
        ' other page scripts can check that flag.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <script type=""text/javascript"">" & vbCrLf & "        $(document).ready(function() {" & vbCrLf & "            window.documentReady = true;" & vbCrLf & "        });" & vbCrLf & "    </script>" & vbCrLf))
        Return head
    End Function

    Private Function __BuildControlContentPlaceHolderMain() As ContentPlaceHolder
        Dim placeHolder As New ContentPlaceHolder()
        ContentPlaceHolderMain = placeHolder
        placeHolder.ID = "ContentPlaceHolderMain"
        ' When content templates are present, this lookup replaces any value set through
        ' Template_ContentPlaceHolderMain. If the key is absent, that value becomes Nothing.
        If Me.ContentTemplates IsNot Nothing Then
            __Template_ContentPlaceHolderMain = CType(Me.ContentTemplates("ContentPlaceHolderMain"), ITemplate)
        End If
        If __Template_ContentPlaceHolderMain IsNot Nothing Then
            ' Adds the content page's controls as children of the placeholder.
            __Template_ContentPlaceHolderMain.InstantiateIn(placeHolder)
        Else
            Dim parser As IParserAccessor = placeHolder
            ' With no template, the placeholder holds only whitespace.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        End If
        Return placeHolder
    End Function

    ''' <summary>
    ''' The single server form wraps the placeholder between whitespace literals and is stored in
    ''' aspnetForm.
    ''' </summary>
    Private Function __BuildControlaspnetForm() As HtmlForm
        Dim form As New HtmlForm()
        aspnetForm = form
        form.ID = "aspnetForm"
        Dim placeHolder As ContentPlaceHolder
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        placeHolder = __BuildControlContentPlaceHolderMain()
        parser.AddParsedSubObject(placeHolder)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return form
    End Function

    ''' <summary>
    ''' Each AddParsedSubObject call appends to the page, so the call order fixes the rendered HTML.
    ''' Swapping the builders would move the head or form out of place.
    ''' </summary>
    Private Sub __BuildControlTree(ByVal __ctrl As app_themes_code_default_dialog_master)
        Dim head As HtmlHead
        Dim form As HtmlForm
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        head = __BuildControlHead1()
        parser.AddParsedSubObject(head)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body class=""DialogMainBody"">" & vbCrLf & "    "))
        form = __BuildControlaspnetForm()
        parser.AddParsedSubObject(form)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
    End Sub

    Protected Overrides Sub FrameworkInitialize()
        ' The base initialization runs first, and then the controls are created so they exist
        ' before later page events.
        MyBase.FrameworkInitialize()
        __BuildControlTree(Me)
    End Sub

End Class
End Namespace
