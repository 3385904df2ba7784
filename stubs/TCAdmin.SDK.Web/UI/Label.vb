' Stand-in for the SDK's label (TCAdmin.SDK.Web.UI.Label): a label that HTML-encodes its text
' unless told not to, and that shows an enum member's name when EnumType and EnumAssembly name an
' enum and the text holds one of its values or names.
Imports System.Web.UI

Namespace TCAdmin.SDK.Web.UI
    Public Class Label
        Inherits System.Web.UI.WebControls.Label

        Public Property HtmlEncode As Boolean
            Get
                Return CBool(If(Me.ViewState("HtmlEncode"), True))
            End Get
            Set(value As Boolean)
                Me.ViewState("HtmlEncode") = value
            End Set
        End Property

        Public Property EnumType As String
            Get
                Return CStr(Me.ViewState("EnumType"))
            End Get
            Set(value As String)
                Me.ViewState("EnumType") = value
            End Set
        End Property

        Public Property EnumAssembly As String
            Get
                Return CStr(Me.ViewState("EnumAssembly"))
            End Get
            Set(value As String)
                Me.ViewState("EnumAssembly") = value
            End Set
        End Property

        ''' <summary>The text to show: the enum member's name when the text names a member of EnumType.</summary>
        Private Function DisplayText() As String
            Dim text As String = Me.Text
            If String.IsNullOrEmpty(text) OrElse String.IsNullOrEmpty(Me.EnumType) OrElse String.IsNullOrEmpty(Me.EnumAssembly) Then Return text
            Dim t As Type = Type.GetType(Me.EnumType & ", " & Me.EnumAssembly, False)
            If t Is Nothing OrElse Not t.IsEnum Then Return text
            Try
                Return If([Enum].GetName(t, [Enum].Parse(t, text.Trim(), True)), text)
            Catch ex As ArgumentException
                Return text
            End Try
        End Function

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            If Me.HasControls() Then
                MyBase.RenderContents(writer)
            ElseIf Me.HtmlEncode Then
                writer.WriteEncodedText(Me.DisplayText())
            Else
                writer.Write(Me.DisplayText())
            End If
        End Sub
    End Class
End Namespace
