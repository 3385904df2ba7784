Option Strict On
Option Explicit On


Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_taskscheduler_usercontrols_taskstatuspopup_ascx
    Inherits Global.Web.TaskScheduler.TaskStatusPopup1

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/TaskScheduler/UserControls/TaskStatusPopup.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Shadows ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Shadows ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTimer1() As Global.System.Web.UI.Timer
        Dim __ctrl As Global.System.Web.UI.Timer = New Global.System.Web.UI.Timer()
        Me.Timer1 = __ctrl
        __ctrl.ID = "Timer1"
        __ctrl.Interval = 2000
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelTask() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelTask = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelTask"
        __ctrl.Text = "Task:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelTaskName() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelTaskName = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelTaskName"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHyperLinkOpenPopUp() As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.HyperLink = New Global.TCAdmin.SDK.Web.UI.HyperLink()
        Me.HyperLinkOpenPopUp = __ctrl
        __ctrl.SkinID = "HyperLinkCommand"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "HyperLinkOpenPopUp"
        __ctrl.NavigateUrl = "javascript:void OpenNewWindow()"
        __ctrl.Text = "[ New Window ]"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHyperLinkMoreInfo() As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.HyperLink = New Global.TCAdmin.SDK.Web.UI.HyperLink()
        Me.HyperLinkMoreInfo = __ctrl
        __ctrl.SkinID = "HyperLinkCommand"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "HyperLinkMoreInfo"
        __ctrl.NavigateUrl = "javascript:void ShowTaskInfo()"
        __ctrl.Text = "[ Info ]"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelStep() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelStep = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelStep"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelStepName() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelStepName = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelStepName"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelStepCount() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelStepCount = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelStepCount"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelStepAction() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelStepAction = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelStepAction"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelStepProgressPercent() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelStepProgressPercent = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelStepProgressPercent"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlProgressBarStep() As interface_base_usercontrols_progress_progressbar_ascx
        Dim __ctrl As interface_base_usercontrols_progress_progressbar_ascx = New interface_base_usercontrols_progress_progressbar_ascx()
        Me.ProgressBarStep = CType(__ctrl, Global.Web.Base.ProgressBar)
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "ProgressBarStep"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelStepProgress() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelStepProgress = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelStepProgress"
        Dim progressBar As interface_base_usercontrols_progress_progressbar_ascx
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        progressBar = Me.__BuildControlProgressBarStep()
        __parser.AddParsedSubObject(progressBar)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMessage1() As Global.TCAdmin.SDK.Web.UI.Message
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Message = New Global.TCAdmin.SDK.Web.UI.Message()
        Me.Message1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Message1"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonStart() As Global.TCAdmin.SDK.Web.UI.Button
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Button = New Global.TCAdmin.SDK.Web.UI.Button()
        Me.ButtonStart = __ctrl
        __ctrl.SkinID = "OKButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ButtonStart"
        __ctrl.Text = "Start"
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonCancel() As Global.TCAdmin.SDK.Web.UI.Button
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Button = New Global.TCAdmin.SDK.Web.UI.Button()
        Me.ButtonCancel = __ctrl
        __ctrl.SkinID = "CancelButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ButtonCancel"
        __ctrl.Text = "Cancel"
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelButtons() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelButtons = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelButtons"
        Dim buttonStartCtrl As Global.TCAdmin.SDK.Web.UI.Button = Me.__BuildControlButtonStart()
        Dim buttonCancelCtrl As Global.TCAdmin.SDK.Web.UI.Button
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(buttonStartCtrl)
        buttonCancelCtrl = Me.__BuildControlButtonCancel()
        __parser.AddParsedSubObject(buttonCancelCtrl)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHiddenFieldXmlHttpStatus() As Global.TCAdmin.SDK.Web.UI.HiddenField
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.HiddenField = New Global.TCAdmin.SDK.Web.UI.HiddenField()
        Me.HiddenFieldXmlHttpStatus = __ctrl
        __ctrl.ID = "HiddenFieldXmlHttpStatus"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHiddenFieldInitialStatus() As Global.TCAdmin.SDK.Web.UI.HiddenField
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.HiddenField = New Global.TCAdmin.SDK.Web.UI.HiddenField()
        Me.HiddenFieldInitialStatus = __ctrl
        __ctrl.ID = "HiddenFieldInitialStatus"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlXmlHttpPanel1() As Global.TCAdmin.SDK.Web.UI.XmlHttpPanel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.XmlHttpPanel = New Global.TCAdmin.SDK.Web.UI.XmlHttpPanel()
        Me.XmlHttpPanel1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "XmlHttpPanel1"
        __ctrl.EnableClientScriptEvaluation = True
        __ctrl.OnClientResponseEnded = "ResponseReceived"
        Dim labelTaskCtrl As Global.TCAdmin.SDK.Web.UI.Label
        Dim panelStepProgressCtrl As Global.TCAdmin.SDK.Web.UI.Panel
        Dim message1Ctrl As Global.TCAdmin.SDK.Web.UI.Message
        Dim panelButtonsCtrl As Global.TCAdmin.SDK.Web.UI.Panel
        Dim hiddenFieldXmlHttpStatusCtrl As Global.TCAdmin.SDK.Web.UI.HiddenField
        Dim hiddenFieldInitialStatusCtrl As Global.TCAdmin.SDK.Web.UI.HiddenField
        Dim labelTaskNameCtrl As Global.TCAdmin.SDK.Web.UI.Label
        Dim hyperLinkOpenPopUpCtrl As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim hyperLinkMoreInfoCtrl As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim labelStepCtrl As Global.TCAdmin.SDK.Web.UI.Label
        Dim labelStepNameCtrl As Global.TCAdmin.SDK.Web.UI.Label
        Dim labelStepCountCtrl As Global.TCAdmin.SDK.Web.UI.Label
        Dim labelStepActionCtrl As Global.TCAdmin.SDK.Web.UI.Label
        Dim labelStepProgressPercentCtrl As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(359, 466, True))
        labelTaskCtrl = Me.__BuildControlLabelTask()
        __parser.AddParsedSubObject(labelTaskCtrl)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        labelTaskNameCtrl = Me.__BuildControlLabelTaskName()
        __parser.AddParsedSubObject(labelTaskNameCtrl)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""white-space:nowrap;padding-left:3px;"" class=""Top"" align=""right"">" & vbCrLf & "                            "))
        hyperLinkOpenPopUpCtrl = Me.__BuildControlHyperLinkOpenPopUp()
        __parser.AddParsedSubObject(hyperLinkOpenPopUpCtrl)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;" & vbCrLf & "                            "))
        hyperLinkMoreInfoCtrl = Me.__BuildControlHyperLinkMoreInfo()
        __parser.AddParsedSubObject(hyperLinkMoreInfoCtrl)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldValue NoWrap"" colspan=""2"">" & vbCrLf & "                "))
        labelStepCtrl = Me.__BuildControlLabelStep()
        __parser.AddParsedSubObject(labelStepCtrl)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))
        labelStepNameCtrl = Me.__BuildControlLabelStepName()
        __parser.AddParsedSubObject(labelStepNameCtrl)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))
        labelStepCountCtrl = Me.__BuildControlLabelStepCount()
        __parser.AddParsedSubObject(labelStepCountCtrl)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
        labelStepActionCtrl = Me.__BuildControlLabelStepAction()
        __parser.AddParsedSubObject(labelStepActionCtrl)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
        labelStepProgressPercentCtrl = Me.__BuildControlLabelStepProgressPercent()
        __parser.AddParsedSubObject(labelStepProgressPercentCtrl)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td colspan=""2"" align=""center"">" & vbCrLf & "                "))
        panelStepProgressCtrl = Me.__BuildControlPanelStepProgress()
        __parser.AddParsedSubObject(panelStepProgressCtrl)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer Centered"" colspan=""2"">" & vbCrLf & "                "))
        message1Ctrl = Me.__BuildControlMessage1()
        __parser.AddParsedSubObject(message1Ctrl)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""Centered"" colspan=""2"">" & vbCrLf & "                "))
        panelButtonsCtrl = Me.__BuildControlPanelButtons()
        __parser.AddParsedSubObject(panelButtonsCtrl)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    </table>" & vbCrLf & "    "))
        hiddenFieldXmlHttpStatusCtrl = Me.__BuildControlHiddenFieldXmlHttpStatus()
        __parser.AddParsedSubObject(hiddenFieldXmlHttpStatusCtrl)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        hiddenFieldInitialStatusCtrl = Me.__BuildControlHiddenFieldInitialStatus()
        __parser.AddParsedSubObject(hiddenFieldInitialStatusCtrl)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptBlock1() As Global.Telerik.Web.UI.RadScriptBlock
        Dim __ctrl As Global.Telerik.Web.UI.RadScriptBlock = New Global.Telerik.Web.UI.RadScriptBlock()
        Me.RadScriptBlock1 = __ctrl
        __ctrl.ID = "RadScriptBlock1"
        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__RenderRadScriptBlock1))
        Return __ctrl
    End Function

    Private Sub __RenderRadScriptBlock1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function OpenNewWindow() {" & vbCrLf & "        TCAdmin.TaskManager.showTaskPopUp(")
        Dim taskIdValue As String = Me.Request.QueryString("taskid")
        Dim taskIdNumber As Long
        If Long.TryParse(taskIdValue, Global.System.Globalization.NumberStyles.Integer, Global.System.Globalization.CultureInfo.InvariantCulture, taskIdNumber) Then
            __w.Write(taskIdNumber.ToString(Global.System.Globalization.CultureInfo.InvariantCulture))
        Else
            __w.Write(Global.System.Web.HttpUtility.JavaScriptStringEncode(taskIdValue, True))
        End If
        Me.WriteUTF8ResourceString(__w, 825, 328, True)
        __w.Write(Me.Message_TaskStatus)
        Me.WriteUTF8ResourceString(__w, 1153, 259, True)
        __w.Write(Me.HiddenFieldXmlHttpStatus.ClientID)
        __w.Write("').value;" & vbCrLf & "        values[""HiddenFieldInitialStatus""]=$get('")
        __w.Write(Me.HiddenFieldInitialStatus.ClientID)
        __w.Write("').value;" & vbCrLf & "        var serialized = Sys.Serialization.JavaScriptSerializer.serialize(values);" & vbCrLf & "        $find('")
        __w.Write(Me.XmlHttpPanel1.ClientID)
        __w.Write("').set_value(serialized);" & vbCrLf & "    }" & vbCrLf & "        " & vbCrLf & "    function Start(){" & vbCrLf & "        if (!DisableOnSubmit($get('")
        __w.Write(Me.ButtonStart.ClientID)
        __w.Write("'), null)) {" & vbCrLf & "            return;" & vbCrLf & "        }" & vbCrLf & "        StopTimer();" & vbCrLf & "        window.commandSent=true;" & vbCrLf & "        var values = new Object();" & vbCrLf & "        values[""Action""]=""Start"";" & vbCrLf & "        values[""HiddenFieldXmlHttpStatus""]=$get('")
        __w.Write(Me.HiddenFieldXmlHttpStatus.ClientID)
        __w.Write("').value;" & vbCrLf & "        values[""HiddenFieldInitialStatus""]=$get('")
        __w.Write(Me.HiddenFieldInitialStatus.ClientID)
        __w.Write("').value;" & vbCrLf & "        var serialized = Sys.Serialization.JavaScriptSerializer.serialize(values);" & vbCrLf & "        $find('")
        __w.Write(Me.XmlHttpPanel1.ClientID)
        __w.Write("').set_value(serialized);" & vbCrLf & "    }" & vbCrLf & "        " & vbCrLf & "    function Cancel(){" & vbCrLf & "        if (!DisableOnSubmit($get('")
        __w.Write(Me.ButtonCancel.ClientID)
        __w.Write("'), null)) {" & vbCrLf & "            return;" & vbCrLf & "        }" & vbCrLf & "        StopTimer();" & vbCrLf & "        window.commandSent=true;" & vbCrLf & "            " & vbCrLf & "        var values = new Object();" & vbCrLf & "        values[""Action""]=""Cancel"";" & vbCrLf & "        values[""HiddenFieldXmlHttpStatus""]=$get('")
        __w.Write(Me.HiddenFieldXmlHttpStatus.ClientID)
        __w.Write("').value;" & vbCrLf & "        values[""HiddenFieldInitialStatus""]=$get('")
        __w.Write(Me.HiddenFieldInitialStatus.ClientID)
        __w.Write("').value;" & vbCrLf & "        var serialized = Sys.Serialization.JavaScriptSerializer.serialize(values);" & vbCrLf & "        $find('")
        __w.Write(Me.XmlHttpPanel1.ClientID)
        __w.Write("').set_value(serialized);" & vbCrLf & "    }" & vbCrLf & "        " & vbCrLf & "    function ResponseReceived(){" & vbCrLf & "        switch($get('")
        __w.Write(Me.HiddenFieldXmlHttpStatus.ClientID)
        __w.Write("').value)" & vbCrLf & "        {" & vbCrLf & "            case ""Canceling"":" & vbCrLf & "                var bt = $get('")
        __w.Write(Me.ButtonCancel.ClientID)
        __w.Write("');" & vbCrLf & "                if(bt)" & vbCrLf & "                    DisableOnSubmit(bt,null )" & vbCrLf & "                break;" & vbCrLf & "            case ""Starting"":" & vbCrLf & "                var bt = $get('")
        __w.Write(Me.ButtonStart.ClientID)
        Me.WriteUTF8ResourceString(__w, 1412, 266, True)
        __w.Write(Me.Message_TaskInfo)
        __w.Write(""", """)
        __w.Write(Me.Message_TaskInfoHtml)
        __w.Write(""");" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_taskscheduler_usercontrols_taskstatuspopup_ascx)
        Dim timer1Ctrl As Global.System.Web.UI.Timer
        Dim xmlHttpPanel1Ctrl As Global.TCAdmin.SDK.Web.UI.XmlHttpPanel
        Dim radScriptBlock1Ctrl As Global.Telerik.Web.UI.RadScriptBlock
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"">        DisableModal = true;</script>" & vbCrLf))
        timer1Ctrl = Me.__BuildControlTimer1()
        __parser.AddParsedSubObject(timer1Ctrl)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<center>" & vbCrLf))
        xmlHttpPanel1Ctrl = Me.__BuildControlXmlHttpPanel1()
        __parser.AddParsedSubObject(xmlHttpPanel1Ctrl)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</center>" & vbCrLf))
        radScriptBlock1Ctrl = Me.__BuildControlRadScriptBlock1()
        __parser.AddParsedSubObject(radScriptBlock1Ctrl)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
