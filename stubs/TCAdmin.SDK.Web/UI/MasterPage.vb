' Stand-in for the SDK's master page base class (TCAdmin.SDK.Web.UI.MasterPage). The compiled
' masters' string resource is not in the files: reading it gives nothing, and a literal drawn from
' it is empty. A master's info label (PanelInfo) shows the signed-in user's name.
Imports System.Web.UI

Namespace TCAdmin.SDK.Web.UI
    Public Class MasterPage
        Inherits System.Web.UI.MasterPage

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim info As System.Web.UI.WebControls.Label = TryCast(Me.FindControl("PanelInfo"), System.Web.UI.WebControls.Label)
            Dim user As Object = TCAdmin.SDK.Web.Session.GetCurrentUser()
            If info IsNot Nothing AndAlso user IsNot Nothing Then info.Text = user.UserName
        End Sub

        Public Shadows Function ReadStringResource() As Object
            Return Nothing
        End Function

        Protected Shadows Sub SetStringResourcePointer(stringResourcePointer As Object, maxResourceOffset As Integer)
        End Sub

        Protected Shadows Function CreateResourceBasedLiteralControl(offset As Integer, size As Integer, fAsciiOnly As Boolean) As LiteralControl
            Return New LiteralControl(String.Empty)
        End Function

        Protected Shadows Sub WriteUTF8ResourceString(output As HtmlTextWriter, offset As Integer, size As Integer, fAsciiOnly As Boolean)
        End Sub
    End Class
End Namespace
