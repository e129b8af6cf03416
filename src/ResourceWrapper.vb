''' <summary>
''' Exposes three objects from the Resources namespace through read-only instance properties backed
''' by Shared fields. Each field is created once, when the class is first initialized, so every
''' ResourceWrapper instance returns the same three objects and constructing a wrapper creates none
''' of them.
''' </summary>
Public Class ResourceWrapper
    Private Shared _AuthenticatedLicenseInstallForm As New Resources.AuthenticatedLicenseInstallForm
    Public ReadOnly Property AuthenticatedLicenseInstallForm() As Resources.AuthenticatedLicenseInstallForm
        
        Get
            Return _AuthenticatedLicenseInstallForm
        End Get

    End Property

    Private Shared _EncryptedLicenseInstallForm As New Resources.EncryptedLicenseInstallForm
    Public ReadOnly Property EncryptedLicenseInstallForm() As Resources.EncryptedLicenseInstallForm
        Get
            Return _EncryptedLicenseInstallForm
        End Get

    End Property

    Private Shared _EvaluationDialog As New Resources.EvaluationDialog
    Public ReadOnly Property EvaluationDialog() As Resources.EvaluationDialog
        Get
            Return _EvaluationDialog
        End Get

    End Property
End Class
