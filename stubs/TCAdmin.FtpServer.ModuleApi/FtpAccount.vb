' Stand-in for the FTP server's accounts (the FTP server itself can't be had): the account that the
' FTP pages give it for a panel user, kept in the object store: the user's custom virtual
' directories, as the virtual directory editor writes them (XML text).
Namespace TCAdmin.FtpServer.ModuleApi
    Public Class FtpAccount
        Inherits TCAdmin.SDK.Objects.ObjectBase

        Public Property UserId As Integer
            Get
                Return CInt(If(GetValue("UserId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("UserId", value)
            End Set
        End Property

        Public Property VirtualDirectories As String
            Get
                Return If(GetValue("VirtualDirectories"), String.Empty)
            End Get
            Set(value As String)
                SetValue("VirtualDirectories", value)
            End Set
        End Property

        ''' <summary>The account of the user, a new one (not yet saved) when it has none.</summary>
        Public Shared Function GetByUserId(userId As Integer) As FtpAccount
            Return If(GetList(Of FtpAccount)().FirstOrDefault(Function(a) a.UserId = userId), New FtpAccount With {.UserId = userId})
        End Function
    End Class
End Namespace
