' The reset portal's licence check, through the same verification as the main licence check.
Namespace PasswordResetPortal

    Public Class License

        ' How many of the reset portal's licence keys verify.
        Public Shared Function ValidateLicenseKey() As Integer
            Return Passwordstate.License.VerifiedLicenseExpiries("ResetPortal").Count
        End Function

    End Class

End Namespace
