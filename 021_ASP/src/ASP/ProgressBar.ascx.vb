Namespace ASP
    ''' <summary>
    ''' The progress bar control (~/Interface/Base/UserControls/Progress/ProgressBar.ascx), named by the
    ''' task status pop-up; the first commit holds neither its markup nor its class. It adds no child
    ''' controls: its code-behind, Web.Base.ProgressBar, draws the bar.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_progress_progressbar_ascx
        Inherits Global.Web.Base.ProgressBar

        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/Progress/ProgressBar.ascx"
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property
    End Class
End Namespace
