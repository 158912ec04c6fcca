' Saves the edits from the password edit page: the record's fields, its security settings,
' browser-extension form IDs and reset/heartbeat options, plus optional Active Directory account
' actions. SavePassword first works out, for Active Directory records, the target user name,
' NetBIOS domain, FQDN, LDAP flag and the privileged account's stored credentials. It then reads
' the ten generic field values from whichever control matches each field's type code. Next it
' updates either the single record in Session("PasswordID") or every record sharing the posted
' LinkID. The AD actions, form IDs and reset options follow, and last come the session cleanup and
' the client success script, since the earlier steps read PasswordID and PasswordListID from the
' session.
Imports System.Web.Security.AntiXss
Imports System.DirectoryServices
Imports Telerik.Web.UI

Partial Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page

#Region " Page Methods "

#Region " Save Password Details "

    Sub SavePassword()
        ' The result of the AD actions is stored here; it starts True so that skipping those
        ' actions leaves it True.
        Dim EnablePasswordReset As Boolean = True
        Dim PrivAccountUserName As String = ""
        Dim PrivAccountPassword As String = ""
        Dim PrivAccountId As Integer = 0
        Dim DomainFQDN As String = ""
        Dim LDAPString As String = ""
        Dim DomainName As String = ""
        Dim Script As String = ""
        Dim ImageId As Integer = 0
        ' Stays True when the domain lookups below return no rows, because each lookup loop only
        ' overwrites it from a row.
        Dim LDAP As Boolean = True
        Dim PerformADActions As Boolean = False
        Dim Update_SecuritySettings As Boolean = True

        Try
            ' A password change is detected only by comparing the posted text with the hidden
            ' original copy. The flag later drives the expiry-date override and the access removal
            ' after a change.
            If OriginalPassword.Text <> Password.Text Then
                Update_SecuritySettings = True
            Else
                Update_SecuritySettings = False
            End If

            ' If we are to perform Active Directory actions to the target account
            Dim ResetUserName As String = ""
            ' AD work needs both divs visible and the Active Directory image chosen. AndAlso keeps
            ' SelectedItem.Text from being read when no image value is selected.
            If AccountTypeDiv.Visible And PasswordResetDiv.Visible AndAlso ImageComboBox.SelectedValue <> "" AndAlso ImageComboBox.SelectedItem.Text = "Active Directory" Then

                PerformADActions = True

                Dim dt As DataTable = New DataTable()

                ' The selected privileged account is converted to an integer here and passed back
                ' as a string to QueryPrivilegedAccount below.
                PrivAccountId = PrivilegedAccounts.SelectedValue

                ' A bare name such as "jsmith" has no domain part, so the domain comes from the
                ' first DomainOrHost entry's text and is looked up as a NetBIOS name.
                If UserName.Text.Contains("\") = False And UserName.Text.Contains("@") = False Then

                    ' first determine that it is what we expect -> master\web.net, or web.net\, or webdomain\
                    ' to determine first if it is NetBIOS there has to be either a '\' character or no '.' character
                    ' otherwise it must be a FQDN
                    If DomainOrHost.Entries.Count <> "0" Then
                        ' With no entries DomainName stays empty, and the NetBIOS lookup is still
                        ' made with that empty name.
                        DomainName = DomainOrHost.Entries.Item(0).Text.ToString
                    End If

                    ResetUserName = UserName.Text

                    ' When more than one row comes back, the loop keeps the last row's FQDN, LDAP
                    ' path and LDAP flag. When none come back, the defaults declared above remain.
                    dt = Passwordstate.ActiveDirectory.QueryADDomainByNetBIOSName(DomainName)

                    For Each dtRow As DataRow In dt.Rows
                        DomainFQDN = dtRow("FQDN").ToString
                        LDAPString = dtRow("ADDomainLDAP").ToString
                        LDAP = dtRow("LDAP")
                    Next

                End If

                ' For a value like "CORP\jsmith", the split gives DomainName "CORP" and
                ' ResetUserName "jsmith". Only the first two parts are used, so any text after a
                ' second backslash is dropped.
                If UserName.Text.Contains("\") Then

                    Dim Chars As Char() = New Char(0) {}
                    Chars(0) = "\"
                    Dim ADUserArray = UserName.Text.Split(Chars)

                    DomainName = ADUserArray(0)
                    ResetUserName = ADUserArray(1)

                    dt = Passwordstate.ActiveDirectory.QueryADDomainByNetBIOSName(DomainName)

                    For Each dtRow As DataRow In dt.Rows
                        DomainFQDN = dtRow("FQDN").ToString
                        LDAPString = dtRow("ADDomainLDAP").ToString
                        LDAP = dtRow("LDAP")
                    Next

                End If

                ' This check is separate from the one above, so a name holding both characters
                ' runs both branches and this one wins. For example, "CORP\a@b" ends with
                ' ResetUserName "CORP\a" and FQDN "b".
                If UserName.Text.Contains("@") Then

                    Dim Chars As Char() = New Char(0) {}
                    Chars(0) = "@"
                    Dim ADUserArray = UserName.Text.Split(Chars)

                    ResetUserName = ADUserArray(0)
                    DomainFQDN = ADUserArray(1)

                    ' Here the domain is known by FQDN, so the lookup also supplies the NetBIOS
                    ' name. The FQDN taken from the user name is replaced by the stored one when a
                    ' row matches.
                    dt = Passwordstate.ActiveDirectory.QueryADDomainByFQDN(DomainFQDN)

                    For Each dtRow As DataRow In dt.Rows
                        DomainFQDN = dtRow("FQDN").ToString
                        LDAPString = dtRow("ADDomainLDAP").ToString
                        DomainName = dtRow("ADDomainNetBIOS").ToString
                        LDAP = dtRow("LDAP")
                    Next

                End If

                ' get the encrypted password and account login credentials
                dt = Passwordstate.PrivilegedAccount.QueryPrivilegedAccount(CStr(PrivAccountId), "", True)

                ' The password read here is the stored, encrypted value. It is handed unchanged to
                ' ProcessActiveDirectoryActions as the privileged credential.
                For Each dtRow As DataRow In dt.Rows
                    PrivAccountUserName = dtRow("UserName").ToString
                    PrivAccountPassword = dtRow("Password").ToString
                Next

                dt.Dispose()

            End If

            ' If the user wishes to override the Current Date Should Be with something less than Change Password Every, then set it here if possible
            If Update_SecuritySettings Then
                ' A non-zero ResetExpiryDate moves the expiry date to today plus that many days,
                ' replacing the date picked on the page. For example, 30 gives today's date plus
                ' 30 days at midnight.
                If Session("ResetExpiryDate") <> 0 Then
                    Raddatepicker1.DbSelectedDate = Passwordstate.Common.GetCurrentDateTime().Date.AddDays(CDbl(Session("ResetExpiryDate")))
                End If
            End If

            ' We will always retrieve these Generic Fields from the database, so we make sure we update them correctly with their original values

            Dim GenericValue1 As Object = Nothing
            Dim GenericValue2 As Object = Nothing
            Dim GenericValue3 As Object = Nothing
            Dim GenericValue4 As Object = Nothing
            Dim GenericValue5 As Object = Nothing
            Dim GenericValue6 As Object = Nothing
            Dim GenericValue7 As Object = Nothing
            Dim GenericValue8 As Object = Nothing
            Dim GenericValue9 As Object = Nothing
            Dim GenericValue10 As Object = Nothing

            ' The type code picks which of the field's controls holds its value: 1 and 7 read the
            ' plain text box, 2 free text, 3 the password box, 4 the select list, 5 the radio list
            ' and 6 the date picker. Any other code leaves the value Nothing, and that Nothing is
            ' passed to UpdatePassword.
            Select Case GenericField1FieldType.Text
                Case 1
                    GenericValue1 = GenericField1.Text
                Case 2
                    GenericValue1 = GenericField1FreeText.Text
                Case 3
                    GenericValue1 = GenericField1Password.Text
                Case 4
                    GenericValue1 = GenericField1Select.SelectedValue
                Case 5
                    GenericValue1 = GenericField1Radio.SelectedValue
                Case 6
                    GenericValue1 = GenericField1Date.DbSelectedDate
                Case 7
                    ' could be an enabled password field as well, but without the permission to edit
                    GenericValue1 = GenericField1.Text
            End Select

            ' Each of the following blocks uses the same code-to-control mapping for its own field
            ' number. A change to the mapping must be repeated in all ten.
            Select Case GenericField2FieldType.Text
                Case 1
                    GenericValue2 = GenericField2.Text
                Case 2
                    GenericValue2 = GenericField2FreeText.Text
                Case 3
                    GenericValue2 = GenericField2Password.Text
                Case 4
                    GenericValue2 = GenericField2Select.SelectedValue
                Case 5
                    GenericValue2 = GenericField2Radio.SelectedValue
                Case 6
                    GenericValue2 = GenericField2Date.DbSelectedDate
                Case 7
                    ' could be an enabled password field as well, but without the permission to edit
                    GenericValue2 = GenericField2.Text
            End Select

            Select Case GenericField3FieldType.Text
                Case 1
                    GenericValue3 = GenericField3.Text
                Case 2
                    GenericValue3 = GenericField3FreeText.Text
                Case 3
                    GenericValue3 = GenericField3Password.Text
                Case 4
                    GenericValue3 = GenericField3Select.SelectedValue
                Case 5
                    GenericValue3 = GenericField3Radio.SelectedValue
                Case 6
                    GenericValue3 = GenericField3Date.DbSelectedDate
                Case 7
                    ' could be an enabled password field as well, but without the permission to edit
                    GenericValue3 = GenericField3.Text
            End Select

            Select Case GenericField4FieldType.Text
                Case 1
                    GenericValue4 = GenericField4.Text
                Case 2
                    GenericValue4 = GenericField4FreeText.Text
                Case 3
                    GenericValue4 = GenericField4Password.Text
                Case 4
                    GenericValue4 = GenericField4Select.SelectedValue
                Case 5
                    GenericValue4 = GenericField4Radio.SelectedValue
                Case 6
                    GenericValue4 = GenericField4Date.DbSelectedDate
                Case 7
                    ' could be an enabled password field as well, but without the permission to edit
                    GenericValue4 = GenericField4.Text
            End Select

            Select Case GenericField5FieldType.Text
                Case 1
                    GenericValue5 = GenericField5.Text
                Case 2
                    GenericValue5 = GenericField5FreeText.Text
                Case 3
                    GenericValue5 = GenericField5Password.Text
                Case 4
                    GenericValue5 = GenericField5Select.SelectedValue
                Case 5
                    GenericValue5 = GenericField5Radio.SelectedValue
                Case 6
                    GenericValue5 = GenericField5Date.DbSelectedDate
                Case 7
                    ' could be an enabled password field as well, but without the permission to edit
                    GenericValue5 = GenericField5.Text
            End Select

            Select Case GenericField6FieldType.Text
                Case 1
                    GenericValue6 = GenericField6.Text
                Case 2
                    GenericValue6 = GenericField6FreeText.Text
                Case 3
                    GenericValue6 = GenericField6Password.Text
                Case 4
                    GenericValue6 = GenericField6Select.SelectedValue
                Case 5
                    GenericValue6 = GenericField6Radio.SelectedValue
                Case 6
                    GenericValue6 = GenericField6Date.DbSelectedDate
                Case 7
                    ' could be an enabled password field as well, but without the permission to edit
                    GenericValue6 = GenericField6.Text
            End Select

            Select Case GenericField7FieldType.Text
                Case 1
                    GenericValue7 = GenericField7.Text
                Case 2
                    GenericValue7 = GenericField7FreeText.Text
                Case 3
                    GenericValue7 = GenericField7Password.Text
                Case 4
                    GenericValue7 = GenericField7Select.SelectedValue
                Case 5
                    GenericValue7 = GenericField7Radio.SelectedValue
                Case 6
                    GenericValue7 = GenericField7Date.DbSelectedDate
                Case 7
                    ' could be an enabled password field as well, but without the permission to edit
                    GenericValue7 = GenericField7.Text
            End Select

            Select Case GenericField8FieldType.Text
                Case 1
                    GenericValue8 = GenericField8.Text
                Case 2
                    GenericValue8 = GenericField8FreeText.Text
                Case 3
                    GenericValue8 = GenericField8Password.Text
                Case 4
                    GenericValue8 = GenericField8Select.SelectedValue
                Case 5
                    GenericValue8 = GenericField8Radio.SelectedValue
                Case 6
                    GenericValue8 = GenericField8Date.DbSelectedDate
                Case 7
                    ' could be an enabled password field as well, but without the permission to edit
                    GenericValue8 = GenericField8.Text
            End Select

            Select Case GenericField9FieldType.Text
                Case 1
                    GenericValue9 = GenericField9.Text
                Case 2
                    GenericValue9 = GenericField9FreeText.Text
                Case 3
                    GenericValue9 = GenericField9Password.Text
                Case 4
                    GenericValue9 = GenericField9Select.SelectedValue
                Case 5
                    GenericValue9 = GenericField9Radio.SelectedValue
                Case 6
                    GenericValue9 = GenericField9Date.DbSelectedDate
                Case 7
                    ' could be an enabled password field as well, but without the permission to edit
                    GenericValue9 = GenericField9.Text
            End Select

            ' A date field (code 6) passes the picker's DbSelectedDate object as it is; the other
            ' codes pass strings.
            Select Case GenericField10FieldType.Text
                Case 1
                    GenericValue10 = GenericField10.Text
                Case 2
                    GenericValue10 = GenericField10FreeText.Text
                Case 3
                    GenericValue10 = GenericField10Password.Text
                Case 4
                    GenericValue10 = GenericField10Select.SelectedValue
                Case 5
                    GenericValue10 = GenericField10Radio.SelectedValue
                Case 6
                    GenericValue10 = GenericField10Date.DbSelectedDate
                Case 7
                    ' could be an enabled password field as well, but without the permission to edit
                    GenericValue10 = GenericField10.Text
            End Select

            Dim objPassword As String = ""

            ' If we are saving the Password is ViewState, we need to retrieve it from Session Cache
            If Session("HidePasswords") = True And Session("Permission") <> "A" Then
                ' When passwords are hidden for users without "A" permission, an unchanged box may
                ' not hold the real value, so the stored password is read back by PasswordID
                ' instead of saving the box's text.
                If OriginalPassword.Text <> Password.Text Then
                    objPassword = Password.Text
                Else
                    objPassword = Passwordstate.Password.QueryPasswordValue(Session("PasswordID"))
                End If
            Else
                objPassword = Password.Text
            End If

            ' "-" and an empty value both mean no image, and ImageId then stays 0.
            If ImageComboBox.SelectedValue <> "-" And ImageComboBox.SelectedValue <> "" Then
                ImageId = ImageComboBox.SelectedValue
            End If

            ' A non-empty LinkID means the record is linked to others. Every record carrying that
            ' LinkID is then updated together, each under its own list name and list ID.
            If LinkID.Text <> "" Then

                Dim sql_linkid As String = ""
                Dim rowsAffected As Integer = 0
                ' The configured connection string is used with the SQL Server Native Client OLE
                ' DB provider prepended.
                Dim db_linkid As OleDb.OleDbConnection = New OleDb.OleDbConnection("Provider=SQLNCLI11;" & System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                Dim cmd_linkid As OleDb.OleDbCommand = New OleDb.OleDbCommand(sql_linkid, db_linkid)
                Dim dr_linkid As OleDb.OleDbDataReader = Nothing

                Try
                db_linkid.Open()

                sql_linkid = "SELECT Passwords.PasswordID, Passwords.Title, PasswordLists.PasswordList, Passwords.PasswordListID "
                sql_linkid += "FROM [Passwords] "
                sql_linkid += "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                sql_linkid += "WHERE (Passwords.LinkID = ?) "
                ' The subquery returns rows only when the current record itself carries the posted
                ' LinkID. If it doesn't, no record is updated, not even the current one.
                sql_linkid += "AND Passwords.LinkID IN (SELECT CurrentPassword.LinkID FROM [Passwords] AS CurrentPassword WHERE CurrentPassword.PasswordID = ?)"

                cmd_linkid = New OleDb.OleDbCommand(sql_linkid, db_linkid)
                ' OLE DB uses positional "?" markers, so the parameter names are ignored. These
                ' two calls must stay in the same order as the markers in the SQL.
                cmd_linkid.Parameters.AddWithValue("LinkID", LinkID.Text)
                cmd_linkid.Parameters.AddWithValue("PasswordID", Session("PasswordID"))

                dr_linkid = cmd_linkid.ExecuteReader

                If dr_linkid.HasRows Then

                    While dr_linkid.Read

                        ' The field update and the access removal happen only when
                        ' FieldsHaveBeenChanged reports a change. The security settings after this
                        ' block are written for every linked record either way.
                        If FieldsHaveBeenChanged() Then
                            ' Editor content is cut to its first 8000 characters; shorter content
                            ' passes through whole.
                            Passwordstate.Password.UpdatePassword(dr_linkid("PasswordID"), Title_Field.Text, UserName.Text, Description.Text, GenericValue1, GenericValue2, GenericValue3, _
                                                            GenericValue4, GenericValue5, GenericValue6, GenericValue7, GenericValue8, GenericValue9, GenericValue10, _
                                                            ImageId, Microsoft.VisualBasic.Left(RadEditor1.Content, 8000), URL.Text, objPassword, Raddatepicker1.DbSelectedDate, _
                                                            dr_linkid("PasswordList").ToString, dr_linkid("PasswordListID"), True)

                            If Update_SecuritySettings Then
                                ' After a password change, records flagged to expire access on
                                ' change have their access removed. The empty strings are passed
                                ' as-is to RemovePasswordAccess.
                                If Passwordstate.Password.QueryAccessExpiresOnPasswordChange(dr_linkid("PasswordID")) Then
                                    Passwordstate.Password.RemovePasswordAccess("", dr_linkid("PasswordID"), Title_Field.Text, dr_linkid("PasswordListID"), dr_linkid("PasswordList").ToString, "", "")
                                End If
                            End If
                        End If

                        ' Update the HA Security Settings
                        Passwordstate.Password.UpdatePasswordSecuritySettings(dr_linkid("PasswordID"), dr_linkid("PasswordListID"), RequiresCheckOut.Checked, ChangeOnCheckin.Checked, CheckInHour.SelectedValue, CheckInMin.SelectedValue, AllowExport.Checked)

                    End While

                End If

                Finally
                    ' The reader is released before its command and connection. The Finally runs
                    ' even when an update inside the loop throws, and that exception then reaches
                    ' the outer Catch.
                    If dr_linkid IsNot Nothing Then dr_linkid.Dispose()
                    cmd_linkid.Dispose()
                    db_linkid.Dispose()
                End Try

            Else

                If FieldsHaveBeenChanged() Then
                    ' In the unlinked case, the record, its list name and its list ID all come
                    ' from the session rather than from a query.
                    Passwordstate.Password.UpdatePassword(Session("PasswordID"), Title_Field.Text, UserName.Text, Description.Text, GenericValue1, GenericValue2, GenericValue3, _
                                                    GenericValue4, GenericValue5, GenericValue6, GenericValue7, GenericValue8, GenericValue9, GenericValue10, _
                                                    ImageId, Microsoft.VisualBasic.Left(RadEditor1.Content, 8000), URL.Text, objPassword, Raddatepicker1.DbSelectedDate, _
                                                    Session("PasswordList"), Session("PasswordListID"), True)

                    If Update_SecuritySettings Then
                        If Passwordstate.Password.QueryAccessExpiresOnPasswordChange(Session("PasswordID")) Then
                            Passwordstate.Password.RemovePasswordAccess("", Session("PasswordID"), Title_Field.Text, Session("PasswordListID"), Session("PasswordList"), "", "")
                        End If
                    End If
                End If

                ' Update the HA Security Settings
                Passwordstate.Password.UpdatePasswordSecuritySettings(Session("PasswordID"), Session("PasswordListID"), RequiresCheckOut.Checked, ChangeOnCheckin.Checked, CheckInHour.SelectedValue, CheckInMin.SelectedValue, AllowExport.Checked)

            End If

            ' AD actions run only for AD records whose actions tab is shown, and only when at
            ' least one of the four action boxes is ticked.
            If PerformADActions And RadTabStrip1.FindTabByText("Active Directory Actions").Visible Then
                If UnlockAccountCheckbox.Checked = True Or ChangePasswordFirstLoginCheckbox.Checked = True Or DisableAccountCheckbox.Checked = True Or EnableAccountCheckbox.Checked = True Then
                    EnablePasswordReset = ProcessActiveDirectoryActions(ResetUserName, DomainFQDN, PrivAccountUserName, PrivAccountPassword, LDAP)
                End If
            End If

            ' Scripting randomly assigns a GUID value to these Web_User_ID fields.  Should only be updated if the values are different to what they were
            ' If this fields are blank, we aren't interested in updating.  All this is important because these values could be set on the Add pages as well.
            If WebUser_ID.Text <> OriginalWebUser_ID.Text Or WebPassword_ID.Text <> OriginalWebPassword_ID.Text Then
                ' The update is keyed by both PasswordID and LinkID, so a linked record is updated
                ' by its link as well as its own ID.
                Passwordstate.Password.UpdateBrowserExtensionFormFields(Session("PasswordID"), LinkID.Text, WebUser_ID.Text, WebPassword_ID.Text)
            End If

            ' The hour and minute selections are joined into a time string, for example "14" and
            ' "30" give "14:30". The same is done for the heartbeat time on the next line.
            Dim EnableResetSchedule_Time = AG_HourRadComboBox.SelectedValue & ":" & AG_MinuteRadComboBox.SelectedValue
            Dim HeartBeatTime = Val_HourRadComboBox.SelectedValue & ":" & Val_MinuteRadComboBox.SelectedValue

            Dim ValidateOnHostID As String = "0"
            Dim ResetOnDomain As String = "0"

            ' Reset and heartbeat options are saved only when the reset section is visible.
            ' Otherwise the stored options stay as they were.
            If PasswordResetDiv.Visible Then

                If DomainOrHost.Entries.Count <> "0" Then
                    ' The first DomainOrHost entry's value is stored as the reset domain for
                    ' Active Directory records, and as the validation host for any other image.
                    ' The unused one stays "0".
                    If ImageComboBox.SelectedItem.Text = "Active Directory" Then
                        ResetOnDomain = DomainOrHost.Entries.Item(0).Value.ToString
                    Else
                        ValidateOnHostID = DomainOrHost.Entries.Item(0).Value.ToString
                    End If
                End If

                ' CInt throws when AddDaysToExpiryDate isn't a number. The Catch then takes over,
                ' the updates already made stay in place and no success script is sent.
                Passwordstate.Password.UpdateResetAndHeartbeatOptions(Session("PasswordID"), EnablePasswordResetSchedule.Checked, EnableResetSchedule_Time, CInt(AddDaysToExpiryDate.Text), _
                    PasswordResetEnabled.Checked, Scripts.SelectedValue, PrivilegedAccounts.SelectedValue, HeartBeatTime, HeartbeatEnabled.Checked, ValidationScripts.SelectedValue, _
                    ValidateOnHostID, ResetOnDomain, ValidatewithPrivAccount.Checked)

            End If

            Session("AccessReason") = Nothing

            ' This cleanup must stay after every step that reads Session("PasswordID"). Coming
            ' from the home page, the list ID is reset to the folder ID and the open record is
            ' cleared.
            If Request.QueryString("NavFrom") = "PasswordsHome" Then
                Session("PasswordListID") = Session("PasswordFolderID")
                Session.Remove("PasswordID")
            End If

            Script = "SaveButtonClicked('Password successfully Saved.', '');"

            ' The startup script is reached only when every step above succeeded, so the client
            ' sees the success message only on a full save.
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "SaveButtonClicked1", Script, True)

        Catch ex As Exception
            ' Errors are kept in the session and written to the debug log rather than rethrown.
            ' The page therefore returns normally, without the success script.
            HttpContext.Current.Session("ErrorCode") = ex.Message.ToString
            HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString
            Passwordstate.Common.AddDebugInfoData("General Error", "Error Code = " + ex.Message.ToString + ", StackTrace = " + ex.StackTrace.ToString, "Error")
        End Try
    End Sub

#End Region

#End Region

End Class
