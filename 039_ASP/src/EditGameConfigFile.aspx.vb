' Serves ~/Interface/GameHosting/EditGameConfigFile.aspx on top of
' Web.GameHosting.EditGameConfigFile, placing one GameConfigFileDetails user control in the master
' page's ContentPlaceHolderMain. The first constructor reads the string resource and the
' dependency list into shared fields. FrameworkInitialize then attaches that resource, builds the
' tree and registers the dependencies for each instance, so it relies on those fields already
' being filled.
Namespace ASP

    ''' <summary>
    ''' Implementing IReadOnlySessionState as well gives the request session state in read-only
    ''' mode: values can be read, but changes made during the request are not saved.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()> _
    Public Class interface_gamehosting_editgameconfigfile_aspx
        Inherits Web.GameHosting.EditGameConfigFile
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Shared by all instances and set only after the two fields below, so later constructors
        ''' skip the one-time reads.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/EditGameConfigFile.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' Upper bound 6 means seven entries, 0 to 6: the page, its master page and five
                ' user controls.
                Dim dependencies(6) As String
                dependencies(0) = "~/Interface/GameHosting/EditGameConfigFile.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/ObjectSelection/Variables.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/RecordInformation.ascx"
                dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(6) = "~/Interface/GameHosting/UserControls/GameConfigFileDetails.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' Runs on every construction, outside the one-time block; ScriptTimeout counts
            ' seconds, so 30,000,000 is about 347 days.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' False turns off binding of page events by method name, so handlers in the base class
        ''' must be attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overloads ReadOnly Property ApplicationInstance() As Global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, Global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlGameConfigFileDetails1() As interface_gamehosting_usercontrols_gameconfigfiledetails_ascx
            Dim ctrl As interface_gamehosting_usercontrols_gameconfigfiledetails_ascx = New interface_gamehosting_usercontrols_gameconfigfiledetails_ascx()
            Me.GameConfigFileDetails1 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "GameConfigFileDetails1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim details As interface_gamehosting_usercontrols_gameconfigfiledetails_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            details = Me.__BuildControlGameConfigFileDetails1()
            parser.AddParsedSubObject(details)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_editgameconfigfile_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            __ctrl.PageId = 7
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' The builder runs __BuildControlContent1 only when the master page instantiates
            ' ContentPlaceHolderMain; GameConfigFileDetails1 stays unset until then.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub FrameworkInitialize()
            ' Order matters: base set-up, then the string resource read in the constructor, then
            ' the tree, then the dependencies.
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function GetTypeHashCode() As Integer
            ' Fixed value ASP.NET mixes into view-state validation for this page type; changing it
            ' makes state posted from earlier renderings fail to load.
            Return 1499324109
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
