Namespace ASP
Partial Class public_filesystem_streamconsole_aspx
    Inherits Monitor.Web.Base.StreamConsole


    ''' <summary>
    ''' ScriptTimeout counts seconds and applies only when debug compilation is off.
    ''' </summary>
    Sub New()
        ' enable long running processes... this IS NOT a replacment for upgrading servers ;)
        Server.ScriptTimeout = 30000000
    End Sub

End Class
End Namespace
