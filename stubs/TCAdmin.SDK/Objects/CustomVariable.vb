' Stand-in for the SDK's custom variable of a game (TCAdmin.SDK.Objects.CustomVariable): a named
' value that each game server of the game (GameId) has, with its default, who may see and change it,
' whether it goes on the command line or to scripts, and how a form asks for it. Kept in the object
' store.
Namespace TCAdmin.SDK.Objects
    Public Class CustomVariable
        Inherits ObjectBase

        ''' <summary>The game the variable belongs to.</summary>
        Public Property GameId As Integer
            Get
                Return CInt(If(GetValue("GameId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("GameId", value)
            End Set
        End Property

        Public Property Name As String
            Get
                Return GetValue("Name")
            End Get
            Set(value As String)
                SetValue("Name", value)
            End Set
        End Property

        Public Property DefaultValue As String
            Get
                Return GetValue("DefaultValue")
            End Get
            Set(value As String)
                SetValue("DefaultValue", value)
            End Set
        End Property

        Public Property IsNumeric As Boolean
            Get
                Return CBool(If(GetValue("IsNumeric"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("IsNumeric", value)
            End Set
        End Property

        ''' <summary>The value is kept when the service is reinstalled.</summary>
        Public Property PreserveValue As Boolean
            Get
                Return CBool(If(GetValue("PreserveValue"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("PreserveValue", value)
            End Set
        End Property

        ''' <summary>The value is the memory limit shown in live stats.</summary>
        Public Property MaxMemory As Boolean
            Get
                Return CBool(If(GetValue("MaxMemory"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("MaxMemory", value)
            End Set
        End Property

        Public Property ViewOrder As Integer
            Get
                Return CInt(If(GetValue("ViewOrder"), "0"))
            End Get
            Set(value As Integer)
                SetValue("ViewOrder", value)
            End Set
        End Property

        Public Property CmdLineParameter As Boolean
            Get
                Return CBool(If(GetValue("CmdLineParameter"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("CmdLineParameter", value)
            End Set
        End Property

        Public Property DisableSpace As Boolean
            Get
                Return CBool(If(GetValue("DisableSpace"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("DisableSpace", value)
            End Set
        End Property

        Public Property ScriptParameter As Boolean
            Get
                Return CBool(If(GetValue("ScriptParameter"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("ScriptParameter", value)
            End Set
        End Property

        Public Property SaveScriptValue As Boolean
            Get
                Return CBool(If(GetValue("SaveScriptValue"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("SaveScriptValue", value)
            End Set
        End Property

        Public Property AdminAccess As Boolean
            Get
                Return CBool(If(GetValue("AdminAccess"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("AdminAccess", value)
            End Set
        End Property

        Public Property SubAdminAccess As Boolean
            Get
                Return CBool(If(GetValue("SubAdminAccess"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("SubAdminAccess", value)
            End Set
        End Property

        Public Property ResellerAccess As Boolean
            Get
                Return CBool(If(GetValue("ResellerAccess"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("ResellerAccess", value)
            End Set
        End Property

        Public Property UserAccess As Boolean
            Get
                Return CBool(If(GetValue("UserAccess"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("UserAccess", value)
            End Set
        End Property

        Public Property ServerOwnerAccess As Boolean
            Get
                Return CBool(If(GetValue("ServerOwnerAccess"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("ServerOwnerAccess", value)
            End Set
        End Property

        Public Property Required As Boolean
            Get
                Return CBool(If(GetValue("Required"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("Required", value)
            End Set
        End Property

        Public Property RequiredMessage As String
            Get
                Return GetValue("RequiredMessage")
            End Get
            Set(value As String)
                SetValue("RequiredMessage", value)
            End Set
        End Property

        ''' <summary>The form item that asks for the value (the dynamic forms' item type name).</summary>
        Public Property ItemType As String
            Get
                Return GetValue("ItemType")
            End Get
            Set(value As String)
                SetValue("ItemType", value)
            End Set
        End Property

        ''' <summary>The variable whose value shows or hides this one; none when empty.</summary>
        Public Property ParentVariable As String
            Get
                Return GetValue("ParentVariable")
            End Get
            Set(value As String)
                SetValue("ParentVariable", value)
            End Set
        End Property

        Public Property ParentVariableValue As String
            Get
                Return GetValue("ParentVariableValue")
            End Get
            Set(value As String)
                SetValue("ParentVariableValue", value)
            End Set
        End Property

        Public Property Label As String
            Get
                Return GetValue("Label")
            End Get
            Set(value As String)
                SetValue("Label", value)
            End Set
        End Property

        Public Property Description As String
            Get
                Return GetValue("Description")
            End Get
            Set(value As String)
                SetValue("Description", value)
            End Set
        End Property

        Public Property CustomCmdLineTemplate As String
            Get
                Return GetValue("CustomCmdLineTemplate")
            End Get
            Set(value As String)
                SetValue("CustomCmdLineTemplate", value)
            End Set
        End Property

        Public Property SkipIfNotSelected As Boolean
            Get
                Return CBool(If(GetValue("SkipIfNotSelected"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("SkipIfNotSelected", value)
            End Set
        End Property

        Public Property CmdLineViewOrder As Integer
            Get
                Return CInt(If(GetValue("CmdLineViewOrder"), "0"))
            End Get
            Set(value As Integer)
                SetValue("CmdLineViewOrder", value)
            End Set
        End Property

        ''' <summary>A grid of them shows the name, default value and view order.</summary>
        Public Overrides Function GetGridColumns() As List(Of GridColumnInfo)
            Dim columns As List(Of GridColumnInfo) = MyBase.GetGridColumns()
            Dim shown As String() = {"Name", "DefaultValue", "ViewOrder"}
            columns.ForEach(Sub(c) c.Shown = shown.Contains(c.Name))
            Return columns
        End Function
    End Class
End Namespace
