Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class default_aspx
End Class
End Namespace
