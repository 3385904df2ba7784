' Stand-in for the support SDK's settings (TCAdmin.Support.SDK.Objects.SupportSettings): the one
' support settings record of the object store (Id 1). Unset values are the defaults: support on,
' no auto-close, attachments off with a 5 MB limit.
Namespace TCAdmin.Support.SDK.Objects
    Public Class SupportSettings
        Inherits TCAdmin.SDK.Objects.ObjectBase

        Public Property EnableSupport As Boolean
            Get
                Return CBool(If(GetValue("EnableSupport"), "True"))
            End Get
            Set(value As Boolean)
                SetValue("EnableSupport", value)
            End Set
        End Property

        ''' <summary>The first administrator or sub administrator who opens an unassigned ticket gets it.</summary>
        Public Property AssignToFirstViewer As Boolean
            Get
                Return CBool(If(GetValue("AssignToFirstViewer"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("AssignToFirstViewer", value)
            End Set
        End Property

        Public Property DeleteUserTickets As Boolean
            Get
                Return CBool(If(GetValue("DeleteUserTickets"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("DeleteUserTickets", value)
            End Set
        End Property

        Public Property DisplayName As Resources.Objects.UserDisplayName
            Get
                Return CType([Enum].Parse(GetType(Resources.Objects.UserDisplayName), If(GetValue("DisplayName"), "FullName")), Resources.Objects.UserDisplayName)
            End Get
            Set(value As Resources.Objects.UserDisplayName)
                SetValue("DisplayName", value.ToString())
            End Set
        End Property

        ''' <summary>Days after the staff's answer when a ticket the user left unanswered is closed; 0: never.</summary>
        Public Property AutoCloseTickets As Integer
            Get
                Return CInt(If(GetValue("AutoCloseTickets"), "0"))
            End Get
            Set(value As Integer)
                SetValue("AutoCloseTickets", value)
            End Set
        End Property

        Public Property EnableAttachments As Boolean
            Get
                Return CBool(If(GetValue("EnableAttachments"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("EnableAttachments", value)
            End Set
        End Property

        Public Property AllowedExtensions As String
            Get
                Return If(GetValue("AllowedExtensions"), "*.txt;*.cfg;*.log;*.jpg;*.png;*.bmp")
            End Get
            Set(value As String)
                SetValue("AllowedExtensions", value)
            End Set
        End Property

        ''' <summary>In KB; 0: no limit.</summary>
        Public Property MaxUploadSize As Integer
            Get
                Return CInt(If(GetValue("MaxUploadSize"), "5120"))
            End Get
            Set(value As Integer)
                SetValue("MaxUploadSize", value)
            End Set
        End Property

        Public Shared Function GetSettings() As SupportSettings
            Return If(GetById(Of SupportSettings)(1), New SupportSettings With {.Id = 1})
        End Function
    End Class
End Namespace
