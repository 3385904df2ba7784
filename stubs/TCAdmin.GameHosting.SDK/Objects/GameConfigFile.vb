' Stand-in for the SDK's game config file (TCAdmin.GameHosting.SDK.Objects.GameConfigFile): a config
' file of a game (GameId), kept in the object store: its path relative to the game's folder, a
' description, the order it is listed in, whether the configuration editor (the form the config file
' form builder makes, FormItems) is offered and values are read back from the file, whether only the
' file's name is shown, and the template the file is written from. The template's variables are
' written $[Name] or ![Name]; the form's items set them.
Imports TCAdmin.SDK.Objects

Namespace TCAdmin.GameHosting.SDK.Objects
    Public Class GameConfigFile
        Inherits ObjectBase

        Public Property GameId As Integer
            Get
                Return CInt(If(GetValue("GameId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("GameId", value)
            End Set
        End Property

        Public Property RelativePath As String
            Get
                Return If(GetValue("RelativePath"), "")
            End Get
            Set(value As String)
                SetValue("RelativePath", value)
            End Set
        End Property

        Public Property Description As String
            Get
                Return If(GetValue("Description"), "")
            End Get
            Set(value As String)
                SetValue("Description", value)
            End Set
        End Property

        Public Property ViewOrder As Integer
            Get
                Return CInt(If(GetValue("ViewOrder"), "0"))
            End Get
            Set(value As Integer)
                SetValue("ViewOrder", value)
            End Set
        End Property

        Public Property EnableConfigurationEditor As Boolean
            Get
                Return GetValue("EnableConfigurationEditor") = "True"
            End Get
            Set(value As Boolean)
                SetValue("EnableConfigurationEditor", value)
            End Set
        End Property

        Public Property ReadValues As Boolean
            Get
                Return GetValue("ReadValues") = "True"
            End Get
            Set(value As Boolean)
                SetValue("ReadValues", value)
            End Set
        End Property

        Public Property HideFilePath As Boolean
            Get
                Return GetValue("HideFilePath") = "True"
            End Get
            Set(value As Boolean)
                SetValue("HideFilePath", value)
            End Set
        End Property

        Public Property Template As String
            Get
                Return If(GetValue("Template"), "")
            End Get
            Set(value As String)
                SetValue("Template", value)
            End Set
        End Property

        ''' <summary>The configuration editor's form (DynamicFormItem.ToXml).</summary>
        Public Property FormItems As String
            Get
                Return If(GetValue("FormItems"), "")
            End Get
            Set(value As String)
                SetValue("FormItems", value)
            End Set
        End Property

        Public Overrides Function GetGridColumns() As List(Of GridColumnInfo)
            Dim columns As List(Of GridColumnInfo) = MyBase.GetGridColumns()
            columns.RemoveAll(Function(c) c.Name = "Template" OrElse c.Name = "FormItems" OrElse c.Name = "GameId")
            Dim shown As String() = {"RelativePath", "Description", "ViewOrder"}
            columns.ForEach(Sub(c) c.Shown = shown.Contains(c.Name))
            Return columns
        End Function
    End Class
End Namespace
