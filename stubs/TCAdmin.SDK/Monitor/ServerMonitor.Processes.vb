' The monitor stand-in's view of a process it runs on this machine (see ServerMonitor.vb): its memory
' and its processor use, read from /proc. A process that is not running uses none.
Imports System.IO

Namespace TCAdmin.SDK
    Partial Public Class ServerMonitor
        ''' <summary>The memory the process holds (its resident set), in bytes; 0 when it is not running.</summary>
        Public Function GetProcessMemory(processId As Integer) As Long
            If Not IsProcessRunning(processId) Then Return 0
            Dim line As String = ReadProc(processId & "/status").Split(ControlChars.Lf).FirstOrDefault(Function(l) l.StartsWith("VmRSS:"))
            Return If(line Is Nothing, 0, Long.Parse(line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)(1)) * 1024)
        End Function

        ''' <summary>The memory of this machine, in bytes.</summary>
        Public Function GetTotalMemory() As Long
            Dim line As String = ReadProc("meminfo").Split(ControlChars.Lf).First(Function(l) l.StartsWith("MemTotal:"))
            Return Long.Parse(line.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)(1)) * 1024
        End Function

        ''' <summary>The share of one processor the process has used since it started, in percent; 0 when it is not running.</summary>
        Public Function GetProcessCpu(processId As Integer) As Double
            If Not IsProcessRunning(processId) Then Return 0
            Dim stat As String = ReadProc(processId & "/stat")
            ' The fields after the program's name (in parentheses): utime, stime and starttime are the 12th, 13th and 20th of them, in clock ticks.
            Dim fields As String() = stat.Substring(stat.LastIndexOf(")"c) + 2).Split(" "c)
            Dim ticks As Double = 100
            Dim used As Double = (Double.Parse(fields(11)) + Double.Parse(fields(12))) / ticks
            Dim running As Double = Double.Parse(ReadProc("uptime").Split(" "c)(0), Globalization.CultureInfo.InvariantCulture) - Double.Parse(fields(19)) / ticks
            Return If(running <= 0, 0, Math.Min(100 * Environment.ProcessorCount, 100 * used / running))
        End Function

        Private Shared Function ReadProc(name As String) As String
            Return File.ReadAllText("/proc/" & name)
        End Function
    End Class
End Namespace
