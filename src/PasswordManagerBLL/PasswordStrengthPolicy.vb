Namespace Passwordstate

    ''' <summary>Password strength policies in [PasswordStrengthPolicies].</summary>
    Public Class PasswordStrengthPolicy

        ''' <summary>The policy's row: minimum character counts, preferred length, weightings, compliance level.</summary>
        Public Shared Function QueryPasswordStrengthPolicy(ByVal PasswordStrengthPolicyID As Integer) As DataTable
            Return QueryTable("SELECT * FROM [PasswordStrengthPolicies] WHERE [PasswordStrengthPolicyID] = @ID", "@ID", PasswordStrengthPolicyID)
        End Function

    End Class

End Namespace
