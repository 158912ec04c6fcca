' Partial page code for the password edit form: it keeps the reset and heartbeat controls in step
' with the chosen account type and session-held list settings, and runs the checks that gate a
' save. A save moves through a fixed chain: SaveButton2_Click, then CheckPasswordReuseSettings,
' then CheckMandatoryCompliance, then PreSaveChecksOkay, and finally QueuePasswordReset or
' SavePassword. Any step that fails shows an alert through RadAjaxManager1 and does not call the
' next step, so nothing is saved. Session values hold the list's policy settings throughout.
' ImageComboBox_SelectedIndexChanged calls EnabledDisablePasswordResetControls first, because that
' method can hide PasswordResetDiv, and the handler checks that div afterwards.
Imports System.Data.SqlClient
Imports System.Web.UI
Imports System.DirectoryServices
Imports Telerik.Web.UI
Imports System.Security.Cryptography
Imports System.IO

Partial Public Class passwords_Shared_editpassword
    Inherits Page

    Public Sub ShowInitialPasswordStrength(ByVal MyPassword As String)

        Dim PasswordStrengthIndicator As Integer = 0
        Dim ImagePath As String = ""

        ' The strength score is mapped to one of five images for scores 0 to 4. Any other value
        ' leaves ImagePath empty, so the strength image is cleared.
        PasswordStrengthIndicator = Passwordstate.Password.getPasswordStrength(MyPassword, Session("CalculationWeightings"), Session("PreferredPasswordLength"), Session("MinimumLowerCaseCharacters"), Session("MinimumNumericCharacters"), Session("MinimumSymbolCharacters"), Session("MinimumUpperCaseCharacters"), Session("RequiresUpperAndLowerCase"))

        Select Case PasswordStrengthIndicator
            Case 0
                ImagePath = "/images/pstrength0_l.png"
            Case 1
                ImagePath = "/images/pstrength1_l.png"
            Case 2
                ImagePath = "/images/pstrength2_l.png"
            Case 3
                ImagePath = "/images/pstrength3_l.png"
            Case 4
                ImagePath = "/images/pstrength4_l.png"
        End Select

        MainPasswordStrengthImage.ImageUrl = ImagePath

    End Sub

    ''' <summary>
    ''' The combo is narrowed by 30 pixels when a real type is chosen, so NodeImage can show that
    ''' item's icon. "-" and the empty value both count as no selection.
    ''' </summary>
    Protected Sub ImageComboBox_SelectedIndexChanged(ByVal o As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles ImageComboBox.SelectedIndexChanged

        If ImageComboBox.SelectedValue = "-" Or ImageComboBox.SelectedValue = "" Then
            ImageComboBox.Width = "422"
            NodeImage.Visible = False
        Else
            ImageComboBox.Width = "392"
            NodeImage.ImageUrl = ImageComboBox.SelectedItem.ImageUrl
            NodeImage.Visible = True
        End If

        If ImageComboBox.SelectedValue <> "" And ImageComboBox.SelectedValue <> "-" Then
            ' Active Directory forces Scripts to "0" and disables it. PreSaveChecksOkay skips the
            ' reset-script requirement for this type, so the two must stay in agreement.
            If ImageComboBox.SelectedItem.Text = "Active Directory" Then
                DomainHostLabel.Text = "Domain"
                Scripts.SelectedValue = "0"
                Scripts.Enabled = False
                Scripts.ToolTip = "You do not need to select a Password Reset Script for Active Directory Accounts"
            Else
                DomainHostLabel.Text = "Host Name"
                Scripts.Enabled = True
                Scripts.ToolTip = ""
            End If
        Else
            DomainHostLabel.Text = "Domain Or Host"
            Scripts.Enabled = True
            Scripts.ToolTip = ""
        End If

        ' This must run before the visibility test below, because it can hide PasswordResetDiv
        ' when the list is not enabled for resets.
        EnabledDisablePasswordResetControls()

        If AccountTypeDiv.Visible = True And PasswordResetDiv.Visible = True Then

            ' Only the empty value is excluded here. With "-" selected, none of the type names
            ' match, so only the Else branch that unchecks and disables ValidatewithPrivAccount
            ' has any effect.
            If ImageComboBox.SelectedValue <> "" Then

                If ImageComboBox.SelectedItem.Text = "Active Directory" Then
                    ' Each lookup below expects an item with exactly that text to exist in Scripts
                    ' or ValidationScripts. The names must match the loaded script names character
                    ' for character.
                    ValidationScripts.FindItemByText("Validate Password for Active Directory Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "Windows" Then
                    Scripts.FindItemByText("Reset Windows Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for Windows Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "Cisco IOS" Then
                    Scripts.FindItemByText("Reset Cisco Host Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for Cisco Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "HP H3C" Then
                    Scripts.FindItemByText("Reset HP H3C Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for HP H3C Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "HP Procurve" Then
                    Scripts.FindItemByText("Reset HP Procurve Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for HP Procurve Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "Juniper Junos" Then
                    Scripts.FindItemByText("Reset Juniper Junos Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for Juniper Junos Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "Juniper NetScreen ScreenOS" Then
                    Scripts.FindItemByText("Reset Juniper ScreenOS Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for Juniper ScreenOS Account").Selected = True
                End If

                ' Only this Unix-like group may validate with a privileged account. Every other
                ' type, VMware ESX included, has ValidatewithPrivAccount unchecked and disabled by
                ' the Else branch.
                If ImageComboBox.SelectedItem.Text = "Linux" Or ImageComboBox.SelectedItem.Text = "Mac OS X" Or ImageComboBox.SelectedItem.Text = "Ubuntu" _
                    Or ImageComboBox.SelectedItem.Text = "SUSE Enterprise Desktop" Or ImageComboBox.SelectedItem.Text = "SUSE Enterprise Server" Or ImageComboBox.SelectedItem.Text = "CentOS" _
                    Or ImageComboBox.SelectedItem.Text = "Fedora" Or ImageComboBox.SelectedItem.Text = "Mint" Or ImageComboBox.SelectedItem.Text = "Debian" Or ImageComboBox.SelectedItem.Text = "Oracle Linux" _
                    Or ImageComboBox.SelectedItem.Text = "Oracle Solaris" Or ImageComboBox.SelectedItem.Text = "RedHat Linux" Or ImageComboBox.SelectedItem.Text = "Scientific Linux" Or ImageComboBox.SelectedItem.Text = "Solaris" Or ImageComboBox.SelectedItem.Text = "Open SUSE" Or ImageComboBox.SelectedItem.Text = "FreeBSD" Then

                    Scripts.FindItemByText("Reset Linux Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for Linux Account").Selected = True
                    ValidatewithPrivAccount.Enabled = True

                Else

                    ValidatewithPrivAccount.Checked = False
                    ValidatewithPrivAccount.Enabled = False

                End If

                If ImageComboBox.SelectedItem.Text = "MS SQL Server" Then
                    Scripts.FindItemByText("Reset SQL Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for SQL Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "MariaDB" Then
                    Scripts.FindItemByText("Reset MariaDB Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for MariaDB Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "PostgreSQL" Then
                    Scripts.FindItemByText("Reset PostgreSQL Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for PostgreSQL Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "MySQL Server" Then
                    Scripts.FindItemByText("Reset MySQL Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for MySQL Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "Oracle DB Server" Then
                    Scripts.FindItemByText("Reset Oracle Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for Oracle Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "VMware ESX" Then
                    ' VMware ESX reuses the Linux reset and validation scripts. It still falls
                    ' into the Else branch above, so ValidatewithPrivAccount stays disabled.
                    Scripts.FindItemByText("Reset Linux Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for Linux Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "HP iLO" Then
                    Scripts.FindItemByText("Reset HP iLO Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for HP iLO Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "Dell iDRAC" Then
                    Scripts.FindItemByText("Reset Dell iDRAC Account Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for Dell iDRAC Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "IBM IMM" Then
                    Scripts.FindItemByText("Reset IBM IMM Account Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for IBM IMM Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "F5 BIG-IP" Then
                    ' F5 BIG-IP sets only a validation script, so whatever Scripts held before is
                    ' left selected.
                    ValidationScripts.FindItemByText("Validate Password for F5 BIG-IP Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "Fortigate" Then
                    Scripts.FindItemByText("Reset Fortigate Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for Fortigate Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "SonicWALL" Then
                    Scripts.FindItemByText("Reset SonicWALL Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for SonicWALL Account").Selected = True
                End If

                ' The heartbeat schedule combos can be used only when a validation script other
                ' than "0" is chosen. PreSaveChecksOkay also treats "0" as no script.
                If ValidationScripts.SelectedValue = "0" Then
                    Val_HourRadComboBox.Enabled = False
                    Val_MinuteRadComboBox.Enabled = False
                Else
                    Val_HourRadComboBox.Enabled = True
                    Val_MinuteRadComboBox.Enabled = True
                End If

            End If
        End If

        ' Runs for every selection change, whether or not the reset controls are visible.
        ShowHideRemoteSessionLauncherIcon()

    End Sub

    ''' <summary>
    ''' Session("PasswordListEnabledForReset") decides whether the reset and heartbeat tabs and
    ''' controls are offered at all. The later checks then narrow that by user permission, password
    ''' linking and the state of the checkboxes.
    ''' </summary>
    Sub EnabledDisablePasswordResetControls()

        If Session("PasswordListEnabledForReset") = True Then
            PasswordResetEnabled.Enabled = True
            RadTabStrip1.FindTabByText("Reset Options").Visible = True
            RadTabStrip1.FindTabByText("Heartbeat Options").Visible = True
            PrivilegedAccounts.Enabled = True
            If Session("ShowActiveDirectoryActions") = "True" Then
                RadTabStrip1.FindTabByText("Active Directory Actions").Visible = True
            Else
                RadTabStrip1.FindTabByText("Active Directory Actions").Visible = False
            End If

            If PasswordResetEnabled.Checked = True Then
                ResetNotification.Visible = True
            Else
                ResetNotification.Visible = False
            End If

            ValidationScripts.Enabled = True

        Else
            ' Hiding PasswordResetDiv makes PreSaveChecksOkay accept the save without any reset or
            ' heartbeat validation.
            PasswordResetDiv.Visible = False
            DomainHostDiv.Visible = False
            RadTabStrip1.FindTabByText("Reset Options").Visible = False
            RadTabStrip1.FindTabByText("Heartbeat Options").Visible = False
            PrivilegedAccounts.Enabled = False
            RadTabStrip1.FindTabByText("Active Directory Actions").Visible = False
            ResetNotification.Visible = False
            RegularExpressionValidator1.Enabled = False
        End If

        ' A permission flag held as label text overrides the enable at 200, so a user without
        ' rights cannot pick a privileged account.
        If UserHasPermissionsToPrivilegedAccountCredential.Text = "False" Then
            PrivilegedAccounts.Enabled = False
        End If

        ' A linked password can't be newly enabled for resets. If it is already checked, the
        ' checkbox stays editable so it can be turned off.
        If Session("PasswordLinked") = True And PasswordResetEnabled.Checked = False Then
            PasswordResetEnabled.Enabled = False
            PasswordResetHelp.ToolTip = "You cannot enabled a password for resets if it is linked to passwords in other Password Lists."
            PasswordResetHelp.Visible = True
        End If

        ' This block runs after both branches above, so its result decides the Active Directory
        ' Actions tab. That includes undoing the hide at 221.
        If Session("ShowActiveDirectoryActions") = "True" Then
            RadTabStrip1.FindTabByText("Active Directory Actions").Visible = True
        Else
            RadTabStrip1.FindTabByText("Active Directory Actions").Visible = False
        End If

        ' When neither reset nor heartbeat is on, the domain/host field is not required and the
        ' check button is hidden. If either is on, the button's visibility is decided only by the
        ' block below.
        If PasswordResetEnabled.Checked = True Or HeartbeatEnabled.Checked = True Then
            DomainHostRequiredIndicator.Visible = True
        Else
            DomainHostRequiredIndicator.Visible = False
            CheckPasswordButton.Visible = False
        End If

        ' The check button shows only when the list allows resets, reset or heartbeat is checked,
        ' and Session("SiteID") is "0". If the list does not allow resets but a checkbox is
        ' checked, the button keeps whatever visibility it already had.
        If Session("PasswordListEnabledForReset") = True Then
            If PasswordResetEnabled.Checked = True Or HeartbeatEnabled.Checked = True Then
                If Session("SiteID") = "0" Then
                    CheckPasswordButton.Visible = True
                Else
                    CheckPasswordButton.Visible = False
                End If
            Else
                CheckPasswordButton.Visible = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Loads the scripts into Scripts, using ScriptID as the value and the script name as the text.
    ''' </summary>
    Sub QueryScripts()

        Dim dt As DataTable = Passwordstate.Script.QueryScripts("", True, False, True)

        Dim x As Integer = 0

        For Each dr As DataRow In dt.Rows

            Dim RadComboBoxItem As New RadComboBoxItem
            RadComboBoxItem.Text = dr("ScriptName").ToString
            RadComboBoxItem.Value = dr("ScriptID")
            RadComboBoxItem.ToolTip = dr("ScriptDescription").ToString
            ' Inserting at the running index x keeps the query order and puts the new items ahead
            ' of any items already in the list. For example, three rows go to indexes 0, 1 and 2.
            Scripts.Items.Insert(x, RadComboBoxItem)

            x = x + 1

        Next

        ' The list is rebound and sorted ascending by text only when at least one script was
        ' added. An empty result leaves the list as it was.
        If x > 0 Then
            Scripts.DataBind()
            Scripts.Sort = RadComboBoxSort.Ascending
            Scripts.SortItems()
        End If

    End Sub

    Private Sub SaveButton2_Click(sender As Object, e As System.EventArgs) Handles SaveButton2.Click

        ' The temporary password values in Session are cleared before any check runs, whatever the
        ' outcome of the save.
        Session("tmpPassword") = Nothing
        Session("tmpSpeltOut") = Nothing

        ' The bad-password check runs only when Session("PwnedCheck") is "False", bad passwords
        ' are blocked, and the list's bad-password strength indicator is not 5. Otherwise the
        ' chain goes straight to the reuse check.
        If Session("PwnedCheck") = "False" And Session("PreventBadPasswordUse") = True And Session("BadPasswordStrengthIndicator") <> 5 Then
            ReturnBadPasswordsArray()
            ' This local variable hides the page's BadPasswordFound control inside this block.
            ' CheckMandatoryCompliance reads the control's Text, not this string.
            Dim BadPasswordFound As String = CheckForBadPasswords(Password.Text)
            If BadPasswordFound <> "" Then
                RadAjaxManager1.Alert("A 'Bad Password' has been detected, and settings for this Password List are preventing you from saving the record. Please specify a different password.")
            Else
                CheckPasswordReuseSettings()
            End If
        Else
            CheckPasswordReuseSettings()
        End If

    End Sub

    ''' <summary>
    ''' The reuse check applies only when the password is visible to the user, has changed from
    ''' OriginalPassword, and the reuse setting is not "0". Every other path continues to
    ''' CheckMandatoryCompliance.
    ''' </summary>
    Sub CheckPasswordReuseSettings()

        Dim RecordedHistoricPasswords As Integer = 0

        ' PasswordVisible.Text holds "True" or "False" and is converted to Boolean here.
        If PasswordVisible.Text Then
            If Password.Text <> OriginalPassword.Text Then

                If Session("PreventPasswordReuse") <> "0" Then

                    RecordedHistoricPasswords = Passwordstate.Password.OldPasswordMatch(Session("PreventPasswordReuse").ToString, Session("PasswordID"), Password.Text)

                    ' The save is blocked when the count returned is between 1 and one less than
                    ' the setting. For example, with a setting of 5 and a count of 3, the alert
                    ' asks for 2 more changes. A count of 0, or 5 or more, lets the save continue.
                    If RecordedHistoricPasswords < Session("PreventPasswordReuse") And RecordedHistoricPasswords > 0 Then

                        ' The single-change case gets its own wording. For example, a setting of 5
                        ' and a count of 4 gives 5 - 4 = 1.
                        If Session("PreventPasswordReuse") - RecordedHistoricPasswords = 1 Then
                            RadAjaxManager1.Alert("A Password Reuse setting of '" + Session("PreventPasswordReuse").ToString + "' is preventing you from using this Password again until '1' more change is made to the Password value.")
                        Else
                            RadAjaxManager1.Alert("A Password Reuse setting of '" + Session("PreventPasswordReuse").ToString + "' is preventing you from using this Password again until '" + CStr(Session("PreventPasswordReuse") - RecordedHistoricPasswords) + "' more changes are made to the Password value.")
                        End If

                    Else
                        CheckMandatoryCompliance()
                    End If

                Else
                    CheckMandatoryCompliance()
                End If

            Else
                CheckMandatoryCompliance()
            End If

        Else
            CheckMandatoryCompliance()
        End If

    End Sub

    Sub CheckMandatoryCompliance()

        ' Strip out any line breaks from the Notes HTML Editor
        RadEditor1.Content = RadEditor1.Content.Replace(vbLf, "").Replace(vbCr, "")

        Dim PasswordStrengthIndicator As Integer = 0
        Dim PasswordStrengthIndicatorText As String = ""
        Dim ImagePath As String = ""
        Dim PasswordStrengthCompliance As Integer = 0

        ' Both values are converted with CBool, so they must hold Boolean text such as "True" or
        ' "False". Other text raises a conversion error.
        If CBool(Session("ComplianceMandatory").ToString) And CBool(PasswordVisible.Text) Then
            PasswordStrengthIndicator = Passwordstate.Password.getPasswordStrength(Password.Text, Session("CalculationWeightings"), Session("PreferredPasswordLength"), Session("MinimumLowerCaseCharacters"), Session("MinimumNumericCharacters"), Session("MinimumSymbolCharacters"), Session("MinimumUpperCaseCharacters"), Session("RequiresUpperAndLowerCase"))
            PasswordStrengthCompliance = Session("PasswordStrengthCompliance")

            ' The save is refused when the score is below the list's compliance level, or when
            ' BadPasswordFound.Text is "True", even if the score is high enough.
            If PasswordStrengthIndicator < PasswordStrengthCompliance Or BadPasswordFound.Text = "True" Then

                Select Case PasswordStrengthIndicator
                    Case 0
                        ImagePath = "/images/pstrength0_l.png"
                    Case 1
                        ImagePath = "/images/pstrength1_l.png"
                    Case 2
                        ImagePath = "/images/pstrength2_l.png"
                    Case 3
                        ImagePath = "/images/pstrength3_l.png"
                    Case 4
                        ImagePath = "/images/pstrength4_l.png"
                End Select

                ' The message names the required level, while the image shows the password's
                ' actual score. For example, a score of 2 against a compliance level of 3 shows
                ' pstrength2 and the text "Strong".
                Select Case PasswordStrengthCompliance
                    Case 0
                        PasswordStrengthIndicatorText = "Very Poor"
                    Case 1
                        PasswordStrengthIndicatorText = "Poor"
                    Case 2
                        PasswordStrengthIndicatorText = "Average"
                    Case 3
                        PasswordStrengthIndicatorText = "Strong"
                    Case 4
                        PasswordStrengthIndicatorText = "Excellent"
                End Select

                MainPasswordStrengthImage.ImageUrl = ImagePath
                RadAjaxManager1.Alert("Mandatory Password Strength Compliance of '" + PasswordStrengthIndicatorText + "' has not met. Please use a stronger Password.")
                Dim js As String = "BeginPasswordCheckCompliance();"
                ' Registers a startup call to the client-side BeginPasswordCheckCompliance
                ' function. The key "BeginPasswordCheckCompliance2" stops it from being registered
                ' twice in one response.
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "BeginPasswordCheckCompliance2", js.ToString(), True)

            Else
                If PreSaveChecksOkay() Then
                    ' A reset is queued only when resets are enabled and the password differs from
                    ' OriginalPassword. An unchanged password is saved directly even with resets
                    ' enabled.
                    If PasswordResetEnabled.Checked = True And HasPasswordChanged() Then
                        QueuePasswordReset()
                    Else
                        SavePassword()
                    End If
                End If
            End If

        Else

            If PreSaveChecksOkay() Then
                If PasswordResetEnabled.Checked = True And HasPasswordChanged() Then
                    QueuePasswordReset()
                Else
                    SavePassword()
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Returns True only when the visible reset and heartbeat settings are complete. The branches
    ''' are checked in order, and only the first failure is reported.
    ''' </summary>
    Function PreSaveChecksOkay() As Boolean

        Dim ReturnValue As Boolean = False

        If PasswordResetDiv.Visible = False Then
            ' If the user cannot see the PasswordResetDiv in the first place (like where only a reader permission is given to them), then we do not want 
            ' to halt on saving the record on account of options that cannot be seen
            ReturnValue = True
        ElseIf ImageComboBox.SelectedItem.Text <> "Active Directory" And PasswordResetEnabled.Checked = True And Scripts.SelectedValue = "0" Then
            ' Non-Active Directory accounts need a reset script when resets are enabled. For
            ' example, a Windows account with resets on and Scripts at "0" is refused here.
            RadAjaxManager1.Alert("You must select a Password Reset Script when you have the option 'Enabled for Resets' selected.")
        ElseIf HeartbeatEnabled.Checked = True And ValidationScripts.SelectedValue = "0" Then
            RadAjaxManager1.Alert("You must select a Heartbeat Validation Script when you have the option 'Enabled for Heartbeat' selected.")
        ElseIf DomainHostDiv.Visible = True Then
            ' A domain or host entry is required only when reset or heartbeat is enabled. The
            ' alert wording follows the account type.
            If DomainOrHost.Entries.Count = "0" And (PasswordResetEnabled.Checked = True Or HeartbeatEnabled.Checked = True) Then
                If ImageComboBox.SelectedItem.Text = "Active Directory" Then
                    RadAjaxManager1.Alert("You must select an appropriate Active Directory Domain before proceeding.")
                Else
                    RadAjaxManager1.Alert("You must select an appropriate Host Name before proceeding.")
                End If
            ElseIf PasswordResetEnabled.Checked = True And ImageComboBox.SelectedItem.Text = "Active Directory" And PrivilegedAccounts.SelectedValue = "0" Then
                ' Resetting an Active Directory account also needs a privileged account credential
                ' other than "0".
                RadAjaxManager1.Alert("You must select an appropriate Privileged Account Credential when resetting Active Directory accounts.")
            Else
                ReturnValue = True
            End If
        Else
            ReturnValue = True
        End If

        Return ReturnValue

    End Function

    ''' <summary>
    ''' Compares the edited password with the value held in OriginalPassword. The starting value of
    ''' True is always replaced.
    ''' </summary>
    Function HasPasswordChanged() As Boolean

        Dim ReturnValue As Boolean = True

        If OriginalPassword.Text <> Password.Text Then
            ReturnValue = True
        Else
            ReturnValue = False
        End If

        Return ReturnValue

    End Function

End Class
