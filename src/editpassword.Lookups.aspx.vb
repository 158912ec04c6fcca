' Loads the lookup data and settings that the password edit page needs, and keeps most of them in
' session state for other page code. QueryPasswordListOptions copies the password list's access
' settings into the session, and QueryPasswordStrengthPolicy does the same for a strength policy.
' QueryPasswordGenerators, QueryPrivilegedAccounts and QueryValidationScripts fill RadComboBox
' controls from query results. The generator combo preselects the row whose ID matches
' Session("PasswordGeneratorID"), so QueryPasswordListOptions must run first for any generator to
' be selected. MaskPassword and sanitizeScripts are helpers that build an asterisk mask and strip
' script elements from HTML.
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.DirectoryServices
Imports System.Reflection
Imports System.Text.RegularExpressions

Partial Class passwords_Shared_editpassword
    Inherits Page

    Sub QueryPasswordGenerators()

        Dim dt As DataTable = New DataTable
        dt = Passwordstate.PasswordGenerator.QueryPasswordGenerators("")

        ' An empty result records the page and method in Session("FunctionCall") and redirects.
        ' Passing False to Redirect does not end the response, so the code after this If still
        ' runs.
        If dt.Rows.Count = 0 Then

            HttpContext.Current.Session("FunctionCall") = "Page = " & Me.Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString()
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            FillRadComboBox(PasswordGeneratorComboBox, dt, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")

        End If

        dt.Dispose()

        ' When the session forces a generator, the list is still filled so the current choice
        ' shows, but the user cannot change it.
        If Session("ForcePasswordGenerator") = True Then
            PasswordGeneratorComboBox.Enabled = False
        End If

    End Sub


    ''' <summary>
    ''' Appends one item per row, using the named columns for text, value and tooltip. It adds a
    ''' leading "My Personal Generator Options" item (value "0") only to the generator combos listed
    ''' below.
    ''' </summary>
    Private Sub FillRadComboBox(ByVal radComboBox As RadComboBox, ByVal dataTable As DataTable, ByVal myText As String, ByVal myValue As String, ByVal myToolTip As String)

        If radComboBox.ID = "PasswordGeneratorComboBox" Or radComboBox.ID = "GenField1PasswordGenerator" Or radComboBox.ID = "GenField2PasswordGenerator" Or radComboBox.ID = "GenField3PasswordGenerator" Or
           radComboBox.ID = "GenField4PasswordGenerator" Or radComboBox.ID = "GenField4PasswordGenerator" Or radComboBox.ID = "GenField5PasswordGenerator" Or radComboBox.ID = "GenField6PasswordGenerator" Or radComboBox.ID = "GenField7PasswordGenerator" Or
           radComboBox.ID = "GenField8PasswordGenerator" Or radComboBox.ID = "GenField9PasswordGenerator" Or radComboBox.ID = "GenField10PasswordGenerator" Then

            ' The session value is compared with the string "False", so the personal option
            ' appears only when that setting reads as false.
            If Session("PreventPersonalGenerator") = "False" Then

                Dim item2 As New RadComboBoxItem
                item2.Text = "My Personal Generator Options"
                item2.Value = "0"
                item2.ToolTip = "Allow the user to use their own Password Generator options for this Password List"

                ' The item is still added when generator changes are prevented and a default
                ' generator other than "0" is set, but it is disabled and its tooltip explains
                ' why.
                If Session("PreventGeneratorChange") = "True" And Session("DefaultPasswordGenerator") <> "0" Then
                    item2.Enabled = False
                    item2.ToolTip = "Your Passwordstate Security Administrator(s) have disabled the use of this Password Generator Policy"
                End If

                radComboBox.Items.Add(item2)

            End If

        End If

        Dim i As Int32

        For i = 0 To dataTable.Rows.Count - 1
            Dim item As New RadComboBoxItem(dataTable.Rows(i)(myText).ToString(), dataTable.Rows(i)(myValue))
            item.ToolTip = dataTable.Rows(i)(myToolTip)
            radComboBox.Items.Add(item)
            ' Every row whose value matches Session("PasswordGeneratorID") is marked selected.
            If dataTable.Rows(i)(myValue) = Session("PasswordGeneratorID") Then
                item.Selected = True
            End If
        Next

    End Sub


    ''' <summary>
    ''' Lists the privileged accounts the user can reach that belong to the current site, plus the
    ''' row with ID "0". Accounts the user lacks permission to are skipped, unless one is the
    ''' account already assigned, so an existing assignment stays visible.
    ''' </summary>
    Sub QueryPrivilegedAccounts()


        Dim count As Integer
        Dim dt As DataTable
        Dim CurrentPrivilegedAccountID As String = PrivilegedAccountID.Text

        dt = Passwordstate.PrivilegedAccount.QueryUserAccessToPrivilegedAccounts(Session("UserID"), False, True)

        count = 0

        For Each dr As DataRow In dt.Rows

            ' Rows from other sites are dropped unless their ID is "0".
            If dr("SiteID").ToString() = Session("SiteID") Or dr("PrivilegedAccountID").ToString() = "0" Then

                Dim item As New RadComboBoxItem
                item.Text = dr("Description").ToString()
                item.Value = dr("PrivilegedAccountID")
                item.ToolTip = "UserName = " & dr("UserName").ToString()

                ' UserHasPermissionsToPrivilegedAccountCredential is set only when the assigned
                ' account is found. Otherwise it keeps whatever text it had before.
                If dr("PrivilegedAccountID").ToString() = CurrentPrivilegedAccountID Then
                    UserHasPermissionsToPrivilegedAccountCredential.Text = dr("UserHasPermissions")
                    item.Selected = True
                End If

                If dr("UserHasPermissions").ToString() = "True" Then

                    ' Inserting at count places these items in row order, ahead of any items the
                    ' combo already held. For example, rows A (permitted), B (not permitted,
                    ' assigned) and C (not permitted) give A at 0 and B at 1, and C is left out.
                    PrivilegedAccounts.Items.Insert(count, item)
                    count = count + 1

                ElseIf dr("PrivilegedAccountID").ToString() = CurrentPrivilegedAccountID Then

                    item.Selected = True
                    PrivilegedAccounts.Items.Insert(count, item)
                    count = count + 1

                End If

            End If

        Next

        ' Sorting happens only when something was added, so items end up in ascending text order
        ' rather than query order.
        If count > 0 Then
            PrivilegedAccounts.DataBind()
            PrivilegedAccounts.Sort = RadComboBoxSort.Ascending
            PrivilegedAccounts.SortItems()
        End If

        ' If the user cannot use the assigned account, the combo is disabled so the assignment
        ' cannot be changed from here.
        If UserHasPermissionsToPrivilegedAccountCredential.Text = "False" Then
            PrivilegedAccounts.Enabled = False
        End If

    End Sub


    Sub QueryValidationScripts()

        Dim dt As DataTable = Passwordstate.Script.QueryValidationScripts("", True, False, True)
        Dim count As Integer = 0

        For Each dr As DataRow In dt.Rows

            Dim item As New RadComboBoxItem
            item.Text = dr("ScriptName").ToString()
            item.Value = dr("ScriptID")
            item.ToolTip = dr("ScriptDescription").ToString()
            ' Uses the same insert-then-sort pattern as QueryPrivilegedAccounts.
            ValidationScripts.Items.Insert(count, item)
            count = count + 1

        Next

        If count > 0 Then
            ValidationScripts.DataBind()
            ValidationScripts.Sort = RadComboBoxSort.Ascending
            ValidationScripts.SortItems()
        End If

    End Sub


    ''' <summary>
    ''' Reads the access row(s) for Session("PasswordListID") and copies each setting into the
    ''' session. With several rows, every session value ends up holding the last row's data.
    ''' </summary>
    Sub QueryPasswordListOptions()

        Dim SecurityGroupsPermissions As String = "G"
        Dim dt As DataTable = New DataTable

        dt = Passwordstate.PasswordList.QueryPasswordListAccess(CStr(Session("PasswordListID")))

        If dt.Rows.Count = 0 Then

            HttpContext.Current.Session("FunctionCall") = "Page = " & Me.Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString()
            Response.Redirect("/error/recordnotfound.aspx", False)

        Else

            For Each dr As DataRow In dt.Rows

                SecurityGroupsPermissions = dr("Permissions")

                ' Guest group details are stored only when the permission is "G" and guests may
                ' create passwords. In every other case they are cleared so values from an earlier
                ' list do not linger.
                If SecurityGroupsPermissions = "G" And Session("GuestCanCreatePasswords") = True Then
                    Session("ApplyGuestPermissions") = True
                    Session("GuestPermissionsSecurityGropID") = dr("SecurityGroupID").ToString()
                    Session("ADSecurityGroup") = dr("ADSecurityGroup").ToString()
                    Session("SecurityGroupName") = dr("SecurityGroupName").ToString()
                Else
                    Session("ApplyGuestPermissions") = False
                    Session("GuestPermissionsSecurityGropID") = Nothing
                    Session("ADSecurityGroup") = Nothing
                    Session("SecurityGroupName") = Nothing
                End If

                Session("PasswordListPermissions") = SecurityGroupsPermissions
                Session("PrivatePasswordList") = dr("PrivatePasswordList").ToString()
                Session("PasswordList") = dr("PasswordList")
                Session("PasswordStrengthPolicyID") = dr("PasswordStrengthPolicyID")
                Session("PasswordGeneratorID") = dr("PasswordGeneratorID").ToString()
                Session("PasswordListCodePage") = dr("CodePage").ToString()
                Session("PreventPasswordReuse") = dr("PreventPasswordReuse").ToString()
                Session("PreventExpiryDateModification") = dr("PreventExpiryDateModification")
                Session("ResetExpiryDate") = dr("ResetExpiryDate")
                Session("PreventBadPasswordUse") = dr("PreventBadPasswordUse")
                Session("ProvideAccessReason") = dr("ProvideAccessReason")
                Session("TreePath") = dr("TreePath").ToString()
                Session("ShowActiveDirectoryActions") = dr("ShowActiveDirectoryActions")
                Session("EnablePasswordResetSchedule") = dr("EnablePasswordResetSchedule")
                Session("PasswordResetSchedule") = dr("PasswordResetSchedule")
                Session("AddDaysToExpiryDate") = dr("AddDaysToExpiryDate")

                ' Users with "A" permission never have passwords hidden, whatever the list's
                ' HidePasswords setting says.
                If SecurityGroupsPermissions <> "A" Then
                    Session("HidePasswords") = dr("HidePasswords")
                Else
                    Session("HidePasswords") = False
                End If

                Session("PasswordListEnabledForReset") = dr("PasswordResetEnabled")

            Next

        End If

        dt.Dispose()

    End Sub


    ''' <summary>
    ''' Copies the given policy's character minimums, preferred length, weightings and compliance
    ''' flags into the session. An unknown ID leads to the record-not-found redirect.
    ''' </summary>
    Sub QueryPasswordStrengthPolicy(PasswordStrengthPolicyID As Integer)

        Dim PasswordStrengthCompliance As String = ""

        Dim dt As DataTable = New DataTable
        dt = Passwordstate.PasswordStrengthPolicy.QueryPasswordStrengthPolicy(PasswordStrengthPolicyID)

        If dt.Rows.Count = 0 Then

            HttpContext.Current.Session("FunctionCall") = "Page = " & Me.Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString()
            Response.Redirect("/error/recordnotfound.aspx", False)

        Else

            For Each dr As DataRow In dt.Rows

                Session("MinimumLowerCaseCharacters") = dr("MinimumLowerCaseCharacters")
                Session("MinimumUpperCaseCharacters") = dr("MinimumUpperCaseCharacters")
                Session("MinimumNumericCharacters") = dr("MinimumNumericCharacters")
                Session("MinimumSymbolCharacters") = dr("MinimumSymbolCharacters")
                Session("PreferredPasswordLength") = dr("PreferredPasswordLength")
                Session("RequiresUpperAndLowerCase") = dr("RequiresUpperAndLowerCase")
                Session("CalculationWeightings") = dr("CalculationWeightings")
                Session("PasswordStrengthCompliance") = dr("PasswordStrengthCompliance")
                Session("ComplianceMandatory") = dr("ComplianceMandatory")

            Next

        End If

        dt.Dispose()

    End Sub


    ''' <summary>
    ''' Returns asterisks only, never any password characters. With Session("PasswordMaskingLength")
    ''' at 0 the mask matches the password's length, so "abc" gives 2 extra stars plus the initial
    ''' one, making "***". Otherwise the mask has that fixed length, so 8 gives 8 stars whatever the
    ''' password is. An empty password, or a masking length of 1 or less, still yields "*".
    ''' </summary>
    Protected Function MaskPassword(strPassword As String) As String

        Dim len As Int32 = strPassword.Length
        Dim count As Int32 = 0
        Dim strMask As String = "*"

        If Session("PasswordMaskingLength") = 0 Then

            For count = 0 To len - 2
                strMask = strMask & "*"
            Next

        Else

            For count = 0 To (Session("PasswordMaskingLength") - 2)
                strMask = strMask & "*"
            Next

        End If

        Return strMask

    End Function


    Private Function sanitizeScripts(ByVal htmlContent As String) As String

        ' A match runs, ignoring case, from "<script" through the closing "</script>" tag, or to
        ' the end of the content when no closing tag follows, so the whole element is removed.
        Dim x As Regex = New Regex("<script[^>]*>.*?(</script[^>]*>|$)", RegexOptions.IgnoreCase Or RegexOptions.Singleline)

        ' The lazy match with Singleline lets one script element span several lines. Each element
        ' is removed separately, so text between two script elements is kept.
        Dim cleanOutput As String = x.Replace(htmlContent, "")

        Return cleanOutput

    End Function

End Class
