' Builds a password reset task from the edit-password page's form values and queues it, then saves
' the record's security, browser-form and reset/heartbeat settings. QueuePasswordReset first works
' out the target. For an "Active Directory" account type it looks up the domain's FQDN, LDAP path
' and NetBIOS name, plus the credentials of the chosen privileged account. For any other type it
' loads the selected host's details. It then reads the ten generic field values according to each
' field's type, chooses the new password value and passes it all to the reset-task queue. Session
' values such as PasswordID, PasswordListID and SiteID supply the record context, and any
' exception is stored in session and logged instead of being rethrown.
Imports System.Data
Imports System.Data.SqlClient
Imports System.DirectoryServices
Imports System.Web.UI
Imports System.Web
Imports System.Collections
Imports Telerik.Web.UI.Grid
Imports Telerik.Web.UI
Imports Telerik.Web

Partial Class passwords_Shared_editpassword

    Inherits System.Web.UI.Page


    ''' <summary>
    ''' All steps run in one Try block, in a fixed order: the task is queued first, then the
    ''' security settings, Active Directory actions, browser form fields and reset/heartbeat options
    ''' are written. A failure in a later step leaves the task already queued, skips the remaining
    ''' steps and skips the success script.
    ''' </summary>
    Public Sub QueuePasswordReset()

        ' Function purpose is to queue a new password reset task
        Dim continueWithPasswordReset As Boolean = True

        ' These two are filled with the privileged account's user name and password only in the
        ' domain branch, and are handed to ProcessActiveDirectoryActions; for host resets they
        ' stay empty.
        Dim ScheduledAccountName As String = ""
        Dim ScheduledAccountPassword As String = ""
        ' Stays "0" unless the domain branch copies in the selected privileged account.
        Dim privilegedAccountID As String = "0"

        ' The domain details are filled only by the domain lookups below and are passed unchanged
        ' to the queued task; LDAPBoolean comes from the row's "LDAP" column.
        Dim FQDN As String = ""
        Dim LDAP As String = ""
        Dim LDAPBoolean As Boolean = False
        Dim NetBIOS As String = ""
        Dim RFC2307 As Boolean = False
        Dim js As String = ""

        ' Stays 0 when the image combo has no selection or holds the "-" entry.
        Dim ImageId As Integer = 0
        ' This flag selects the path taken later. True skips the host lookup and allows the Active
        ' Directory actions; False loads host details instead.
        Dim UseDomainCredentials As Boolean = False
        ' Set to True here and not reassigned in this method, so the expiry-date step below
        ' depends only on the session value.
        Dim ActiveDirectory As Boolean = True

        Try

            Dim objGetPrivilegedAccount As DataTable
            Dim dr As DataRow

            ' Holds the account name without any domain part and is what
            ' ProcessActiveDirectoryActions receives; it stays empty if neither domain branch sets
            ' it.
            Dim Username_Domain As String = ""

            ' The domain path is taken only when the account-type section is shown and the
            ' selected image's text is exactly "Active Directory"; a hidden section or any other
            ' image uses the host path.
            If AccountTypeDiv.Visible = True AndAlso ImageComboBox.SelectedValue <> "" AndAlso ImageComboBox.SelectedItem.Text = "Active Directory" Then

                ' Need to obtain the service account credentials for this domain
                UseDomainCredentials = True

                ' The selected privileged account supplies the credentials used against the
                ' domain.
                privilegedAccountID = PrivilegedAccounts.SelectedValue

                objGetPrivilegedAccount = New DataTable

                ' If a Domain record has been chosen, need to find the fully Active Directory from this
                If DomainOrHost.Entries.Count = "0" Then

                    ' With no domain entry picked, the domain can only come from a user name in
                    ' user@domain form; a plain user name leaves FQDN, LDAP and NetBIOS empty.
                    If UserName.Text.Contains("@") Then

                        Dim split() As String
                        split = UserName.Text.Split("@")
                        ' Only the first two "@" segments are used, so "a@b@c" gives user "a" and
                        ' FQDN "b".
                        Username_Domain = split(0)
                        FQDN = split(1)

                        ' The stored record's FQDN replaces the typed one. If several rows return,
                        ' the last row's values win; if none return, the typed FQDN stays and LDAP
                        ' and NetBIOS remain empty.
                        objGetPrivilegedAccount = Passwordstate.ActiveDirectory.QueryADDomainByFQDN(FQDN)

                        For Each dr In objGetPrivilegedAccount.Rows
                            FQDN = dr("FQDN").ToString
                            LDAP = dr("ADDomainLDAP").ToString
                            NetBIOS = dr("ADDomainNetBIOS").ToString
                            ' The row value is an Object, so this assignment to Boolean depends on
                            ' VB's implicit conversion.
                            LDAPBoolean = dr("LDAP")
                        Next

                    End If

                Else

                    ' With a domain entry picked, its display text is treated as the NetBIOS name
                    ' and the whole user name is kept as typed, with no "@" splitting.
                    NetBIOS = DomainOrHost.Entries(0).Text.ToString
                    Username_Domain = UserName.Text
                    objGetPrivilegedAccount = Passwordstate.ActiveDirectory.QueryADDomainByNetBIOSName(NetBIOS)

                    For Each dr In objGetPrivilegedAccount.Rows
                        FQDN = dr("FQDN").ToString
                        LDAP = dr("ADDomainLDAP").ToString
                        NetBIOS = dr("ADDomainNetBIOS").ToString
                        LDAPBoolean = dr("LDAP")
                    Next

                End If

                ' Need to get the service account credentials for the corresponding domain record - here is user trying to reset a domain account
                objGetPrivilegedAccount = Passwordstate.PrivilegedAccount.QueryPrivilegedAccount(privilegedAccountID, "", True)

                ' We have a record found for a Domain record selected
                For Each dr In objGetPrivilegedAccount.Rows
                    ' The last returned row wins; with no rows, both credentials stay empty and
                    ' are still passed on.
                    ScheduledAccountName = dr("UserName").ToString
                    ScheduledAccountPassword = dr("Password").ToString
                Next

                objGetPrivilegedAccount.Dispose()

            End If

            ' A non-zero session value moves the expiry date to today plus that many days, e.g. 30
            ' days from day D gives D+30. This overrides the picker before its date is read for
            ' the queued task.
            If ActiveDirectory = True AndAlso Session("ResetExpiryDate") <> 0 Then
                Raddatepicker1.DbSelectedDate = Passwordstate.Common.GetCurrentDateTime.Date.AddDays(Session("ResetExpiryDate"))
            End If

            ' Each value starts as Nothing, so a field whose type text is not 1 to 7 is queued as
            ' Nothing.
            Dim GenericField1Value As Object = Nothing
            Dim GenericField2Value As Object = Nothing
            Dim GenericField3Value As Object = Nothing
            Dim GenericField4Value As Object = Nothing
            Dim GenericField5Value As Object = Nothing
            Dim GenericField6Value As Object = Nothing
            Dim GenericField7Value As Object = Nothing
            Dim GenericField8Value As Object = Nothing
            Dim GenericField9Value As Object = Nothing
            Dim GenericField10Value As Object = Nothing

            ' The type text picks the control that holds the value: 1 and 7 the plain text box, 2
            ' free text, 3 password box, 4 drop-down, 5 radio list, 6 date picker. Text is
            ' compared to integer cases by implicit conversion, so non-numeric text raises an
            ' error that lands in the Catch block.
            Select Case GenericField1FieldType.Text
                Case 1
                    GenericField1Value = GenericField1.Text
                Case 2
                    GenericField1Value = GenericField1FreeText.Text
                Case 3
                    GenericField1Value = GenericField1Password.Text
                Case 4
                    GenericField1Value = GenericField1Select.SelectedValue
                Case 5
                    GenericField1Value = GenericField1Radio.SelectedValue
                Case 6
                    GenericField1Value = GenericField1Date.DbSelectedDate
                Case 7
                    GenericField1Value = GenericField1.Text
            End Select

            ' Fields 2 to 10 repeat field 1's mapping on their own controls, so a change to the
            ' type codes must be made in all ten blocks.
            Select Case GenericField2FieldType.Text
                Case 1
                    GenericField2Value = GenericField2.Text
                Case 2
                    GenericField2Value = GenericField2FreeText.Text
                Case 3
                    GenericField2Value = GenericField2Password.Text
                Case 4
                    GenericField2Value = GenericField2Select.SelectedValue
                Case 5
                    GenericField2Value = GenericField2Radio.SelectedValue
                Case 6
                    GenericField2Value = GenericField2Date.DbSelectedDate
                Case 7
                    GenericField2Value = GenericField2.Text
            End Select

            Select Case GenericField3FieldType.Text
                Case 1
                    GenericField3Value = GenericField3.Text
                Case 2
                    GenericField3Value = GenericField3FreeText.Text
                Case 3
                    GenericField3Value = GenericField3Password.Text
                Case 4
                    GenericField3Value = GenericField3Select.SelectedValue
                Case 5
                    GenericField3Value = GenericField3Radio.SelectedValue
                Case 6
                    GenericField3Value = GenericField3Date.DbSelectedDate
                Case 7
                    GenericField3Value = GenericField3.Text
            End Select

            Select Case GenericField4FieldType.Text
                Case 1
                    GenericField4Value = GenericField4.Text
                Case 2
                    GenericField4Value = GenericField4FreeText.Text
                Case 3
                    GenericField4Value = GenericField4Password.Text
                Case 4
                    GenericField4Value = GenericField4Select.SelectedValue
                Case 5
                    GenericField4Value = GenericField4Radio.SelectedValue
                Case 6
                    GenericField4Value = GenericField4Date.DbSelectedDate
                Case 7
                    GenericField4Value = GenericField4.Text
            End Select

            Select Case GenericField5FieldType.Text
                Case 1
                    GenericField5Value = GenericField5.Text
                Case 2
                    GenericField5Value = GenericField5FreeText.Text
                Case 3
                    GenericField5Value = GenericField5Password.Text
                Case 4
                    GenericField5Value = GenericField5Select.SelectedValue
                Case 5
                    GenericField5Value = GenericField5Radio.SelectedValue
                Case 6
                    GenericField5Value = GenericField5Date.DbSelectedDate
                Case 7
                    GenericField5Value = GenericField5.Text
            End Select

            Select Case GenericField6FieldType.Text
                Case 1
                    GenericField6Value = GenericField6.Text
                Case 2
                    GenericField6Value = GenericField6FreeText.Text
                Case 3
                    GenericField6Value = GenericField6Password.Text
                Case 4
                    GenericField6Value = GenericField6Select.SelectedValue
                Case 5
                    GenericField6Value = GenericField6Radio.SelectedValue
                Case 6
                    GenericField6Value = GenericField6Date.DbSelectedDate
                Case 7
                    GenericField6Value = GenericField6.Text
            End Select

            Select Case GenericField7FieldType.Text
                Case 1
                    GenericField7Value = GenericField7.Text
                Case 2
                    GenericField7Value = GenericField7FreeText.Text
                Case 3
                    GenericField7Value = GenericField7Password.Text
                Case 4
                    GenericField7Value = GenericField7Select.SelectedValue
                Case 5
                    GenericField7Value = GenericField7Radio.SelectedValue
                Case 6
                    GenericField7Value = GenericField7Date.DbSelectedDate
                Case 7
                    GenericField7Value = GenericField7.Text
            End Select

            Select Case GenericField8FieldType.Text
                Case 1
                    GenericField8Value = GenericField8.Text
                Case 2
                    GenericField8Value = GenericField8FreeText.Text
                Case 3
                    GenericField8Value = GenericField8Password.Text
                Case 4
                    GenericField8Value = GenericField8Select.SelectedValue
                Case 5
                    GenericField8Value = GenericField8Radio.SelectedValue
                Case 6
                    GenericField8Value = GenericField8Date.DbSelectedDate
                Case 7
                    GenericField8Value = GenericField8.Text
            End Select

            Select Case GenericField9FieldType.Text
                Case 1
                    GenericField9Value = GenericField9.Text
                Case 2
                    GenericField9Value = GenericField9FreeText.Text
                Case 3
                    GenericField9Value = GenericField9Password.Text
                Case 4
                    GenericField9Value = GenericField9Select.SelectedValue
                Case 5
                    GenericField9Value = GenericField9Radio.SelectedValue
                Case 6
                    GenericField9Value = GenericField9Date.DbSelectedDate
                Case 7
                    GenericField9Value = GenericField9.Text
            End Select

            ' The last generic field, after which GenericField1Value to GenericField10Value are
            ' passed in order to the queue call.
            Select Case GenericField10FieldType.Text
                Case 1
                    GenericField10Value = GenericField10.Text
                Case 2
                    GenericField10Value = GenericField10FreeText.Text
                Case 3
                    GenericField10Value = GenericField10Password.Text
                Case 4
                    GenericField10Value = GenericField10Select.SelectedValue
                Case 5
                    GenericField10Value = GenericField10Radio.SelectedValue
                Case 6
                    GenericField10Value = GenericField10Date.DbSelectedDate
                Case 7
                    GenericField10Value = GenericField10.Text
            End Select

            Dim NewPasswordValue As String = ""

            ' When passwords are hidden and the user's permission is not "A", an unchanged box
            ' (equal to OriginalPassword) means the stored password is read back with
            ' QueryPasswordValue; a changed box is taken as the new password. Both conditions are
            ' evaluated because And does not short-circuit.
            If Session("HidePasswords") = True And Session("Permission") <> "A" Then

                If OriginalPassword.Text <> Password.Text Then
                    NewPasswordValue = Password.Text
                Else
                    NewPasswordValue = Passwordstate.Password.QueryPasswordValue(Session("PasswordID"))
                End If

            Else

                ' Otherwise the box text is always used as the new password.
                NewPasswordValue = Password.Text

            End If

            ' The value is converted only for a real selection, because CType on "-" or empty text
            ' would throw.
            If ImageComboBox.SelectedValue <> "-" And ImageComboBox.SelectedValue <> "" Then
                ImageId = CType(ImageComboBox.SelectedValue, Int32)
            End If

            ' For domain resets these host fields keep their defaults, because the host lookup
            ' below is skipped.
            Dim HostID As String = "0"
            Dim ADDomainID As String = "0"
            Dim HostName As String = ""
            Dim HostType As String = ""
            Dim HostSQLInstanceName As String = ""
            Dim HostSQLPortNumber As String = ""
            Dim HostRemoteConnectionPortNumber As Int32 = 0
            Dim HostOperatingSystem As String = ""
            ' The same entry becomes ADDomainID for a domain image and HostID otherwise. The other
            ' one stays "0", and both are saved separately in the reset options below.
            If DomainOrHost.Entries.Count <> "0" Then
                If ImageComboBox.SelectedItem.Text = "Active Directory" Then
                    ADDomainID = DomainOrHost.Entries(0).Value.ToString
                Else
                    HostID = DomainOrHost.Entries(0).Value.ToString
                End If
            End If

            ' If we are trying to reset a domain account, set the remote machine to the device selected at the bottom of the screen
            If UseDomainCredentials = False Then

                ' For a host reset, the HostID chosen above (or "0" if no entry was picked) is
                ' looked up within the session's site, and the last returned row fills the host
                ' fields.
                Dim objGetHostInfo As New DataTable
                objGetHostInfo = Passwordstate.Host.QueryHosts(HostID, , , , , , Session("SiteID"))
                For Each dr In objGetHostInfo.Rows
                    HostName = dr("HostName").ToString
                    HostType = dr("HostType").ToString
                    HostSQLInstanceName = dr("SQLInstanceName").ToString
                    ' Both port columns are converted implicitly, to String and Int32, so a null
                    ' database value here would throw and end in the Catch block.
                    HostSQLPortNumber = dr("DatabasePortNumber")
                    HostRemoteConnectionPortNumber = dr("RemoteConnectionPortNumber")
                    HostOperatingSystem = dr("OperatingSystem").ToString
                Next
                objGetHostInfo.Dispose()

            End If

            ' Queues the task with the current time and the record's fields. It passes both the
            ' new and original passwords, the ten generic values, the notes cut to their first
            ' 8000 characters by Left, the session context, the domain details and the host
            ' details.
            Passwordstate.ResetTask.QueueNewResetTask(Passwordstate.Common.GetCurrentDateTime, Session("PasswordID"), Title_Field.Text, UserName.Text, Description.Text, Raddatepicker1.DbSelectedDate, URL.Text,
                                                   NewPasswordValue, OriginalPassword.Text, GenericField1Value, GenericField2Value, GenericField3Value, GenericField4Value,
                                                   GenericField5Value, GenericField6Value, GenericField7Value, GenericField8Value,
                                                   GenericField9Value, GenericField10Value, ImageId, ImageComboBox.SelectedItem.Text, Left(RadEditor1.Content, 8000), Session("PasswordListID"), Session("PasswordList"), Session("TreePath"),
                                                   UseDomainCredentials, NetBIOS, FQDN, LDAP, False, Scripts.SelectedValue, PrivilegedAccounts.SelectedValue, HostID, HostName, HostType, HostOperatingSystem,
                                                   HostSQLInstanceName, HostSQLPortNumber, HostRemoteConnectionPortNumber, Session("DelayPasswordResetTasks"), Session("SiteID"))


            ' Now deal with any Session level Checkboxes and Alert methods
            Passwordstate.Password.UpdatePasswordSecuritySettings(Session("PasswordID"), Session("PasswordListID"), RequiresCheckOut.Checked, ChangeOnCheckin.Checked, CheckInHour.SelectedValue, CheckInMin.SelectedValue,
                                           AllowExport.Checked)

            ' Update Lock/Enable Account, and other fields, if clicked
            If UseDomainCredentials = True And RadTabStrip1.FindTabByText("Active Directory Actions").Visible = True AndAlso
                    (UnlockAccountCheckbox.Checked = True Or ChangePasswordFirstLoginCheckbox.Checked = True Or
                     DisableAccountCheckbox.Checked = True Or EnableAccountCheckbox.Checked = True) Then

                ' Reached only for domain resets with the Active Directory Actions tab visible and
                ' at least one action box checked. It uses the service account credentials found
                ' above against the domain named by FQDN.
                continueWithPasswordReset = ProcessActiveDirectoryActions(Username_Domain, FQDN, ScheduledAccountName, ScheduledAccountPassword, LDAPBoolean)

            End If

            ' Browser form field ids are written only when either one differs from the value
            ' loaded with the page.
            If WebUser_ID.Text <> OriginalWebUser_ID.Text Or WebPassword_ID.Text <> OriginalWebPassword_ID.Text Then
                Passwordstate.Password.UpdateBrowserExtensionFormFields(Session("PasswordID"), "", WebUser_ID.Text, WebPassword_ID.Text)
            End If

            ' Times are joined as hour:minute text from the two combo values, e.g. hour 2 and
            ' minute 30 give "2:30".
            Dim EnableResetSchedule_Time As String = AG_HourRadComboBox.SelectedValue + ":" + AG_MinuteRadComboBox.SelectedValue
            Dim HeartBeatTime As String = Val_HourRadComboBox.SelectedValue + ":" + Val_MinuteRadComboBox.SelectedValue

            ' HostID and ADDomainID are both saved, with whichever does not apply left at "0".
            Passwordstate.Password.UpdateResetAndHeartbeatOptions(Session("PasswordID"), EnablePasswordResetSchedule.Checked, EnableResetSchedule_Time, AddDaysToExpiryDate.Text,
                                                    PasswordResetEnabled.Checked, Scripts.SelectedValue, PrivilegedAccounts.SelectedValue, HeartBeatTime,
                                                    HeartbeatEnabled.Checked, ValidationScripts.SelectedValue, HostID, ADDomainID, ValidatewithPrivAccount.Checked)

            ' Cleared only on the success path; after an exception the reason keeps its value.
            Session("AccessReason") = Nothing

            'If we have clicked save from the Add New Account screen, the user is redirected to the appropriate Folder screen and the Session("PasswordListID") 
            'which was doing the tree hihglighting is not set to the correct value which will contain the right Edit icons for this record
            If Request.QueryString("NavFrom") = "PasswordsHome" Then
                ' Copies the folder id into PasswordListID and drops PasswordID, so code that
                ' reads PasswordID later in this session gets Nothing.
                Session("PasswordListID") = Session("PasswordFolderID")
                Session.Remove("PasswordID")
            End If

            ' The client function receives the two messages; the script is registered under a
            ' fixed key with script tags added, so it runs once when the page renders.
            js = "SaveButtonClicked('Password successfully Saved.', 'Password Reset Tasks Have Been Queued');"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "SaveButtonClicked2", js.ToString(), True)

        Catch ex As Exception

            ' The error text and stack trace are kept in session and written to the debug log.
            ' Nothing is rethrown and no success script is registered.
            HttpContext.Current.Session("ErrorCode") = ex.Message.ToString
            HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString

            ' Error occured, so log error details
            Passwordstate.Common.AddDebugInfoData("General Error",
            "Error Code = " & ex.Message.ToString & ", StackTrace = " & ex.StackTrace.ToString, "Error")

        End Try

    End Sub

End Class
