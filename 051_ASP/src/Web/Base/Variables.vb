Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the variable picker (~/Interface/Base/UserControls/ObjectSelection/Variables.ascx):
    ''' a list of the variables a text may hold, which its host sets.
    ''' </summary>
    Public Class Variables
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents DropDownList1 As TCAdmin.SDK.Web.UI.DropDownList

        Public Property ToolTip As String
            Get
                Return Me.DropDownList1.ToolTip
            End Get
            Set(value As String)
                Me.DropDownList1.ToolTip = value
            End Set
        End Property

        Public Sub SetVariables(variables As IEnumerable(Of String))
            Me.DropDownList1.Items.Clear()
            For Each variable As String In variables
                Me.DropDownList1.Items.Add(variable)
            Next
        End Sub
    End Class
End Namespace
