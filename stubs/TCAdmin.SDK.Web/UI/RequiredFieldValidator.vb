' Stand-in for the SDK's required field validator (TCAdmin.SDK.Web.UI.RequiredFieldValidator).
Namespace TCAdmin.SDK.Web.UI
    Public Class RequiredFieldValidator
        Inherits System.Web.UI.WebControls.RequiredFieldValidator

        ''' <summary>A value of blanks only is missing, as the framework's validator has it (Mono's does not trim).</summary>
        Protected Overrides Function EvaluateIsValid() As Boolean
            Dim value As String = Me.GetControlValidationValue(Me.ControlToValidate)
            Return value Is Nothing OrElse value.Trim() <> If(Me.InitialValue, String.Empty).Trim()
        End Function
    End Class
End Namespace
