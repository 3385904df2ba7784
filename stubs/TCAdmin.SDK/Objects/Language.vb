' Stand-in for the SDK's language object (TCAdmin.SDK.Objects.Language): a language the panel can
' be shown in, kept in the object store, with the culture its numbers and dates are written in. A
' store without languages gets English. One language may be the default: the one shown to a
' visitor who chose none. Deleting a language deletes its translations.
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

        Public Property IsDefault As Boolean
            Get
                Return GetValue("IsDefault") = "True"
            End Get
            Set(value As Boolean)
                SetValue("IsDefault", value)
            End Set
        End Property

        ''' <summary>A languages grid shows the name, the culture and whether it is the default.</summary>
        Public Overrides Function GetGridColumns() As List(Of GridColumnInfo)
            Dim columns As List(Of GridColumnInfo) = MyBase.GetGridColumns()
            columns.ForEach(Sub(c) c.Shown = c.Name = "Name" OrElse c.Name = "Culture" OrElse c.Name = "IsDefault")
            Return columns
        End Function

        Public Shared Function GetLanguages() As List(Of Language)
            Dim languages As List(Of Language) = GetList(Of Language)()
            If languages.Count = 0 Then
                Dim english As New Language With {.Name = "English", .Culture = "en-US", .IsDefault = True}
                english.Save()
                languages.Add(english)
            End If
            Return languages
        End Function

        ''' <summary>The language of the id as written (e.g. a page's ?langid=), or Nothing.</summary>
        Public Shared Function GetLanguage(id As String) As Language
            Dim number As Integer
            Return If(Integer.TryParse(id, number), GetById(Of Language)(number), Nothing)
        End Function

        ''' <summary>The default language, or Nothing.</summary>
        Public Shared Function GetDefaultLanguage() As Language
            Return GetLanguages().Find(Function(l) l.IsDefault)
        End Function

        ''' <summary>Saves the language; a default language makes the others not default.</summary>
        Public Shadows Sub Save()
            MyBase.Save()
            If Not Me.IsDefault Then Return
            For Each other As Language In GetList(Of Language)().FindAll(Function(l) l.IsDefault AndAlso l.Id <> Me.Id)
                other.IsDefault = False
                other.Save()
            Next
        End Sub

        Public Shadows Sub Delete()
            For Each text As Translation In GetList(Of Translation)().FindAll(Function(t) t.LanguageId = Me.Id)
                text.Delete()
            Next
            MyBase.Delete()
        End Sub
    End Class
End Namespace
