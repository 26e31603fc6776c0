''' <summary>The setting the API's RandomPassword (linked into this project) reads.</summary>
Partial Public Class SystemSettings

    Public Shared ReadOnly Property PasswordGenComplianceRetries As Short
        Get
            Return CShort(SystemSetting.Settings()("PasswordGenComplianceRetries"))
        End Get
    End Property

End Class
