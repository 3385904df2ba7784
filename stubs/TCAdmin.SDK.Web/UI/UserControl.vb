' Stand-in for the SDK's user control base class (TCAdmin.SDK.Web.UI.UserControl). The compiled
' controls' string resource is not in the files: reading it gives nothing, and a literal drawn from
' it is empty.
Imports System.Web.UI

Namespace TCAdmin.SDK.Web.UI
    Public Class UserControl
        Inherits System.Web.UI.UserControl

        ''' <summary>The control's page as the SDK's page.</summary>
        Public ReadOnly Property TCAdminPage As Page
            Get
                Return TryCast(Me.Page, Page)
            End Get
        End Property

        ''' <summary>The kind of tabs that other modules add to the tab strip named by DynamicTabsTabStrip (DynamicTabs).</summary>
        Public Property DynamicTabsType As String
        Public Property DynamicTabsTabStrip As String
        ''' <summary>The user controls of the module tabs added (DynamicTabs).</summary>
        Public ReadOnly Property DynamicTabControls As New List(Of System.Web.UI.Control)()

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            If Not String.IsNullOrEmpty(Me.DynamicTabsType) Then DynamicTabs.Add(Me)
        End Sub

        ''' <summary>Before drawing: the translations of the control's own controls, in the request's language.</summary>
        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Translations.ApplyWebForm(Me)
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
