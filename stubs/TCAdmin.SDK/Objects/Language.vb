' Stand-in for the SDK's language object (TCAdmin.SDK.Objects.Language): a language the panel can
' be shown in, kept in the object store. A store without languages gets English.
Namespace TCAdmin.SDK.Objects
    Public Class Language
        Inherits ObjectBase

        Public ReadOnly Property LanguageId As Integer
            Get
                Return Me.Id
            End Get
        End Property

        Public Property Name As String
            Get
                Return GetValue("Name")
            End Get
            Set(value As String)
                SetValue("Name", value)
            End Set
        End Property

        ''' <summary>The culture name the pages use for this language, e.g. en-US.</summary>
        Public Property Culture As String
            Get
                Return GetValue("Culture")
            End Get
            Set(value As String)
                SetValue("Culture", value)
            End Set
        End Property

        Public Shared Function GetLanguages() As List(Of Language)
            Dim languages As List(Of Language) = GetList(Of Language)()
            If languages.Count = 0 Then
                Dim english As New Language With {.Name = "English", .Culture = "en-US"}
                english.Save()
                languages.Add(english)
            End If
            Return languages
        End Function
    End Class
End Namespace
