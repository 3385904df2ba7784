' Stand-in for the SDK's default variable (TCAdmin.SDK.Objects.DefaultVariable): a variable every
' game server has, which the panel fills in its command line and config files as $[Name] (the
' game service's ReplaceVariables). They are fixed: kept in the object store the first time they
' are asked for, and listed read-only.
Namespace TCAdmin.SDK.Objects
    Public Class DefaultVariable
        Inherits ObjectBase

        ''' <summary>The variables every game server has, by name, with what each holds.</summary>
        Private Shared ReadOnly Defaults As New Dictionary(Of String, String) From {
            {"ServiceId", "The game server's id."}, {"Name", "The game server's name."}, {"IpAddress", "The game server's IP address."},
            {"GamePort", "The game server's game port."}, {"QueryPort", "The game server's query port."},
            {"RConPort", "The game server's RCon port."}, {"Slots", "The game server's slots."}}

        Public Property Name As String
            Get
                Return GetValue("Name")
            End Get
            Set(value As String)
                SetValue("Name", value)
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

        ''' <summary>The default variables, stored first if they are not yet.</summary>
        Public Shared Function GetDefaultVariables() As List(Of DefaultVariable)
            Dim stored As List(Of DefaultVariable) = GetList(Of DefaultVariable)()
            For Each variable As KeyValuePair(Of String, String) In Defaults
                If stored.Exists(Function(v) v.Name = variable.Key) Then Continue For
                Dim added As New DefaultVariable With {.Name = variable.Key, .Description = variable.Value}
                added.Save()
                stored.Add(added)
            Next
            Return stored
        End Function
    End Class
End Namespace
