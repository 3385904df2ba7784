Namespace ASP
    ''' <summary>
    ''' The compiled part of ~/Public/FileSystem/Download.aspx (its markup: the page directive alone),
    ''' beside its code file (Download.aspx.vb) and designer file.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Partial Public Class public_filesystem_download_aspx
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As Global.ASP.public_filesystem_download_aspx)
            __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
        End Sub

        ''' <summary>The code file holds the constructor: the path and the shared resources are set here, before the tree is built.</summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            Me.AppRelativeVirtualPath = "~/Public/FileSystem/Download.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __fileDependencies = Me.GetWrappedFileDependencies(New String() {"~/Public/FileSystem/Download.aspx"})
                __initialized = True
            End If
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 5381
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
