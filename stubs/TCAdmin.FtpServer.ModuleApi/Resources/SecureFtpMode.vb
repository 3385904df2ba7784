' Stand-in for the FTP server's secure mode choices (TCAdmin.FtpServer.ModuleApi.Resources.SecureFtpMode),
' listed by the FTP server details' SSL/TLS mode list: no TLS, TLS asked for by the client (AUTH TLS),
' or TLS from the start of the connection.
Namespace TCAdmin.FtpServer.ModuleApi.Resources
    Public Enum SecureFtpMode
        None = 0
        Explicit = 1
        Implicit = 2
    End Enum
End Namespace
