Namespace ASP
Partial Class public_filesystem_upload_aspx
    Inherits Monitor.Web.Base.Upload

    ''' <summary>
    ''' Set in the constructor, before page processing starts; 30000000 seconds is roughly 347 days.
    ''' </summary>
    Sub New()
        ' enable long running processes... this IS NOT a replacment for upgrading servers ;)
        Server.ScriptTimeout = 30000000
    End Sub


End Class
End Namespace
