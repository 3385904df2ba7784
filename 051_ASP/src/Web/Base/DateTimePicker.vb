Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the date and time picker (~/Interface/Base/UserControls/ObjectSelection/DateTime.ascx):
    ''' DateTimePicker1, whose chosen date its host reads and sets through SelectedDate.
    ''' </summary>
    Public Class DateTimePicker
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents DateTimePicker1 As TCAdmin.SDK.Web.UI.DateTimePicker

        Public ReadOnly Property DateTimePicker As TCAdmin.SDK.Web.UI.DateTimePicker
            Get
                Return Me.DateTimePicker1
            End Get
        End Property

        Public Property SelectedDate As Date?
            Get
                Return Me.DateTimePicker1.SelectedDate
            End Get
            Set(value As Date?)
                Me.DateTimePicker1.SelectedDate = value
            End Set
        End Property
    End Class
End Namespace
