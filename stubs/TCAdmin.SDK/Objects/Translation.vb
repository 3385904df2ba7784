' Stand-in for the SDK's translations (TCAdmin.SDK.Objects.Translation): the text a language shows
' in place of an original text, kept in the object store. Its key names the place the text is read
' (see TCAdmin.SDK.Web.Translations for the keys): a page's title, a page category, a grid column's
' header, an attribute of a web form's control, a resource's message.
Namespace TCAdmin.SDK.Objects
    Public Class Translation
        Inherits ObjectBase

        Public Property LanguageId As Integer
            Get
                Return CInt(If(GetValue("LanguageId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("LanguageId", value)
            End Set
        End Property

        Public Property Key As String
            Get
                Return GetValue("Key")
            End Get
            Set(value As String)
                SetValue("Key", value)
            End Set
        End Property

        Public Property Value As String
            Get
                Return GetValue("Value")
            End Get
            Set(value As String)
                SetValue("Value", value)
            End Set
        End Property

        ''' <summary>The translations of a language, by key.</summary>
        Public Shared Function GetTranslations(languageId As Integer) As Dictionary(Of String, String)
            Dim texts As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each text As Translation In GetList(Of Translation)()
                If text.LanguageId = languageId Then texts(text.Key) = text.Value
            Next
            Return texts
        End Function

        ''' <summary>The language's text for the key, or the original when it has none.</summary>
        Public Shared Function GetText(languageId As Integer, key As String, original As String) As String
            If languageId = 0 Then Return original
            Dim text As Translation = GetList(Of Translation)().Find(Function(t) t.LanguageId = languageId AndAlso String.Equals(t.Key, key, StringComparison.OrdinalIgnoreCase))
            Return If(text Is Nothing, original, text.Value)
        End Function

        ''' <summary>Keeps the language's text for the key; an empty text removes the translation.</summary>
        Public Shared Sub SetText(languageId As Integer, key As String, value As String)
            Dim text As Translation = GetList(Of Translation)().Find(Function(t) t.LanguageId = languageId AndAlso String.Equals(t.Key, key, StringComparison.OrdinalIgnoreCase))
            If String.IsNullOrEmpty(value) Then
                If text IsNot Nothing Then text.Delete()
                Return
            End If
            If text Is Nothing Then text = New Translation With {.LanguageId = languageId, .Key = key}
            If text.Value = value Then Return
            text.Value = value
            text.Save()
        End Sub
    End Class
End Namespace
