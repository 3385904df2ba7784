Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class billingapi_aspx
End Class
End Namespace
