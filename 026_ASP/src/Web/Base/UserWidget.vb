Namespace Web.Base
    ''' <summary>
    ''' A widget a user placed on the home page, kept in the object store: which widget, in which of
    ''' the widget container's dock zones (1 to 5), and the widget's own settings by name.
    ''' </summary>
    Public Class UserWidget
        Inherits TCAdmin.SDK.Objects.ObjectBase

        Public Property UserId As Integer
            Get
                Return CInt(If(GetValue("UserId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("UserId", value)
            End Set
        End Property

        Public Property UserControlId As String
            Get
                Return GetValue("UserControlId")
            End Get
            Set(value As String)
                SetValue("UserControlId", value)
            End Set
        End Property

        Public Property Zone As Integer
            Get
                Return CInt(If(GetValue("Zone"), "1"))
            End Get
            Set(value As Integer)
                SetValue("Zone", value)
            End Set
        End Property

        Public Function GetSetting(name As String) As String
            Return GetValue("Setting." & name)
        End Function

        Public Sub SetSetting(name As String, value As Object)
            SetValue("Setting." & name, value)
        End Sub

        ''' <summary>The UserWidget of a widget control, by its dock's UniqueName.</summary>
        Public Shared Function ForWidget(control As TCAdmin.SDK.Web.Widgets.WidgetBase) As UserWidget
            Return GetById(Of UserWidget)(CInt(control.Dock.UniqueName))
        End Function

        ''' <summary>The widgets of one user, in the order they were placed.</summary>
        Public Shared Function GetUserWidgets(userId As Integer) As List(Of UserWidget)
            Return GetList(Of UserWidget)().FindAll(Function(w) w.UserId = userId)
        End Function
    End Class
End Namespace
