' Stand-in for the UI library's scheduler (Telerik.Web.UI.RadScheduler): its appointments (the items
' of DataSource, read through the Data*Field names) drawn as a table by start time, each subject a
' link that calls the browser-side function named by OnClientAppointmentClick with an argument that
' gives the appointment's id (DataKeyField) as get_appointment().get_id(). The views, editing and
' time settings are for the browser-side scheduler.
Imports System.Globalization
Imports System.Web
Imports System.Web.UI

Namespace Telerik.Web.UI
    Public Class RadScheduler
        Inherits SkinnedControl

        Public Property DataSource As IEnumerable
        Public Property DataKeyField As String
        Public Property DataStartField As String
        Public Property DataEndField As String
        Public Property DataSubjectField As String
        Public Property SelectedView As SchedulerViewType
        Public Property OnClientAppointmentClick As String
        Public Property AllowEdit As Boolean = True
        Public Property AllowInsert As Boolean = True
        Public Property ShowFullTime As Boolean
        Public Property ShowFooter As Boolean = True
        Public Property ShowAllDayRow As Boolean = True
        Public ReadOnly Property Localization As New SchedulerStrings()
        Public ReadOnly Property TimelineView As New TimelineViewSettings()

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim items As List(Of Object) = If(Me.DataSource Is Nothing, New List(Of Object)(), Me.DataSource.Cast(Of Object)().OrderBy(Function(o) DataBinder.Eval(o, Me.DataStartField)).ToList())
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rsContent")
            writer.RenderBeginTag(HtmlTextWriterTag.Table)
            For Each item As Object In items
                writer.RenderBeginTag(HtmlTextWriterTag.Tr)
                writer.RenderBeginTag(HtmlTextWriterTag.Td)
                writer.WriteEncodedText(Convert.ToDateTime(DataBinder.Eval(item, Me.DataStartField)).ToString("g", CultureInfo.CurrentCulture))
                writer.RenderEndTag()
                writer.RenderBeginTag(HtmlTextWriterTag.Td)
                Dim id As String = HttpUtility.JavaScriptStringEncode(Convert.ToString(DataBinder.Eval(item, Me.DataKeyField), CultureInfo.InvariantCulture))
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rsAptSubject")
                writer.AddAttribute(HtmlTextWriterAttribute.Href, "#" & id)
                If Not String.IsNullOrEmpty(Me.OnClientAppointmentClick) Then
                    writer.AddAttribute(HtmlTextWriterAttribute.Onclick, Me.OnClientAppointmentClick & "(this,{get_appointment:function(){return{get_id:function(){return '" & id & "';}};}});return false;")
                End If
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                writer.WriteEncodedText(Convert.ToString(DataBinder.Eval(item, Me.DataSubjectField), CultureInfo.CurrentCulture))
                writer.RenderEndTag()
                writer.RenderEndTag()
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
        End Sub
    End Class

    Public Enum SchedulerViewType
        DayView
        WeekView
        MonthView
        ResourceView
        TimelineView
        MultiDayView
    End Enum

    Public Class SchedulerStrings
        Public Property ConfirmDeleteText As String
    End Class

    Public Class TimelineViewSettings
        Public Property UserSelectable As Boolean = True
    End Class
End Namespace
