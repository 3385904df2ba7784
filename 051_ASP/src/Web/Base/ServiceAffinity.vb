Imports System.Web.UI.WebControls

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the core picker (~/Interface/Base/UserControls/ObjectSelection/ServiceAffinity.ascx,
    ''' whose markup is empty): a check box for each processor core of this machine. Value lists the
    ''' ticked cores, e.g. "0,2"; empty when none is ticked (no affinity: all cores).
    ''' </summary>
    Public Class ServiceAffinity
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Private ReadOnly _cores As New CheckBoxList With {.ID = "CheckBoxListCores", .RepeatDirection = RepeatDirection.Horizontal, .RepeatLayout = RepeatLayout.Flow}

        Public Property Value As String
            Get
                Return String.Join(",", _cores.Items.Cast(Of ListItem)().Where(Function(i) i.Selected).Select(Function(i) i.Value))
            End Get
            Set(value As String)
                Dim chosen As String() = If(value, String.Empty).Split(","c)
                For Each item As ListItem In _cores.Items
                    item.Selected = chosen.Contains(item.Value)
                Next
            End Set
        End Property

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            For core As Integer = 0 To Environment.ProcessorCount - 1
                _cores.Items.Add(New ListItem("Core " & core, core.ToString()))
            Next
            Me.Controls.Add(_cores)
        End Sub
    End Class
End Namespace
