' Stand-in for the SDK's masked text box (TCAdmin.SDK.Web.UI.MaskedTextBox): a text box.
Namespace TCAdmin.SDK.Web.UI
    Public Class MaskedTextBox
        Inherits System.Web.UI.WebControls.TextBox

        ''' <summary>Whether the mask is hidden while the box has no focus (a browser-side setting).</summary>
        Public Property HideOnBlur As Boolean
        ''' <summary>The browser-side input mask (a: a letter or digit); the server takes the text as typed.</summary>
        Public Property Mask As String
        Public Property SelectionOnFocus As Telerik.Web.UI.SelectionOnFocus
        ''' <summary>Browser-side settings: focus on load, and how long an invalid key is shown.</summary>
        Public Property DefaultFocus As Boolean
        Public Property InvalidStyleDuration As Integer

        ''' <summary>The text with the mask's literals; the stand-in keeps the text as typed, so it is the text.</summary>
        Public Property TextWithLiterals As String
            Get
                Return Me.Text
            End Get
            Set(value As String)
                Me.Text = value
            End Set
        End Property
    End Class
End Namespace
