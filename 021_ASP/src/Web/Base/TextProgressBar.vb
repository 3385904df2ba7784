Imports System.Globalization

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the progress bar with its figures
    ''' (~/Interface/Base/UserControls/Progress/TextProgressBar.ascx): how much of Maximum is used
    ''' (Used), drawn as a bar with "used / maximum" over it.
    ''' </summary>
    Public Class TextProgressBar
        Inherits ProgressBar

        Public Property Used As Integer
            Get
                Return CInt(If(Me.ViewState("Used"), 0))
            End Get
            Set(value As Integer)
                Me.ViewState("Used") = value
                Me.Value = If(Me.Maximum > 0, CInt(100L * value \ Me.Maximum), 0)
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return CInt(If(Me.ViewState("Maximum"), 0))
            End Get
            Set(value As Integer)
                Me.ViewState("Maximum") = value
                Me.Used = Me.Used
            End Set
        End Property

        Protected Overrides ReadOnly Property BarText As String
            Get
                Return String.Format(CultureInfo.CurrentCulture, "{0} / {1}", Me.Used, Me.Maximum)
            End Get
        End Property
    End Class
End Namespace
