Namespace Monitor.Web.Base
    ''' <summary>
    ''' Code-behind of ~/Public/FileSystem/StreamConsole.aspx: shows in the browser, once, the console
    ''' output of a service, its console log handed over as the file.
    ''' </summary>
    Public Class StreamConsole
        Inherits StreamFile

        Public Sub New()
            MyBase.New("StreamConsole")
        End Sub
    End Class
End Namespace
