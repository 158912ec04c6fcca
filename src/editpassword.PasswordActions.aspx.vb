' Code-behind for the password edit page: it loads saved generator options into form fields and
' generates new passwords from them, audits clipboard copies and password reveals, and loads and
' checks a bad-password list. It also runs a heartbeat that tests the entered credentials and
' applies Active Directory account actions. The handlers share Session values (PasswordListID,
' PasswordID, PasswordList, the user's name and ID, AccessReason) for audit records. They send
' results to the browser as startup scripts or an Ajax alert.
' PopulateHiddenPasswordGeneratorFields must fill the option controls before
' GeneratePasswordButton_Click parses them, and ReturnBadPasswordsArray must fill
' badPasswordsArray before CheckForBadPasswords reads it.
#Region "Imports"
Imports System.Data.SqlClient
Imports System.Data
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Web.Security.AntiXss
Imports System.Configuration
Imports System.IO
Imports System.Linq
Imports System.Web.Script.Serialization
Imports System.Security.Cryptography
Imports System.Drawing
Imports System.DirectoryServices

#End Region

Partial Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page

#Region "Private Functions - Populate Generator Options"

    ''' <summary>
    ''' Copies one generator's stored options into the page's option controls, which
    ''' GeneratePasswordButton_Click later reads back as generator arguments.
    ''' </summary>
    Private Sub PopulateHiddenPasswordGeneratorFields(ByVal PasswordGeneratorID As Integer)

        Dim dt As New DataTable
        ' The DataTable created on the line above is replaced at once by the query result, and
        ' only the returned table is disposed at the end.
        dt = Passwordstate.PasswordGenerator.QueryPasswordGeneratorOptions(PasswordGeneratorID)
        Dim dr As DataRow
        ' Redirect with False does not end the response, so execution continues to dt.Dispose.
        ' FunctionCall records where the missing record was detected.
        If dt.Rows.Count = 0 Then
            System.Web.HttpContext.Current.Session("FunctionCall") = "Page = " + Page.Request.Url.AbsolutePath + ", " + "Method = " + System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            ' A generator ID should give one row; if more came back, each row overwrites the
            ' controls and the last row wins.
            For Each dr In dt.Rows

                ' Assigned without ToString, so these two columns must hold values that convert
                ' implicitly to Boolean; a DBNull here raises an exception.
                PG_IncludeAlphaSpecial.Checked = dr("PG_IncludeAlphaSpecial")
                PG_IncludeWordPhrases.Checked = dr("PG_IncludeWordPhrases")

                ' Numeric limits go into text controls as strings; the generate handler turns them
                ' back into integers with CInt, so these must hold whole numbers.
                MinLength.Text = dr("PG_MinLength").ToString
                MaxLength.Text = dr("PG_MaxLength").ToString
                LowerCaseChars.Checked = dr("PG_LowerCaseChars").ToString
                UpperCaseChars.Checked = dr("PG_UpperCaseChars").ToString
                NumberChars.Checked = dr("PG_NumericChars").ToString
                IncludeHigherAlphaRatio.Checked = dr("PG_HigherAlphaRatio").ToString
                IncludeAmbiguousChars.Checked = dr("PG_AmbiguousChars").ToString
                IncludeSpecialChars.Checked = dr("PG_SpecialChars").ToString
                SpecialChars.Text = dr("PG_SpecialCharsText").ToString
                IncludeBrackets.Checked = dr("PG_BracketChars").ToString
                BracketChars.Text = dr("PG_BracketCharsText").ToString

                ' Pattern mode and word-phrase settings are loaded even when unused, so switching
                ' modes on the client needs no reload.
                PG_GeneratePattern.Checked = dr("PG_GeneratePattern")
                PG_Pattern.Text = dr("PG_Pattern").ToString
                PG_NumberOfWords.Text = dr("PG_NumberOfWords").ToString
                PG_MaximumWordLength.Text = dr("PG_MaximumWordLength").ToString
                PG_PrefixAppendWords.Text = dr("PG_PrefixAppendWords").ToString
                PG_SeparateWordsWith.Text = dr("PG_SeparateWordsWith").ToString

                PG_ExcludeChars.Text = dr("PG_ExcludeChars").ToString
            Next

        End If

        ' Runs on both branches, including after the not-found redirect, since that redirect does
        ' not end the response.
        dt.Dispose()

    End Sub

#End Region

#Region "Button Clicks"

    ''' <summary>
    ''' Builds a new password from the option controls and puts it in both the Password and
    ''' ConfirmPassword boxes, so the pair always matches after generation.
    ''' </summary>
    Protected Sub GeneratePasswordButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GeneratePasswordButton.Click

        Dim newPassword As String = ""
        Dim script As String

        ' CInt parses the length and word-count text boxes and the session list ID; empty or
        ' non-numeric text raises an exception here before any field is touched.
        newPassword = Passwordstate.RandomPassword.Generate(PG_IncludeAlphaSpecial.Checked, PG_IncludeWordPhrases.Checked, CInt(MinLength.Text), CInt(MaxLength.Text), LowerCaseChars.Checked, UpperCaseChars.Checked, NumberChars.Checked, _
                                                       IncludeHigherAlphaRatio.Checked, IncludeAmbiguousChars.Checked, IncludeSpecialChars.Checked, SpecialChars.Text, IncludeBrackets.Checked, BracketChars.Text, CInt(PG_NumberOfWords.Text), CInt(PG_MaximumWordLength.Text), _
                                                       PG_PrefixAppendWords.Text, PG_SeparateWordsWith.Text, CInt(Session("PasswordListID")), PG_ExcludeChars.Text, PG_GeneratePattern.Checked, PG_Pattern.Text)

        ' In SingleLine mode Text is echoed back to the browser; a Password-mode TextBox does not
        ' render its Text, so the else branch writes the value attribute instead to keep the new
        ' password visible in the form.
        If Password.TextMode = TextBoxMode.SingleLine Then
            Password.Text = newPassword
            ConfirmPassword.Text = newPassword
            CopyClipboard.Attributes("PasswordValue") = newPassword
            Password.Focus()
        Else
            ' Attributes.Add on an existing key replaces the rendered value, so clicking generate
            ' more than once leaves only the latest password.
            Password.Attributes.Add("value", newPassword)
            ConfirmPassword.Attributes.Add("value", newPassword)
            CopyClipboard.Attributes("PasswordValue") = newPassword
            Password.Focus()
        End If

        ' Asks the browser to re-run its compliance check, as the new value was set on the server
        ' and fired no client-side change events.
        script = "BeginPasswordCheckCompliance();"
        ScriptManager.RegisterStartupScript(Me, Me.GetType, "BeginPasswordCheckCompliance4", script.ToString, True)

    End Sub

    ''' <summary>
    ''' Writes an audit record when the client reports a copy to the clipboard, then asks the top
    ''' frame to start clearing the clipboard.
    ''' </summary>
    Protected Sub AddAuditLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddAuditLink.Click

        Dim script As String
        Dim results() As String
        Dim passwordName As String = ""
        Dim passwordFieldLabel As String = ""

        Dim CopyType As String
        Dim Title, Description, UserName, KeyValue, reason, passwordFieldText As String

        Dim descriptionMessage As String = ""
        Dim passwordFieldLabelMessage As String = ""

        KeyValue = ""

        Title = Title_Field.Text
        Description = Me.Description.Text
        UserName = Me.UserName.Text
        reason = ""
        passwordFieldText = ""

        ' The hidden field carries a "¿"-separated string filled by the client; only its first
        ' segment, the key naming the copied field, is used here.
        Dim hiddenPassword As String = hiddenPasswordField.Value.ToString()
        ' An empty hidden field still yields one element, an empty key, which falls to the
        ' UserName branch below.
        results = hiddenPassword.Split("¿")
        KeyValue = results(0)


        ' Any of the eleven password keys counts as a password copy; every other key, including
        ' unexpected ones, is audited as a UserName copy.
        If KeyValue = "Password" Or KeyValue = "GenericField1Password" Or KeyValue = "GenericField2Password" Or KeyValue = "GenericField3Password" Or KeyValue = "GenericField4Password" Or KeyValue = "GenericField5Password" Or KeyValue = "GenericField6Password" Or KeyValue = "GenericField7Password" Or KeyValue = "GenericField8Password" Or KeyValue = "GenericField9Password" Or KeyValue = "GenericField10Password" Then

            passwordName = "Password Copied to Clipboard"

            ' For a generic field the field's label is added in brackets, e.g. key
            ' "GenericField3Password" with label "PIN" gives "(PIN)"; the main "Password" key
            ' matches no case and leaves the text empty.
            Select Case KeyValue
                Case "GenericField1Password"
                    passwordFieldText = "(" + GenericField1Label.Text + ")"
                Case "GenericField2Password"
                    passwordFieldText = "(" + GenericField2Label.Text + ")"
                Case "GenericField3Password"
                    passwordFieldText = "(" + GenericField3Label.Text + ")"
                Case "GenericField4Password"
                    passwordFieldText = "(" + GenericField4Label.Text + ")"
                Case "GenericField5Password"
                    passwordFieldText = "(" + GenericField5Label.Text + ")"
                Case "GenericField6Password"
                    passwordFieldText = "(" + GenericField6Label.Text + ")"
                Case "GenericField7Password"
                    passwordFieldText = "(" + GenericField7Label.Text + ")"
                Case "GenericField8Password"
                    passwordFieldText = "(" + GenericField8Label.Text + ")"
                Case "GenericField9Password"
                    passwordFieldText = "(" + GenericField9Label.Text + ")"
                Case "GenericField10Password"
                    passwordFieldText = "(" + GenericField10Label.Text + ")"
            End Select
            ' Reads like "Jane Doe (jdoe) copied the password (PIN) for 'Mail' (Shared) to the
            ' clipboard. ", with the first name, surname, user ID and list name taken from
            ' Session.
            reason = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") copied the password " & passwordFieldText & " for '" & Title_Field.Text & "' (" & Session("PasswordList") & ") to the clipboard. "

            ' Title is always included; UserName and Description only when not empty, e.g. "(Title
            ' = Mail, UserName = jdoe)." when Description is blank.
            descriptionMessage = "(Title = " & Title
            If Not UserName = "" Then descriptionMessage = descriptionMessage & ", UserName = " & UserName
            If Not Description = "" Then descriptionMessage = descriptionMessage & ", Description = " & Description
            reason = reason + descriptionMessage + ")."

            ' Subscribers are notified only for the main password, not for copies of generic
            ' password fields.
            If KeyValue = "Password" Then
                Passwordstate.Email.NotifySubscribers("Password Copied To Clipboard", CInt(Session("PasswordListID")), Session("PasswordList"), CInt(Session("PasswordID")), Title_Field.Text, "")
            End If

        Else

            ' The UserName branch builds the same Title/UserName/Description suffix but sends no
            ' subscriber notification.
            passwordName = "UserName Copied to Clipboard"

            reason = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") copied the UserName for '" & Title_Field.Text & "' (" & Session("PasswordList") & ") to the clipboard. "

            descriptionMessage = "(Title = " & Title
            If Not UserName = "" Then descriptionMessage = descriptionMessage & ", UserName = " & UserName
            If Not Description = "" Then descriptionMessage = descriptionMessage & ", Description = " & Description
            reason = reason + descriptionMessage + ")."

        End If

        ' The access reason the user gave when opening the record, if any, is added after the
        ' sentence.
        If Not Session("AccessReason") = "" Then
            reason += " Reason: " & Session("AccessReason")
            ' Adds a full stop only if the reason lacks one, e.g. "needed for patching" becomes "
            ' Reason: needed for patching."
            If Right(Session("AccessReason"), 1) <> "." Then reason += "."
        End If

        ' The audit entry's title is the passwordName set above, so the log separates password
        ' copies from UserName copies.
        Passwordstate.Audit.AddAuditing(passwordName, reason, CInt(Session("PasswordListID")), CInt(Session("PasswordID")))

        ' "top." targets the outermost frame, which hosts the clipboard-clearing routine when this
        ' page is shown inside another.
        script = "top.initiateClipboardClear();"
        ScriptManager.RegisterStartupScript(Me, Me.GetType, "initiateClipboardClear", script.ToString, True)

    End Sub

    ''' <summary>
    ''' Returns the string "True" when the password hits the bad-password list and an empty string
    ''' otherwise, so callers test for "True", not a Boolean.
    ''' </summary>
    Protected Function CheckForBadPasswords(ByVal strPassword As String) As String

        Dim badPasswordsFound As String = ""
        ' Lowercased to match the lowercased list entries, making both modes case-insensitive:
        ' "PassWord" is checked as "password".
        strPassword = LCase(strPassword)

        ' When the session setting is False only an exact whole-password match counts; otherwise
        ' any list entry found inside the password counts.
        If Session("UseRegExMatchingBadPasswords") = False Then
            If badPasswordsArray.IndexOf(strPassword) <> -1 Then
                badPasswordsFound = "True"
            End If
        Else
            ' Substring mode, e.g. "summer2024x" is rejected if "summer" is listed; the loop stops
            ' at the first hit since one is enough.
            For Each badPassword As String In badPasswordsArray
                If strPassword.Contains(badPassword) Then
                    badPasswordsFound = "True"
                    Exit For
                End If
            Next
        End If

        ' With an empty badPasswordsArray both modes return the empty string, so every password
        ' passes.
        Return badPasswordsFound

    End Function

    ''' <summary>
    ''' Fills badPasswordsArray for server-side checks and the BadPasswords text control for
    ''' client-side use from the same query.
    ''' </summary>
    Public Sub ReturnBadPasswordsArray()
        ' Only the text control is reset; badPasswordsArray is appended to, so entries already in
        ' it stay and a second call adds them again.
        BadPasswords.Text = ""
        Using conn As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            conn.Open()

            ' Entries come back longest first and are kept lowercased, as CheckForBadPasswords
            ' compares them with the lowercased password. Each one is also written to BadPasswords
            ' as stored, followed by "¿", so the text ends with a separator, e.g. "qwerty¿abc¿".
            Dim sql As String = "SELECT BadPassword FROM [BadPasswords] ORDER BY LEN(BadPassword) DESC"

            Dim objSQLCommand As New SqlCommand(sql, conn)
            Dim reader As SqlDataReader = objSQLCommand.ExecuteReader()
            If reader.HasRows Then
                Do While reader.Read()
                    badPasswordsArray.Add(LCase(reader("BadPassword").ToString))
                    BadPasswords.Text += reader("BadPassword").ToString & "¿"
                Loop
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Tests the entered username and password against the chosen domain or host through the
    ''' heartbeat routine, after checking that every input it needs is present.
    ''' </summary>
    Protected Sub CheckPasswordButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles CheckPasswordButton.Click

        Dim isActiveDirectory As Boolean = True
        Dim popupScript As String = ""
        Dim allRequiredFieldsSpecified As Boolean = True
        Dim domainName As String = ""
        Dim hostName As String = ""
        Dim accountType As String = ""
        Dim validationScriptID As String = "0"
        Dim privilegedAccountID As String = "0"
        Dim heartbeatSucceeded As Boolean = False
        ' "\n" stays a literal backslash-n in VB; it becomes a line break only when the text is
        ' used as a JavaScript string by the alert.
        Dim popUpMessage As String = "Please select the following before a Heartbeat is performed:\n\n"

        ' Validation Check of all Required Fields 
        accountType = ImageComboBox.SelectedItem.Text
        validationScriptID = ValidationScripts.SelectedValue

        ' Each check that fails adds its own line, so one alert can list every missing item at
        ' once.
        If UserName.Text = "" Or Password.Text = "" Then
            allRequiredFieldsSpecified = False
            popUpMessage += "Username or Password not Specified.\n"
        End If

        If accountType = "" Then
            allRequiredFieldsSpecified = False
            popUpMessage += "No Account Type Selected.\n"
        End If

        ' Entries.Count is compared with the string "0" through implicit conversion; only the
        ' first entry is used later, so extra entries are ignored.
        If DomainOrHost.Entries.Count = "0" Then
            allRequiredFieldsSpecified = False
            popUpMessage += "No Domain or Host Selected.\n"
        End If

        ' "0" is the value for no selection; the privileged-account list below uses the same
        ' convention.
        If validationScriptID = "0" Then
            allRequiredFieldsSpecified = False
            popUpMessage += "No Validation Script Selected.\n"
        End If

        ' The branch runs only when the basic checks passed, so it can read Entries.Item(0)
        ' knowing at least one entry exists.
        If allRequiredFieldsSpecified Then

            ' An exact text match on "Active Directory" treats the entry as a domain; any other
            ' account type treats it as a host name.
            If accountType = "Active Directory" Then
                isActiveDirectory = True
                domainName = DomainOrHost.Entries.Item(0).Value.ToString
            Else
                isActiveDirectory = False
                hostName = DomainOrHost.Entries.Item(0).Value.ToString
                ' A privileged account is only required for non-directory accounts, and only when
                ' the option is ticked; otherwise privilegedAccountID stays "0".
                If ValidatewithPrivAccount.Checked Then
                    privilegedAccountID = PrivilegedAccounts.SelectedValue
                    If privilegedAccountID = "0" Then
                        allRequiredFieldsSpecified = False
                        popUpMessage += "You have the option ticked to Validate using a Privileged Account , but no Privileged Account is selected.\n"
                    End If
                End If
            End If

        End If

        ' Display a Pop-up screen if not all required fields specified
        If Not allRequiredFieldsSpecified Then
            ' Shows all collected problems in one Ajax alert and skips the heartbeat.
            Me.RadAjaxManager1.Alert(popUpMessage)
        Else

            ' Execute the Heartbeat Process
            If isActiveDirectory Then
                ' The directory call passes the domain and blanks for host, privileged account,
                ' title and URL; the host call below fills those instead.
                heartbeatSucceeded = Passwordstate.Password.ProcessAccountHeartbeatFromEditAddScreen(Session("PasswordID"), Session("PasswordListID"), "", domainName, accountType, UserName.Text, Password.Text, validationScriptID, "", "", "")
            Else
                heartbeatSucceeded = Passwordstate.Password.ProcessAccountHeartbeatFromEditAddScreen(Session("PasswordID"), Session("PasswordListID"), hostName, "", accountType, UserName.Text, Password.Text, validationScriptID, privilegedAccountID, Title_Field.Text, URL.Text)
            End If

            ' Only pass or fail comes back; failure details are left to the audit records, as the
            ' message tells the user.
            If heartbeatSucceeded Then
                popupScript = "displayPopupMessage('Username and Password Correct.');"
            Else
                popupScript = "displayPopupMessage('Failure - Please check auditing data for reason.');"
            End If

            ' The button image is set to the red heartbeat icon after a completed heartbeat,
            ' whether it passed or failed.
            CheckPasswordButton.ImageUrl = "~/images/red-heartbeat-16.png"
            ScriptManager.RegisterStartupScript(Me, Me.GetType, "MyPopup1", popupScript.ToString, True)

        End If

    End Sub


#End Region

#Region "Password Field Button Clicks"

    ''' <summary>
    ''' Binds to the directory as the privileged account, finds the user by sAMAccountName, applies
    ''' each ticked action with its own commit, and audits the outcome. Returns True only if every
    ''' step ran without an exception.
    ''' </summary>
    Public Function ProcessActiveDirectoryActions(ByVal UserID As String, ByVal FQDN As String, ByVal PrivilegedAccountUserName As String, ByVal PrivilegedAccountPasswword As String, ByVal LDAP As Boolean) As Boolean

        Dim skipProcessing As Boolean = False
        Dim script As String
        Dim succesful As Boolean = False
        Dim ActionsPerformed As String = ""
        Dim AuthenticationType As Integer = 1

        ' False switches from Secure (1) to SecureSocketsLayer (2) authentication and appends port
        ' 636, e.g. "corp.local" becomes "corp.local:636".
        If LDAP.ToString = "False" Then
            AuthenticationType = 2
            FQDN += ":636"
        End If

        Try

            ' The action list is built before any directory call so the failure audit in the Catch
            ' block can still say what was attempted.
            If UnlockAccountCheckbox.Checked Then ActionsPerformed += "Unlock Account, "
            If ChangePasswordFirstLoginCheckbox.Checked Then ActionsPerformed += "Change Password Next Logon, "
            If DisableAccountCheckbox.Checked Then ActionsPerformed += "Disable Account, "
            If EnableAccountCheckbox.Checked Then ActionsPerformed += "Enable Account, "

            ' The bind and search run inside the Try, so bad credentials or an unreachable domain
            ' become a "Password Reset Failed" audit rather than an unhandled error.
            Using entry As New DirectoryEntry("LDAP://" + FQDN, PrivilegedAccountUserName, PrivilegedAccountPasswword, CType(AuthenticationType, AuthenticationTypes))
                Dim mySearcher As New DirectorySearcher(entry)
                ' Backslash is escaped first so the backslashes added for "*", "(", ")" and NUL
                ' are not escaped again; e.g. "a*b" becomes "a\2ab" and matches only that literal
                ' name. A Nothing UserID becomes an empty string.
                Dim escapedUserID As String = If(UserID, "").Replace("\", "\5c").Replace("*", "\2a").Replace("(", "\28").Replace(")", "\29").Replace(Chr(0), "\00")
                mySearcher.Filter = "(SAMAccountName=" + escapedUserID + ")"
                mySearcher.PropertiesToLoad.Add("cn")
                ' FindOne returns Nothing when no account matches; the next line then throws, and
                ' the Catch audits the lookup as a failed action.
                Dim result As SearchResult = mySearcher.FindOne()
                ' The entry taken from the search result gets the same authentication type as the
                ' bind, so its commits use the same secure or SSL channel.
                Dim theUser As DirectoryEntry = result.GetDirectoryEntry()
                theUser.AuthenticationType = CType(AuthenticationType, AuthenticationTypes)

                ' Each action commits on its own, so if a later one throws, earlier ones stay
                ' applied while the whole run is audited as failed.
                If UnlockAccountCheckbox.Checked Then
                    theUser.Properties("LockOutTime").Value = "0" 'unlocks the account
                    theUser.CommitChanges()
                End If

                ' A pwdLastSet of 0 makes the directory require a password change at next logon.
                If ChangePasswordFirstLoginCheckbox.Checked Then
                    theUser.InvokeSet("pwdLastSet", 0)
                    theUser.CommitChanges()
                End If

                ' Assigning userAccountControl replaces the whole flag set, not only the disable
                ' bit; if Disable and Enable are both ticked, Enable runs last and wins.
                If DisableAccountCheckbox.Checked Then
                    theUser.Properties("userAccountControl").Value = "2"
                    theUser.CommitChanges()
                End If

                ' 512 is the normal-account flag with the disable flag (2) cleared, which
                ' re-enables the account.
                If EnableAccountCheckbox.Checked Then
                    theUser.Properties("userAccountControl").Value = "512"
                    theUser.CommitChanges()
                End If

                succesful = True
                ' Drops the trailing ", ", e.g. "Unlock Account, Disable Account, " becomes
                ' "Unlock Account, Disable Account"; an empty list stays empty.
                If ActionsPerformed.Length > 1 Then
                    ActionsPerformed = Left(ActionsPerformed, ActionsPerformed.Length - 2)
                End If

                Dim reason As String = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") successfully processed the Active Directory & Windows Action(s) '" & ActionsPerformed & "' for the password '" & Title_Field.Text & "' (" & Session("PasswordList") & ") with the Active Directory domain '" & FQDN & "'."
                Passwordstate.Audit.AddAuditing("Password Reset Successful", reason, CInt(Session("PasswordListID")), CInt(Session("PasswordID")))

                ' Cleanup is skipped if an action throws; the outer entry is still disposed by the
                ' Using block.
                theUser.Close()
                theUser = Nothing
                result = Nothing
                mySearcher.Dispose()
                mySearcher = Nothing

            End Using

        Catch ex As Exception
            ' Same trimming as on success, so the failure audit lists the attempted actions in the
            ' same form, followed by the exception message.
            If ActionsPerformed.Length > 1 Then
                ActionsPerformed = Left(ActionsPerformed, ActionsPerformed.Length - 2)
            End If
            Dim reason As String = ""
            reason = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") failed to process the Active Directory & Windows Action(s) '" & ActionsPerformed & "' for the password '" & Title_Field.Text & "' (" & Session("PasswordList") & ") with the Active Directory domain '" & FQDN & "'. Error = " & ex.Message.ToString()
            Passwordstate.Audit.AddAuditing("Password Reset Failed", reason, CInt(Session("PasswordListID")), CInt(Session("PasswordID")))
            succesful = False
        End Try

        ' Only failures get a client message; success is reported just through the audit record.
        If Not succesful Then
            script = "ShowVerifyStatus('Error Occurred - Please check Auditing data for more information.');"
            ScriptManager.RegisterStartupScript(Me, Me.GetType, "ShowVerifyStatus", script.ToString, True)
        End If

        Return succesful

    End Function

    ''' <summary>
    ''' Switches generic field 1 between masked and plain display, writing a "Password Viewed" audit
    ''' only when it is revealed.
    ''' </summary>
    Protected Sub GenericField1VisibilityButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenericField1VisibilityButton.Click
        Dim reason As String = ""
        Dim Title, Description, UserName As String
        Dim descriptionMessage As String

        Title = Title_Field.Text
        Description = Me.Description.Text
        UserName = Me.UserName.Text
        descriptionMessage = ""

        ' Each branch re-sets the value attribute so the current password survives the switch; a
        ' Password-mode box would otherwise render empty.
        If GenericField1Password.TextMode = TextBoxMode.SingleLine Then
            GenericField1Password.TextMode = TextBoxMode.Password
            GenericField1VisibilityButton.ImageUrl = "~/images/zoomin.png"
            GenericField1Password.Attributes.Add("value", GenericField1Password.Text)
        Else
            ' Revealing is the only direction audited; hiding again writes no record.
            GenericField1Password.TextMode = TextBoxMode.SingleLine
            GenericField1VisibilityButton.ImageUrl = "~/images/zoomout.png"
            GenericField1Password.Attributes.Add("value", GenericField1Password.Text)

            ' Same sentence and Title/UserName/Description suffix as the clipboard audit, with the
            ' field's label in brackets.
            reason = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField1Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "

            descriptionMessage = "(Title = " & Title
            If Not UserName = "" Then descriptionMessage = descriptionMessage & ", UserName = " & UserName
            If Not Description = "" Then descriptionMessage = descriptionMessage & ", Description = " & Description
            reason = reason + descriptionMessage + ")."

            If Not Session("AccessReason") = "" Then
                reason += " Reason: " & Session("AccessReason")
                If Right(Session("AccessReason"), 1) <> "." Then reason += "."
            End If

            ' The Session IDs pass through CInt, so both must be set to numeric values for the
            ' audit call to succeed.
            Passwordstate.Audit.AddAuditing("Password Viewed", reason, CInt(Session("PasswordListID")), CInt(Session("PasswordID")))
        End If
    End Sub

    ''' <summary>
    ''' Fills generic field 1 with a password made by the generator whose ID is held in
    ''' GenericField1PasswordGeneratorID; unlike the main field there is no confirm box to update.
    ''' </summary>
    Protected Sub GenericField1GeneratePasswordButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenericField1GeneratePasswordButton.Click
        Dim newPassword As String = GeneratePassword(GenericField1PasswordGeneratorID.Text)
        ' Same split as the main generate button: a Password-mode box needs its value attribute
        ' set for the new password to reach the browser.
        If GenericField1Password.TextMode = TextBoxMode.SingleLine Then
            GenericField1Password.Text = newPassword
            CopyClipboard.Attributes("PasswordValue") = newPassword
        Else
            GenericField1Password.Attributes.Add("value", newPassword)
            CopyClipboard.Attributes("PasswordValue") = newPassword
        End If
    End Sub

#End Region

End Class
