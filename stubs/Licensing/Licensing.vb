' Stand-in for the licensing library (DeployLX.Licensing.v5), which asks a licence server that
' can't be reached from here. It always refuses: Validate throws NoLicenseException, and nothing
' in it can make it grant a licence.

Public Class NoLicenseException
    Inherits Exception
    Public Sub New(message As String)
        MyBase.New(message)
    End Sub
End Class

Public Class LicenseEventArgs
    Inherits EventArgs
End Class

Public Delegate Sub LicenseEventHandler(sender As Object, e As LicenseEventArgs)

Public Class LicenseValidationRequestInfo
    Public Property DontShowForms As Boolean
End Class

Public Class SecureLicense
    Implements IDisposable
    Public ReadOnly Property IsTrial As Boolean

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class

Public NotInheritable Class SecureLicenseManager
    Public Shared Event DelayedValidationComplete As LicenseEventHandler
    Public Shared Event DelayedValidationFailed As LicenseEventHandler

    Private Sub New()
    End Sub

    Public Shared Function Validate(instance As Object, type As Type, info As LicenseValidationRequestInfo) As SecureLicense
        Throw New NoLicenseException("No licence server can be reached, so no licence is granted.")
    End Function
End Class
