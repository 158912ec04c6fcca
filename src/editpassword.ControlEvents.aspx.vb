' Server-side event handlers for the password edit page. They cover revealing and masking two
' extra password fields, writing an audit entry each time one is revealed, and generating
' passwords from either the on-page generator options or a saved generator. They also preselect
' reset and validation scripts from the chosen account type, and hand control to client script for
' the spell-out window and for cancelling. The handlers share state through page controls and
' through session keys such as PasswordListID, PasswordID, PasswordList, AccessReason and SiteID.
' Those keys must already be set when a postback arrives, because the audit text and the
' visibility rules read them directly. Both generate buttons go through GeneratePassword, so
' generator behaviour is defined in one place.
Imports System.Text
Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Passwordstate

Partial Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Each click flips GenericField9Password between masked and plain text. Only the reveal
    ''' direction writes a "Password Viewed" audit entry; masking the field again records nothing.
    ''' </summary>
    Protected Sub GenericField9VisibilityButton_Click(sender As Object, e As ImageClickEventArgs) Handles GenericField9VisibilityButton.Click
        Dim AuditDescription As String = ""
        Dim Title As String = Title_Field.Text
        Dim DescriptionValue As String = Description.Text
        Dim UserNameValue As String = UserName.Text
        Dim RecordDetails As String = ""
        ' The field is plain now, so mask it. An ASP.NET TextBox in Password mode does not render
        ' its Text as the value, so the value attribute is set by hand or the field would come
        ' back empty after the postback.
        If GenericField9Password.TextMode = TextBoxMode.SingleLine Then
            GenericField9Password.TextMode = TextBoxMode.Password
            GenericField9VisibilityButton.ImageUrl = "~/images/zoomin.png"
            GenericField9Password.Attributes.Add("value", GenericField9Password.Text)
        Else
            ' Reveal branch: the field switches to plain text and the icon to zoomout. The value
            ' attribute is set again so both modes render the same content.
            GenericField9Password.TextMode = TextBoxMode.SingleLine
            GenericField9VisibilityButton.ImageUrl = "~/images/zoomout.png"
            GenericField9Password.Attributes.Add("value", GenericField9Password.Text)

            ' The audit line is built from session identity and the record's fields, e.g.
            ' "<FirstName> <Surname> (<UserID>) viewed the password (<field label>) for '<title>'
            ' (<list name>). (Title = T, UserName = U)." UserName and Description are added only
            ' when non-empty.
            AuditDescription = System.Web.HttpContext.Current.Session("FirstName") & " " & System.Web.HttpContext.Current.Session("Surname") & " (" & System.Web.HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField9Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "
            RecordDetails = "(Title = " & Title
            If UserNameValue <> "" Then RecordDetails &= ", UserName = " & UserNameValue
            If DescriptionValue <> "" Then RecordDetails &= ", Description = " & DescriptionValue
            AuditDescription = AuditDescription & RecordDetails & ")."
            ' An access reason is appended only when one is in session. A reason of "audit" gives
            ' " Reason: audit." with a period added, while "audit." is left as it is, so the entry
            ' never ends in two periods.
            If Session("AccessReason") <> "" Then
                AuditDescription += " Reason: " & Session("AccessReason")
                If Right(Session("AccessReason"), 1) <> "." Then AuditDescription += "."
            End If

            ' The entry is filed against the list and password IDs in session, which must identify
            ' the record being edited.
            Audit.AddAuditing("Password Viewed", AuditDescription, Session("PasswordListID"), Session("PasswordID"))
        End If

    End Sub

    ''' <summary>
    ''' The generator ID comes from the GenericField9PasswordGeneratorID text. When it is empty,
    ''' GeneratePassword falls back to the generator options shown on the page.
    ''' </summary>
    Protected Sub GenericField9GeneratePasswordButton_Click(sender As Object, e As ImageClickEventArgs) Handles GenericField9GeneratePasswordButton.Click
        Dim GeneratedPassword As String = GeneratePassword(GenericField9PasswordGeneratorID.Text)

        ' A plain-text field shows its Text directly. A masked field only shows the value
        ' attribute, so the new password goes there instead. In both cases the copy-to-clipboard
        ' control's PasswordValue attribute gets the same password.
        If GenericField9Password.TextMode = TextBoxMode.SingleLine Then
            GenericField9Password.Text = GeneratedPassword
            CopyClipboard.Attributes("PasswordValue") = GeneratedPassword
        Else
            GenericField9Password.Attributes.Add("value", GeneratedPassword)
            CopyClipboard.Attributes("PasswordValue") = GeneratedPassword
        End If
    End Sub

    ''' <summary>
    ''' Same reveal and audit logic as GenericField9VisibilityButton_Click, but for GenericField10.
    ''' A change to the audit format or the masking rules has to be made in both handlers.
    ''' </summary>
    Protected Sub GenericField10VisibilityButton_Click(sender As Object, e As ImageClickEventArgs) Handles GenericField10VisibilityButton.Click
        Dim AuditDescription As String = ""
        Dim Title As String = Title_Field.Text
        Dim DescriptionValue As String = Description.Text
        Dim UserNameValue As String = UserName.Text
        Dim RecordDetails As String = ""
        If GenericField10Password.TextMode = TextBoxMode.SingleLine Then
            GenericField10Password.TextMode = TextBoxMode.Password
            GenericField10VisibilityButton.ImageUrl = "~/images/zoomin.png"
            GenericField10Password.Attributes.Add("value", GenericField10Password.Text)
        Else
            GenericField10Password.TextMode = TextBoxMode.SingleLine
            GenericField10VisibilityButton.ImageUrl = "~/images/zoomout.png"
            GenericField10Password.Attributes.Add("value", GenericField10Password.Text)

            AuditDescription = System.Web.HttpContext.Current.Session("FirstName") & " " & System.Web.HttpContext.Current.Session("Surname") & " (" & System.Web.HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField10Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "
            RecordDetails = "(Title = " & Title
            If UserNameValue <> "" Then RecordDetails &= ", UserName = " & UserNameValue
            If DescriptionValue <> "" Then RecordDetails &= ", Description = " & DescriptionValue
            AuditDescription = AuditDescription & RecordDetails & ")."
            If Session("AccessReason") <> "" Then
                AuditDescription += " Reason: " & Session("AccessReason")
                If Right(Session("AccessReason"), 1) <> "." Then AuditDescription += "."
            End If

            Audit.AddAuditing("Password Viewed", AuditDescription, Session("PasswordListID"), Session("PasswordID"))
        End If

    End Sub

    ''' <summary>
    ''' Same as the GenericField9 generate handler, but it reads GenericField10's generator ID and
    ''' writes GenericField10Password.
    ''' </summary>
    Protected Sub GenericField10GeneratePasswordButton_Click(sender As Object, e As ImageClickEventArgs) Handles GenericField10GeneratePasswordButton.Click
        Dim GeneratedPassword As String = GeneratePassword(GenericField10PasswordGeneratorID.Text)

        If GenericField10Password.TextMode = TextBoxMode.SingleLine Then
            GenericField10Password.Text = GeneratedPassword
            CopyClipboard.Attributes("PasswordValue") = GeneratedPassword
        Else
            GenericField10Password.Attributes.Add("value", GeneratedPassword)
            CopyClipboard.Attributes("PasswordValue") = GeneratedPassword
        End If
    End Sub

    ''' <summary>
    ''' Returns one generated password. The options come either from the page's generator controls
    ''' or from a saved generator looked up by ID, and both paths pass the current PasswordListID
    ''' from session to RandomPassword.Generate.
    ''' </summary>
    Function GeneratePassword(PasswordGeneratorID As String) As String

        Dim RandomPassword As String = ""

        ' With no generator ID, every option is read live from the page controls: checkboxes as
        ' Booleans, text boxes as strings. Whatever the user has set on screen at the time of the
        ' click is what gets used.
        If PasswordGeneratorID = "" Then
            RandomPassword = Passwordstate.RandomPassword.Generate(PG_IncludeAlphaSpecial.Checked, PG_IncludeWordPhrases.Checked, MinLength.Text, MaxLength.Text, LowerCaseChars.Checked, UpperCaseChars.Checked, NumberChars.Checked, IncludeHigherAlphaRatio.Checked, _
                                                        IncludeAmbiguousChars.Checked, IncludeSpecialChars.Checked, SpecialChars.Text, IncludeBrackets.Checked, BracketChars.Text, PG_NumberOfWords.Text, PG_MaximumWordLength.Text, PG_PrefixAppendWords.Text, _
                                                        PG_SeparateWordsWith.Text, Session("PasswordListID"), PG_ExcludeChars.Text, PG_GeneratePattern.Checked, PG_Pattern.Text)
        Else
            ' These locals hold the saved generator's options as strings. Each one starts empty,
            ' and that empty value is what gets passed on if no row sets it.
            Dim dt As New DataTable
            Dim PG_IncludeAlphaSpecial As String = ""
            Dim PG_IncludeWordPhrases As String = ""
            Dim PG_MinLength As String = ""
            Dim PG_MaxLength As String = ""
            Dim PG_LowerCaseChars As String = ""
            Dim PG_UpperCaseChars As String = ""
            Dim PG_NumericChars As String = ""
            Dim PG_HigherAlphaRatio As String = ""
            Dim PG_AmbiguousChars As String = ""
            Dim PG_SpecialChars As String = ""
            Dim PG_SpecialCharsText As String = ""
            Dim PG_BracketChars As String = ""
            Dim PG_BracketCharsText As String = ""
            Dim PG_NumberOfWords As String = ""
            Dim PG_MaximumWordLength As String = ""
            Dim PG_PrefixAppendWords As String = ""
            Dim PG_SeparateWordsWith As String = ""
            Dim PG_ExcludeChars As String = ""
            Dim PG_GeneratePattern As String = ""
            Dim PG_Pattern As String = ""

            ' The saved generator's options are loaded as a DataTable whose column names match the
            ' locals below.
            dt = Passwordstate.PasswordGenerator.QueryPasswordGeneratorOptions(PasswordGeneratorID)

            ' No matching generator: the page and method name are stored in
            ' Session("FunctionCall") before redirecting to the record-not-found page. Passing
            ' False means the response is not ended at this point.
            If dt.Rows.Count = 0 Then
                System.Web.HttpContext.Current.Session("FunctionCall") = "Page = " & Me.Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString()
                Response.Redirect("/error/recordnotfound.aspx", False)
            Else
                ' Every row's values overwrite the locals, so if several rows come back, the last
                ' one decides the options.
                For Each dr As DataRow In dt.Rows
                    PG_IncludeAlphaSpecial = dr("PG_IncludeAlphaSpecial")
                    PG_IncludeWordPhrases = dr("PG_IncludeWordPhrases")
                    PG_MinLength = dr("PG_MinLength").ToString
                    PG_MaxLength = dr("PG_MaxLength").ToString
                    PG_LowerCaseChars = dr("PG_LowerCaseChars").ToString
                    PG_UpperCaseChars = dr("PG_UpperCaseChars").ToString
                    PG_NumericChars = dr("PG_NumericChars").ToString
                    PG_HigherAlphaRatio = dr("PG_HigherAlphaRatio").ToString
                    PG_AmbiguousChars = dr("PG_AmbiguousChars").ToString
                    PG_SpecialChars = dr("PG_SpecialChars").ToString
                    PG_SpecialCharsText = dr("PG_SpecialCharsText").ToString
                    PG_BracketChars = dr("PG_BracketChars").ToString
                    PG_BracketCharsText = dr("PG_BracketCharsText").ToString
                    PG_GeneratePattern = dr("PG_GeneratePattern").ToString
                    PG_Pattern = dr("PG_Pattern").ToString
                    PG_NumberOfWords = dr("PG_NumberOfWords").ToString
                    PG_MaximumWordLength = dr("PG_MaximumWordLength").ToString
                    PG_PrefixAppendWords = dr("PG_PrefixAppendWords").ToString
                    PG_SeparateWordsWith = dr("PG_SeparateWordsWith").ToString
                    PG_ExcludeChars = dr("PG_ExcludeChars").ToString
                Next
            End If
            dt.Dispose()

            ' This call carries the same parameters in the same order as the on-page call above,
            ' but every option is passed as a string. Keep the two calls' argument order in step.
            RandomPassword = Passwordstate.RandomPassword.Generate(PG_IncludeAlphaSpecial, PG_IncludeWordPhrases, PG_MinLength, PG_MaxLength, PG_LowerCaseChars, PG_UpperCaseChars, PG_NumericChars, PG_HigherAlphaRatio,
                                                        PG_AmbiguousChars, PG_SpecialChars, PG_SpecialCharsText, PG_BracketChars, PG_BracketCharsText, PG_NumberOfWords, PG_MaximumWordLength, PG_PrefixAppendWords,
                                                        PG_SeparateWordsWith, Session("PasswordListID"), PG_ExcludeChars, PG_GeneratePattern, PG_Pattern)

        End If

        GeneratePassword = RandomPassword
    End Function

    ''' <summary>
    ''' Runs when the reset checkbox changes. The check-password button and the domain/host required
    ''' marker are shown whenever reset or heartbeat is enabled.
    ''' </summary>
    Protected Sub PasswordResetEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles PasswordResetEnabled.CheckedChanged
        EnabledDisablePasswordResetControls()

        If PasswordResetEnabled.Checked = True Or HeartbeatEnabled.Checked Then
            CheckPasswordButton.Visible = True
            DomainHostRequiredIndicator.Visible = True
        Else
            DomainHostRequiredIndicator.Visible = False
            CheckPasswordButton.Visible = False
        End If

        ' Script preselection runs only when both the account type and password reset sections are
        ' visible and an account type is chosen. Each account-type text below maps to fixed item
        ' texts in Scripts and ValidationScripts.
        If AccountTypeDiv.Visible = True And PasswordResetDiv.Visible = True Then
            If ImageComboBox.SelectedValue <> "" Then
                ' FindItemByText returns Nothing when no item has that exact text, and setting
                ' Selected on it would then throw. Every script name used here must therefore
                ' exist verbatim in the combo boxes.
                If ImageComboBox.SelectedItem.Text = "Active Directory" Then
                    ValidationScripts.FindItemByText("Validate Password for Active Directory Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "Windows" Then
                    Scripts.FindItemByText("Reset Windows Password").Selected = True
                    ValidationScripts.FindItemByText("Validate Password for Windows Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "Cisco IOS" Then
                    ValidationScripts.FindItemByText("Validate Password for Cisco Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "HP H3C" Then
                    ValidationScripts.FindItemByText("Validate Password for HP H3C Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "HP Procurve" Then
                    ValidationScripts.FindItemByText("Validate Password for HP Procurve Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "Juniper Junos" Then
                    ValidationScripts.FindItemByText("Validate Password for Juniper Junos Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "Juniper NetScreen ScreenOS" Then
                    ValidationScripts.FindItemByText("Validate Password for Juniper ScreenOS Account").Selected = True
                End If

                ' All of these Unix-like account types share one Linux validation script.
                If ImageComboBox.SelectedItem.Text = "Linux" Or _
                    ImageComboBox.SelectedItem.Text = "Mac OS X" Or _
                    ImageComboBox.SelectedItem.Text = "Ubuntu" Or _
                    ImageComboBox.SelectedItem.Text = "SUSE Enterprise Desktop" Or _
                    ImageComboBox.SelectedItem.Text = "SUSE Enterprise Server" Or _
                    ImageComboBox.SelectedItem.Text = "CentOS" Or _
                    ImageComboBox.SelectedItem.Text = "Fedora" Or _
                    ImageComboBox.SelectedItem.Text = "Mint" Or _
                    ImageComboBox.SelectedItem.Text = "Debian" Or _
                    ImageComboBox.SelectedItem.Text = "Oracle Linux" Or _
                    ImageComboBox.SelectedItem.Text = "Oracle Solaris" Or _
                    ImageComboBox.SelectedItem.Text = "RedHat Linux" Or _
                    ImageComboBox.SelectedItem.Text = "Scientific Linux" Or _
                    ImageComboBox.SelectedItem.Text = "Solaris" Or _
                    ImageComboBox.SelectedItem.Text = "Open SUSE" Or _
                    ImageComboBox.SelectedItem.Text = "FreeBSD" Then

                    ' The Linux validation script is not preselected for a root account. The
                    ' comparison ignores case, so "Root" and "ROOT" are skipped too.
                    If UserName.Text.ToLower() <> "root" Then ValidationScripts.FindItemByText("Validate Password for Linux Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "MS SQL Server" Then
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
                    ValidationScripts.FindItemByText("Validate Password for MySQL Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "Oracle DB Server" Then
                    ValidationScripts.FindItemByText("Validate Password for Oracle Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "Vmware ESX" Then
                    ValidationScripts.FindItemByText("Validate Password for VMWare ESX Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "HP iLO" Then
                    ValidationScripts.FindItemByText("Validate Password for HP iLO Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "Dell iDRAC" Then
                    ValidationScripts.FindItemByText("Validate Password for Dell iDRAC Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "IBM IMM" Then
                    ValidationScripts.FindItemByText("Validate Password for IBM IMM Account").Selected = True
                End If

                If ImageComboBox.SelectedItem.Text = "F5 BIG-IP" Then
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

                ' Selecting an item from code does not raise
                ' ValidationScripts_SelectedIndexChanged. The same rule is applied here: a value
                ' of "0" disables the hour and minute schedule pickers.
                If ValidationScripts.SelectedValue = "0" Then
                    Val_HourRadComboBox.Enabled = False
                    Val_MinuteRadComboBox.Enabled = False
                Else
                    Val_HourRadComboBox.Enabled = True
                    Val_MinuteRadComboBox.Enabled = True
                End If
            End If

            QueryAccountTypes(ImageComboBox.SelectedValue)

            ' For lists enabled for reset, the check-password button stays visible only for SiteID
            ' "0", overriding the visibility set at the top of this handler.
            If Session("PasswordListEnabledForReset") = True Then
                If PasswordResetEnabled.Checked = True Or HeartbeatEnabled.Checked Then
                    If Session("SiteID") = "0" Then
                        CheckPasswordButton.Visible = True
                    Else
                        CheckPasswordButton.Visible = False
                    End If
                Else
                    CheckPasswordButton.Visible = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the same visibility rule as the reset handler, without any script preselection. The
    ''' button is hidden for any SiteID other than "0", whatever the checkboxes say.
    ''' </summary>
    Private Sub HeartbeatEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles HeartbeatEnabled.CheckedChanged
        If PasswordResetEnabled.Checked = True Or HeartbeatEnabled.Checked Then
            CheckPasswordButton.Visible = True
            DomainHostRequiredIndicator.Visible = True
        Else
            DomainHostRequiredIndicator.Visible = False
            CheckPasswordButton.Visible = False
        End If
        QueryAccountTypes(ImageComboBox.SelectedValue)
        If Session("SiteID") <> "0" Then CheckPasswordButton.Visible = False
    End Sub

    Protected Sub SpellButton_Click(sender As Object, e As ImageClickEventArgs) Handles SpellButton.Click
        ' A spell-out only counts as a view when PasswordVisibility is the string "False". In that
        ' case subscribers are notified and an audit entry is written before the window opens.
        If Session("PasswordVisibility") = "False" Then
            Dim AuditDescription As String = ""
            Dim SpeltOutDescription As String = ""
            Dim Title As String = Title_Field.Text
            Dim DescriptionValue As String = Description.Text
            Dim UserNameValue As String = UserName.Text
            Dim RecordDetails As String = ""

            AuditDescription = System.Web.HttpContext.Current.Session("FirstName") & " " & System.Web.HttpContext.Current.Session("Surname") & " (" & System.Web.HttpContext.Current.Session("UserID") & ") viewed the password for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "
            RecordDetails = "(Title = " & Title
            If UserNameValue <> "" Then RecordDetails &= ", UserName = " & UserNameValue
            If DescriptionValue <> "" Then RecordDetails &= ", Description = " & DescriptionValue
            AuditDescription = AuditDescription & RecordDetails & ")."
            If Session("AccessReason") <> "" Then
                AuditDescription += " Reason: " & Session("AccessReason")
                If Right(Session("AccessReason"), 1) <> "." Then AuditDescription += "."

                ' The notification text gets only the reason part, e.g. " Reason: audit.", while
                ' the audit entry also carries the user and record details.
                SpeltOutDescription = " Reason: " & Session("AccessReason")
                If Right(Session("AccessReason"), 1) <> "." Then SpeltOutDescription += "."
            End If

            Email.NotifySubscribers("Password Viewed", Session("PasswordListID"), Session("PasswordList"), Session("PasswordID"), Title_Field.Text, SpeltOutDescription)
            Audit.AddAuditing("Password Viewed", AuditDescription, Session("PasswordListID"), Session("PasswordID"))

        End If

        ' The spell-out URL carries no query string. The password and its spelt-out form are left
        ' in session under tmpPassword and tmpSpeltOut.
        Session("tmpPassword") = Password.Text
        Session("tmpSpeltOut") = Passwordstate.Password.SpeltOutPassword(Password.Text)

        Dim rwUrl As String
        rwUrl = "/passwords/shared/spelloutpassword.aspx"

        ' This builds top.openMyRadWindow('/passwords/shared/spelloutpassword.aspx', 720, 230),
        ' called on the top frame with a width and height of 720 and 230.
        Dim scriptString As New StringBuilder()
        scriptString.Append("top.openMyRadWindow('")
        scriptString.Append(rwUrl)
        scriptString.Append("', 720, 230);")

        ' ScriptManager registration also works for partial postbacks. The key openMyRadWindow1
        ' stops the same script from being added twice in one response.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "openMyRadWindow1", scriptString.ToString(), True)
    End Sub

    Protected Sub ValidationScripts_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles ValidationScripts.SelectedIndexChanged
        If ValidationScripts.SelectedValue = "0" Then
            Val_HourRadComboBox.Enabled = False
            Val_MinuteRadComboBox.Enabled = False
        Else
            Val_HourRadComboBox.Enabled = True
            Val_MinuteRadComboBox.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Server-side cancel: it resets some session state and then lets the client-side
    ''' CancelButtonClicked function take over.
    ''' </summary>
    Protected Sub CancelButton_Click(sender As Object, e As System.EventArgs) Handles CancelButton.Click
        ' When the user came from the passwords home page, PasswordListID is set back to the
        ' folder ID and PasswordID is dropped, so session no longer points at this password.
        If Request.QueryString("NavFrom") = "PasswordsHome" Then
            Session("PasswordListID") = Session("PasswordFolderID")
            Session.Remove("PasswordID")
        End If

        Dim scriptString As New StringBuilder()
        scriptString.Append("CancelButtonClicked();")
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CancelButton_Click", scriptString.ToString(), True)
    End Sub

    ''' <summary>
    ''' Passes the chosen generator's value to PopulateHiddenPasswordGeneratorFields each time the
    ''' selection changes.
    ''' </summary>
    Private Sub PasswordGeneratorComboBox_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles PasswordGeneratorComboBox.SelectedIndexChanged
        PopulateHiddenPasswordGeneratorFields(PasswordGeneratorComboBox.SelectedValue)
    End Sub

End Class
