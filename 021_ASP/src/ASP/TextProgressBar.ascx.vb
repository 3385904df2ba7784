Namespace ASP
    ''' <summary>
    ''' The progress bar with its figures (~/Interface/Base/UserControls/Progress/TextProgressBar.ascx),
    ''' named by the user package summary; the first commit holds neither its markup nor its class. It
    ''' adds no child controls: its code-behind, Web.Base.TextProgressBar, draws the bar.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_progress_textprogressbar_ascx
        Inherits Global.Web.Base.TextProgressBar

        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/Progress/TextProgressBar.ascx"
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property
    End Class
End Namespace
