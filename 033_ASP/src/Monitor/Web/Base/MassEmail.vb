Imports System.Net.Mail

Namespace Monitor.Web.Base
    ''' <summary>
    ''' Code-behind of ~/Public/MassEmail.aspx: sends the messages of a mass e-mail that the mass
    ''' e-mail control handed over (?job=), so many at a time with a pause of so many seconds between
    ''' blocks, and answers with the count sent as it goes.
    ''' </summary>
    Public Class MassEmail
        Inherits MonitorPage

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim job As Tuple(Of List(Of MailMessage), Integer, Integer) = CType(TakeJob("MassEmail"), Tuple(Of List(Of MailMessage), Integer, Integer))
            Dim messages As List(Of MailMessage) = job.Item1
            Dim blockSize As Integer = Math.Max(job.Item2, 1)
            For i As Integer = 0 To messages.Count - 1
                If i > 0 AndAlso i Mod blockSize = 0 Then Threading.Thread.Sleep(TimeSpan.FromSeconds(job.Item3))
                Using messages(i)
                    TCAdmin.SDK.Mail.MailSender.Send(messages(i))
                End Using
                Me.Response.Write(String.Format("Sent {0} of {1}" & vbLf, i + 1, messages.Count))
                Me.Response.Flush()
            Next
        End Sub
    End Class
End Namespace
