' Offers one shared method per page class, each constructing a fresh instance and returning it as
' Object.
Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic
Namespace __ASP
Class FastObjectFactory_app_web_o_69pv_e

  ''' <summary>
  ''' Private, so the class is used only through its shared methods.
  ''' </summary>
  Private Sub New()
  End Sub

  Public Shared Function Create_ASP_public_updateremoteservers_aspx() As Object
    Return New ASP.public_updateremoteservers_aspx
  End Function

  Public Shared Function Create_ASP_public_importv1users_aspx() As Object
    Return New ASP.public_importv1users_aspx
  End Function

  Public Shared Function Create_ASP_public_massemail_aspx() As Object
    Return New ASP.public_massemail_aspx
  End Function
End Class
End Namespace
