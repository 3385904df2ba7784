Imports System.Xml
Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the languages list (~/Interface/Base/UserControls/Languages.ascx): the
    ''' languages in the grid, and the import of a language file: an XML file
    ''' &lt;Language Name="..." Culture="..."&gt; holding &lt;Translation Key="..."&gt;text&lt;/Translation&gt;
    ''' elements. A language of that name is updated only when "Update if exists" is ticked.
    ''' </summary>
    Public Class Languages1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents Grid1 As Global.Web.Base.Grid
        Protected WithEvents PanelImport As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelFile As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents FileUploadLanguage As System.Web.UI.WebControls.FileUpload
        Protected WithEvents CheckBoxUpdateifExists As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LinkButtonImport As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents HyperLinkCancel As TCAdmin.SDK.Web.UI.HyperLink

        ''' <summary>
        ''' Sets up a translation form of the language: its name shown, no Delete, Cancel back to the
        ''' language; without a language the form is hidden.
        ''' </summary>
        Public Shared Sub ShowTranslatedLanguage(language As Language, container As System.Web.UI.Control, languageLabel As TCAdmin.SDK.Web.UI.Label, toolBar As TabToolBar)
            If language Is Nothing Then
                container.Visible = False
                Return
            End If
            languageLabel.Text = language.Name
            toolBar.ButtonDelete.Visible = False
            toolBar.ButtonCancel.NavigateUrl = "~/Interface/Base/EditLanguage.aspx?langid=" & language.Id
        End Sub

        Private Sub LinkButtonImport_Click(sender As Object, e As EventArgs) Handles LinkButtonImport.Click
            Dim toolBar As TabToolBar = DirectCast(Me.Grid1.FindControl("TabToolBar1"), TabToolBar)
            If Not Me.FileUploadLanguage.HasFile Then
                toolBar.ShowError("Select the language file to import.")
                Return
            End If
            Dim file As New XmlDocument() With {.XmlResolver = Nothing}
            Try
                file.Load(Me.FileUploadLanguage.FileContent)
            Catch ex As XmlException
                toolBar.ShowError("The file is not a language file.")
                Return
            End Try
            Dim root As XmlElement = file.DocumentElement
            Dim name As String = root.GetAttribute("Name").Trim()
            If root.Name <> "Language" OrElse name.Length = 0 Then
                toolBar.ShowError("The file is not a language file.")
                Return
            End If
            Dim language As Language = Language.GetLanguages().Find(Function(l) String.Equals(l.Name, name, StringComparison.OrdinalIgnoreCase))
            If language IsNot Nothing AndAlso Not Me.CheckBoxUpdateifExists.Checked Then
                toolBar.ShowError("The language " & name & " already exists.")
                Return
            End If
            If language Is Nothing Then language = New Language With {.Name = name}
            If root.HasAttribute("Culture") Then language.Culture = root.GetAttribute("Culture")
            language.Save()
            For Each text As XmlElement In root.SelectNodes("Translation")
                Translation.SetText(language.Id, text.GetAttribute("Key"), text.InnerText)
            Next
            toolBar.ShowInformation("The language " & name & " has been imported.")
        End Sub
    End Class
End Namespace
