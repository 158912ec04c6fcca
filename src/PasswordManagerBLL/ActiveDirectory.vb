Namespace Passwordstate

    ''' <summary>The Active Directory domains in [ADDomains].</summary>
    Public Class ActiveDirectory

        Private Const DomainColumns As String = "SELECT [ADDomainID], [ADDomainNetBIOS], [FQDN], [ADDomainLDAP], [LDAP], [PrivilegedAccountID], [SiteID] FROM [ADDomains] "

        ''' <summary>The domain whose fully qualified name matches, without regard to case.</summary>
        Public Shared Function QueryADDomainByFQDN(ByVal FQDN As String) As DataTable
            Return QueryTable(DomainColumns & "WHERE LOWER([FQDN]) = LOWER(@FQDN)", "@FQDN", FQDN)
        End Function

        ''' <summary>The domain whose NetBIOS name matches, without regard to case.</summary>
        Public Shared Function QueryADDomainByNetBIOSName(ByVal NetBIOSName As String) As DataTable
            Return QueryTable(DomainColumns & "WHERE LOWER([ADDomainNetBIOS]) = LOWER(@NetBIOS)", "@NetBIOS", NetBIOSName)
        End Function

        ''' <summary>Every domain as the Domain/Host box lists it: columns ID and DomainOrHost (NetBIOS name).</summary>
        Public Shared Function QueryADDomainsForPasswordScreens() As DataTable
            Return QueryTable("SELECT [ADDomainID] AS [ID], [ADDomainNetBIOS] AS [DomainOrHost] FROM [ADDomains] ORDER BY [ADDomainNetBIOS]")
        End Function

    End Class

End Namespace
