' Stand-in for a game's own mail templates, kept in the object store: a mail template
' (TCAdmin.SDK.Objects.CustomMailTemplate) of a game (GameId) that its game servers send, to the user
' or to the administrators, when one is installed or reinstalled (TemplateType), in place of the
' system's while it is enabled. Sending it from a game server's install can't be had here.
Imports TCAdmin.SDK.Objects

Namespace TCAdmin.GameHosting.SDK.Objects
    Public Class GameMailTemplate
        Inherits CustomMailTemplate

        ''' <summary>The game the template belongs to.</summary>
        Public Property GameId As Integer
            Get
                Return CInt(If(GetValue("GameId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("GameId", value)
            End Set
        End Property

        ''' <summary>When and to whom it is sent: UserInstall, AdminInstall, UserReinstall or AdminReinstall.</summary>
        Public Property TemplateType As String
            Get
                Return GetValue("TemplateType")
            End Get
            Set(value As String)
                SetValue("TemplateType", value)
            End Set
        End Property

        ''' <summary>The game's template of this type, or a new one of the game.</summary>
        Public Shared Function GetTemplate(gameId As Integer, templateType As String) As GameMailTemplate
            Dim found As GameMailTemplate = GetList(Of GameMailTemplate)().Find(Function(t) t.GameId = gameId AndAlso t.TemplateType = templateType)
            Return If(found, New GameMailTemplate With {.GameId = gameId, .TemplateType = templateType, .Name = templateType, .Enabled = False})
        End Function
    End Class
End Namespace
