' Stand-in for the SDK's licence (TCAdmin.SDK.Licensing.License) and the maker's licence server,
' which can't be had: the panel is not licensed, and the server refuses every activation, whatever
' key, name and company it is given. No key is checked or made here.
Namespace TCAdmin.SDK.Licensing
    Public Class License
        ''' <summary>Whether the licence server has activated a licence for this panel: never.</summary>
        Public Shared Function IsLicensed() As Boolean
            Return False
        End Function

        ''' <summary>Asks the licence server to activate the key for the name and company: Nothing when it does, else why not. It always refuses.</summary>
        Public Shared Function Activate(key As String, name As String, company As String) As String
            Return "The license was refused: the license server can't be reached, and the panel stays unlicensed."
        End Function
    End Class
End Namespace
