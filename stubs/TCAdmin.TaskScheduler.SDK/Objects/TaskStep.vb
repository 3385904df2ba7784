' Stand-in for the task scheduler SDK's task step (TCAdmin.TaskScheduler.SDK.Objects.TaskStep): one
' piece of a task's work (its kind: ActionType, on a server, with its arguments), kept in the object
' store with its status, progress and log. The log keeps a line a message with its time; the debug
' log adds the details of errors.
Imports System.Globalization
Imports System.Web
Imports TCAdmin.TaskScheduler.SDK.Resources.Objects

Namespace TCAdmin.TaskScheduler.SDK.Objects
    Public Class TaskStep
        Inherits TCAdmin.SDK.Objects.ObjectBase

        Public Property TaskId As Integer
            Get
                Return CInt(If(GetValue("TaskId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("TaskId", value)
            End Set
        End Property

        Public Property StepNumber As Integer
            Get
                Return CInt(If(GetValue("StepNumber"), "0"))
            End Get
            Set(value As Integer)
                SetValue("StepNumber", value)
            End Set
        End Property

        Public Property Name As String
            Get
                Return GetValue("Name")
            End Get
            Set(value As String)
                SetValue("Name", value)
            End Set
        End Property

        Public Property ActionType As String
            Get
                Return GetValue("ActionType")
            End Get
            Set(value As String)
                SetValue("ActionType", value)
            End Set
        End Property

        Public Property ServerId As Integer
            Get
                Return CInt(If(GetValue("ServerId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("ServerId", value)
            End Set
        End Property

        Public Property Arguments As String
            Get
                Return GetValue("Arguments")
            End Get
            Set(value As String)
                SetValue("Arguments", value)
            End Set
        End Property

        Public Property Status As TaskStatus
            Get
                Return CType(CInt(If(GetValue("Status"), "0")), TaskStatus)
            End Get
            Set(value As TaskStatus)
                SetValue("Status", CInt(value))
            End Set
        End Property

        ''' <summary>Percent done, 0 to 100.</summary>
        Public Property Progress As Integer
            Get
                Return CInt(If(GetValue("Progress"), "0"))
            End Get
            Set(value As Integer)
                SetValue("Progress", Math.Max(0, Math.Min(100, value)))
            End Set
        End Property

        ''' <summary>What the step is doing now (its last log message).</summary>
        Public ReadOnly Property CurrentAction As String
            Get
                Return If(GetValue("CurrentAction"), String.Empty)
            End Get
        End Property

        Public ReadOnly Property Log As String
            Get
                Return If(GetValue("Log"), String.Empty)
            End Get
        End Property

        Public ReadOnly Property DebugLog As String
            Get
                Return If(GetValue("DebugLog"), String.Empty)
            End Get
        End Property

        ''' <summary>Adds a message to the log (and details to the debug log), with the time, and saves the step.</summary>
        Public Sub AppendLog(message As String, Optional debugDetails As String = Nothing)
            Dim line As String = Date.UtcNow.ToString("o", CultureInfo.InvariantCulture) & " " & message & vbLf
            SetValue("Log", Me.Log & line)
            SetValue("DebugLog", Me.DebugLog & line & If(debugDetails Is Nothing, String.Empty, Date.UtcNow.ToString("o", CultureInfo.InvariantCulture) & " " & debugDetails & vbLf))
            SetValue("CurrentAction", message)
            Me.Save()
        End Sub

        Public ReadOnly Property LogHtmlWithDate As String
            Get
                Return ToHtml(Me.Log)
            End Get
        End Property

        Public ReadOnly Property DebugLogHtmlWithDate As String
            Get
                Return ToHtml(Me.DebugLog)
            End Get
        End Property

        ''' <summary>Each line as "[local time] message", encoded, a line each.</summary>
        Private Shared Function ToHtml(log As String) As String
            Dim html As New Text.StringBuilder()
            For Each line As String In log.Split(New Char() {ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
                Dim parts As String() = line.Split(New Char() {" "c}, 2)
                Dim time As Date
                If Date.TryParse(parts(0), CultureInfo.InvariantCulture, DateTimeStyles.RoundtripKind, time) Then parts(0) = "[" & time.ToLocalTime().ToString("G", CultureInfo.CurrentCulture) & "]"
                html.Append(HttpUtility.HtmlEncode(String.Join(" ", parts))).Append("<br />")
            Next
            Return html.ToString()
        End Function
    End Class
End Namespace
