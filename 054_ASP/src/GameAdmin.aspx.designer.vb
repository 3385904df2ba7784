Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class interface_gamehosting_callbacks_gameadmin_aspx

    '''<summary>
    '''Profile property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control3() As Global.System.Web.UI.HtmlControls.HtmlTitle
        Dim title As New Global.System.Web.UI.HtmlControls.HtmlTitle()
        Return title
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control2() As Global.System.Web.UI.HtmlControls.HtmlHead
        Dim headControl As New Global.System.Web.UI.HtmlControls.HtmlHead("head")
        Dim title As Global.System.Web.UI.HtmlControls.HtmlTitle = __BuildControl__control3()
        Dim parser As Global.System.Web.UI.IParserAccessor = headControl
        parser.AddParsedSubObject(title)
        Return headControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm
        Dim formControl As New Global.System.Web.UI.HtmlControls.HtmlForm()
        form1 = formControl
        formControl.ID = "form1"
        Dim parser As Global.System.Web.UI.IParserAccessor = formControl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <div>" & vbCrLf & "    " & vbCrLf & "    </div>" & vbCrLf & "    "))
        Return formControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_callbacks_gameadmin_aspx)
        __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        Dim headControl As Global.System.Web.UI.HtmlControls.HtmlHead
        Dim formControl As Global.System.Web.UI.HtmlControls.HtmlForm
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        headControl = __BuildControl__control2()
        parser.AddParsedSubObject(headControl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        formControl = __BuildControlform1()
        parser.AddParsedSubObject(formControl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub
End Class
End Namespace
