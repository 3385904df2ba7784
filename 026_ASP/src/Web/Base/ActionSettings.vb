Imports System.Collections.Specialized
Imports System.Web
Imports System.Web.UI

Namespace Web.Base
    ''' <summary>
    ''' What the settings controls of the recurring tasks' actions share (ProcessBackupConfig,
    ''' ProcessCompressConfig, ProcessDeleteLogs, ProcessFtpUploadConfig, ProcessSyncBillingInfo): the
    ''' action form (RecurringAction) loads the kind's control and takes its fields, by setting name, as
    ''' one text (Arguments: name=value pairs), kept with the action and handed to the step that runs it.
    ''' </summary>
    Public MustInherit Class ActionSettings
        Inherits TCAdmin.SDK.Web.UI.UserControl

        ''' <summary>The control's fields, by the name of their setting.</summary>
        Protected MustOverride Function Fields() As Dictionary(Of String, Control)

        Public Property Arguments As String
            Get
                Dim values As NameValueCollection = HttpUtility.ParseQueryString(String.Empty)
                For Each field As KeyValuePair(Of String, Control) In Fields()
                    If TypeOf field.Value Is System.Web.UI.WebControls.CheckBox Then
                        values(field.Key) = DirectCast(field.Value, System.Web.UI.WebControls.CheckBox).Checked.ToString()
                    ElseIf TypeOf field.Value Is System.Web.UI.WebControls.ListControl Then
                        values(field.Key) = DirectCast(field.Value, System.Web.UI.WebControls.ListControl).SelectedValue
                    Else
                        values(field.Key) = DirectCast(field.Value, ITextControl).Text.Trim()
                    End If
                Next
                Return values.ToString()
            End Get
            Set(value As String)
                Dim values As NameValueCollection = HttpUtility.ParseQueryString(If(value, String.Empty))
                For Each field As KeyValuePair(Of String, Control) In Fields()
                    Dim text As String = values(field.Key)
                    If text Is Nothing Then Continue For
                    If TypeOf field.Value Is System.Web.UI.WebControls.CheckBox Then
                        DirectCast(field.Value, System.Web.UI.WebControls.CheckBox).Checked = CBool(text)
                    ElseIf TypeOf field.Value Is System.Web.UI.WebControls.ListControl Then
                        Dim list As System.Web.UI.WebControls.ListControl = DirectCast(field.Value, System.Web.UI.WebControls.ListControl)
                        If list.Items.FindByValue(text) IsNot Nothing Then list.SelectedValue = text
                    Else
                        DirectCast(field.Value, ITextControl).Text = text
                    End If
                Next
            End Set
        End Property
    End Class
End Namespace
