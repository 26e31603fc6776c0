Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_auditing_default_aspx
End Class
End Namespace
