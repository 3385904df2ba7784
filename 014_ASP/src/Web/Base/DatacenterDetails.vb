Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the datacenter form (~/Interface/Base/UserControls/DatacenterDetails.ascx):
    ''' makes a new datacenter, or edits or deletes the datacenter of ?datacenterid=. Name and
    ''' location are required; the custom fields and the remote database connection are kept with it.
    ''' </summary>
    Public Class DatacenterDetails
        Inherits ObjectDetails(Of Datacenter)

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabDatacenterInfo As Telerik.Web.UI.RadTab
        Protected WithEvents TabDatacenterCustomFields As Telerik.Web.UI.RadTab
        Protected WithEvents TabRemoteDbInfo As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripDatacenterDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents LabelName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelLocation As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxLocation As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorLocation As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents PageViewDatacenterInformation As Telerik.Web.UI.RadPageView
        Protected WithEvents LabelCustomField1 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField1 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField2 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField2 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField3 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField3 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField4 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField4 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField5 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField5 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField6 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField6 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField7 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField7 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField8 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField8 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField9 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField9 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField10 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField10 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField11 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField11 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField12 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField12 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField13 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField13 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField14 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField14 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField15 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField15 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PageViewDatacenterCustomFields As Telerik.Web.UI.RadPageView
        Protected WithEvents LabelRemoteDBHelp As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxRemoteDbEnable As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelRemoteDbServer As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxRemoteDbServer As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelRemoteDbUser As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxRemoteDbUser As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelRemoteDbPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxRemoteDbPassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelRemoteDbDatabase As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxRemoteDbDatabase As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelRemoteDbAdditionalParamenters As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxRemoteDbAdditionalParameters As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PageViewRemoteDbConnection As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageDatacenterDetails As Telerik.Web.UI.RadMultiPage

        Public Sub New()
            MyBase.New("datacenterid", "~/Interface/Base/Datacenters.aspx", "Datacenter", "The datacenter has been saved.")
        End Sub

        Private ReadOnly Property CustomFieldBoxes As TCAdmin.SDK.Web.UI.TextBox()
            Get
                Return {TextBoxCustomField1, TextBoxCustomField2, TextBoxCustomField3, TextBoxCustomField4, TextBoxCustomField5,
                    TextBoxCustomField6, TextBoxCustomField7, TextBoxCustomField8, TextBoxCustomField9, TextBoxCustomField10,
                    TextBoxCustomField11, TextBoxCustomField12, TextBoxCustomField13, TextBoxCustomField14, TextBoxCustomField15}
            End Get
        End Property

        Private ReadOnly Property RemoteDbBoxes As Dictionary(Of String, TCAdmin.SDK.Web.UI.TextBox)
            Get
                Return New Dictionary(Of String, TCAdmin.SDK.Web.UI.TextBox) From {{"Server", TextBoxRemoteDbServer}, {"User", TextBoxRemoteDbUser},
                    {"Database", TextBoxRemoteDbDatabase}, {"AdditionalParameters", TextBoxRemoteDbAdditionalParameters}}
            End Get
        End Property

        Protected Overrides Sub Show(datacenter As Datacenter)
            Me.TextBoxName.Text = datacenter.Name
            Me.TextBoxLocation.Text = datacenter.Location
            For i As Integer = 1 To 15
                Me.CustomFieldBoxes(i - 1).Text = datacenter.CustomField(i)
            Next
            Me.CheckBoxRemoteDbEnable.Checked = datacenter.RemoteDbEnabled
            For Each box As KeyValuePair(Of String, TCAdmin.SDK.Web.UI.TextBox) In Me.RemoteDbBoxes
                box.Value.Text = datacenter.RemoteDb(box.Key)
            Next
        End Sub

        Protected Overrides Sub Fill(datacenter As Datacenter)
            datacenter.Name = Me.TextBoxName.Text.Trim()
            datacenter.Location = Me.TextBoxLocation.Text.Trim()
            For i As Integer = 1 To 15
                datacenter.CustomField(i) = Me.CustomFieldBoxes(i - 1).Text.Trim()
            Next
            datacenter.RemoteDbEnabled = Me.CheckBoxRemoteDbEnable.Checked
            For Each box As KeyValuePair(Of String, TCAdmin.SDK.Web.UI.TextBox) In Me.RemoteDbBoxes
                datacenter.RemoteDb(box.Key) = box.Value.Text.Trim()
            Next
            ' A password box comes back empty: an empty one keeps the password.
            If Me.TextBoxRemoteDbPassword.Text.Length > 0 Then datacenter.RemoteDb("Password") = Me.TextBoxRemoteDbPassword.Text
        End Sub
    End Class
End Namespace
