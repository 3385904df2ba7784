' Stand-in for the task scheduler SDK's recurring task action
' (TCAdmin.TaskScheduler.SDK.Objects.RecurringTaskAction): one thing a recurring task does when it
' runs (its kind: ActionType, a RecurringActionType's key; on a server where the kind asks for one;
' with the settings of the kind's control, Arguments),
' kept in the object store, in order.
Namespace TCAdmin.TaskScheduler.SDK.Objects
    Public Class RecurringTaskAction
        Inherits TCAdmin.SDK.Objects.ObjectBase

        Public Property RecurringTaskId As Integer
            Get
                Return CInt(If(GetValue("RecurringTaskId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("RecurringTaskId", value)
            End Set
        End Property

        Public Property ActionType As String
            Get
                Return GetValue("ActionType")
            End Get
            Set(value As String)
                SetValue("ActionType", value)
            End Set
        End Property

        Public Property ServerId As Integer
            Get
                Return CInt(If(GetValue("ServerId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("ServerId", value)
            End Set
        End Property

        ''' <summary>The settings of this action that its kind's work reads (a service task's service and choices; the name=value pairs of the kind's settings control), handed to the step that runs it.</summary>
        Public Property Arguments As String
            Get
                Return GetValue("Arguments")
            End Get
            Set(value As String)
                SetValue("Arguments", value)
            End Set
        End Property

        ''' <summary>The kind's name.</summary>
        Public ReadOnly Property Action As String
            Get
                Dim kind As RecurringActionType = RecurringActionType.GetList().Find(Function(k) k.UniqueKeyValue = Me.ActionType)
                Return If(kind Is Nothing, Me.ActionType, kind.TabHeader)
            End Get
        End Property

        Public ReadOnly Property Server As String
            Get
                Dim found As TCAdmin.SDK.Objects.Server = If(Me.ServerId = 0, Nothing, GetById(Of TCAdmin.SDK.Objects.Server)(Me.ServerId))
                Return If(found Is Nothing, String.Empty, found.Name)
            End Get
        End Property

        Public Overrides Function GetGridColumns() As List(Of TCAdmin.SDK.Objects.GridColumnInfo)
            Dim columns As List(Of TCAdmin.SDK.Objects.GridColumnInfo) = MyBase.GetGridColumns()
            columns.ForEach(Sub(c) c.Shown = {"Action", "Server"}.Contains(c.Name))
            Return columns
        End Function
    End Class
End Namespace
