Imports System.Globalization
Imports System.Web.UI.HtmlControls
Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the record information rows (~/Interface/Base/UserControls/RecordInformation.ascx)
    ''' of an edit page: the record's notes, and who created and last changed it and when (the rows
    ''' of what the record has stay hidden). The page shows a record with LoadRecordInformation and,
    ''' before it saves it, takes the notes back with SaveRecordInformation.
    ''' </summary>
    Public Class RecordInformation
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TRNotes As HtmlTableRow
        Protected WithEvents TDNotes As HtmlTableCell
        Protected WithEvents LabelNotes As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxNotes As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRCreatedOn As HtmlTableRow
        Protected WithEvents LabelCreatedOn As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PanelCreateDate As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelCreatedOnDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRCreatedBy As HtmlTableRow
        Protected WithEvents LabelCreatedBy As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PanelCreatedBy As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelCreatedByDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRModifiedOn As HtmlTableRow
        Protected WithEvents LabelModifiedOn As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PanelModifiedOn As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelModifiedOnDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRModifiedBy As HtmlTableRow
        Protected WithEvents LabelModifiedBy As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PanelModifiedBy As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelModifiedByDisplay As TCAdmin.SDK.Web.UI.Label

        ''' <summary>Shows the record's notes and its creation and last change.</summary>
        Public Sub LoadRecordInformation(record As ObjectBase)
            TextBoxNotes.Text = record.Notes
            ShowDate(TRCreatedOn, LabelCreatedOnDisplay, record.CreatedOn)
            ShowUser(TRCreatedBy, LabelCreatedByDisplay, record.CreatedBy)
            ShowDate(TRModifiedOn, LabelModifiedOnDisplay, record.ModifiedOn)
            ShowUser(TRModifiedBy, LabelModifiedByDisplay, record.ModifiedBy)
        End Sub

        ''' <summary>Puts the notes entered into the record; the page saves it.</summary>
        Public Sub SaveRecordInformation(record As ObjectBase)
            record.Notes = TextBoxNotes.Text
        End Sub

        Private Shared Sub ShowDate(row As HtmlTableRow, label As TCAdmin.SDK.Web.UI.Label, value As Date)
            row.Visible = value <> Date.MinValue
            label.Text = If(row.Visible, value.ToLocalTime().ToString("g", CultureInfo.CurrentCulture), String.Empty)
        End Sub

        ''' <summary>The user's name; a user since deleted shows as its id.</summary>
        Private Shared Sub ShowUser(row As HtmlTableRow, label As TCAdmin.SDK.Web.UI.Label, userId As Integer)
            row.Visible = userId <> 0
            Dim user As User = If(row.Visible, ObjectBase.GetById(Of User)(userId), Nothing)
            label.Text = If(user IsNot Nothing, user.UserName, If(row.Visible, "#" & userId, String.Empty))
        End Sub
    End Class
End Namespace
