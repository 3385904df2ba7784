Namespace ASP
Partial Class public_filesystem_download_aspx
    Inherits Monitor.Web.Base.Download

    ''' <summary>
    ''' Timeout is in seconds, so 30000000 lets one download run about 347 days.
    ''' </summary>
    Sub New()
        ' enable long running processes... this IS NOT a replacment for upgrading servers ;)
        Server.ScriptTimeout = 30000000
    End Sub

End Class
End Namespace
