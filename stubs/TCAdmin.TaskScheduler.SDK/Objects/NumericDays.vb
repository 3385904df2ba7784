' Stand-in for the task scheduler SDK's days of the month (TCAdmin.TaskScheduler.SDK.Objects.NumericDays):
' the days a monthly trigger runs on, as flags (Day1 is the month's first day).
Namespace TCAdmin.TaskScheduler.SDK.Objects
    <Flags>
    Public Enum NumericDays As Long
        None = 0
        Day1 = 1L
        Day2 = 2L
        Day3 = 4L
        Day4 = 8L
        Day5 = 16L
        Day6 = 32L
        Day7 = 64L
        Day8 = 128L
        Day9 = 256L
        Day10 = 512L
        Day11 = 1024L
        Day12 = 2048L
        Day13 = 4096L
        Day14 = 8192L
        Day15 = 16384L
        Day16 = 32768L
        Day17 = 65536L
        Day18 = 131072L
        Day19 = 262144L
        Day20 = 524288L
        Day21 = 1048576L
        Day22 = 2097152L
        Day23 = 4194304L
        Day24 = 8388608L
        Day25 = 16777216L
        Day26 = 33554432L
        Day27 = 67108864L
        Day28 = 134217728L
        Day29 = 268435456L
        Day30 = 536870912L
        Day31 = 1073741824L
    End Enum
End Namespace
