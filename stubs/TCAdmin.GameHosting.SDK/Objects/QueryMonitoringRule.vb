' Stand-in for the game-hosting SDK's query monitoring rule of a game
' (TCAdmin.GameHosting.SDK.Objects.QueryMonitoringRule): a server variable that a query of the game's
' servers reports, compared with a value, and the actions, scripts and mail templates of a match;
' kept in the object store with its game's id. The queries are the monitor's.
Namespace TCAdmin.GameHosting.SDK.Objects
    Public Class QueryMonitoringRule
        Inherits GameItem

        ''' <summary>The server variable the query reports.</summary>
        Public Property RuleName As String
            Get
                Return GetValue("RuleName")
            End Get
            Set(value As String)
                SetValue("RuleName", value)
            End Set
        End Property

        ''' <summary>=, &lt;&gt;, &gt;, &gt;=, &lt; or &lt;=.</summary>
        Public Property [Operator] As String
            Get
                Return GetValue("Operator")
            End Get
            Set(value As String)
                SetValue("Operator", value)
            End Set
        End Property

        Public Property RuleValue As String
            Get
                Return GetValue("RuleValue")
            End Get
            Set(value As String)
                SetValue("RuleValue", value)
            End Set
        End Property

        Public Property SkipIfNull As Boolean
            Get
                Return GetValue("SkipIfNull") = "True"
            End Get
            Set(value As Boolean)
                SetValue("SkipIfNull", value)
            End Set
        End Property

        ''' <summary>The flags of the actions taken on a match.</summary>
        Public Property Actions As Long
            Get
                Return CLng(If(GetValue("Actions"), "0"))
            End Get
            Set(value As Long)
                SetValue("Actions", value)
            End Set
        End Property

        ''' <summary>The ids of the game's scripts run on a match, comma-separated.</summary>
        Public Property Scripts As String
            Get
                Return GetValue("Scripts")
            End Get
            Set(value As String)
                SetValue("Scripts", value)
            End Set
        End Property

        Public Property UserTemplate As String
            Get
                Return GetValue("UserTemplate")
            End Get
            Set(value As String)
                SetValue("UserTemplate", value)
            End Set
        End Property

        Public Property AdminTemplate As String
            Get
                Return GetValue("AdminTemplate")
            End Get
            Set(value As String)
                SetValue("AdminTemplate", value)
            End Set
        End Property

        Protected Overrides ReadOnly Property ShownColumns As String() = {"RuleName", "Operator", "RuleValue"}
    End Class
End Namespace
