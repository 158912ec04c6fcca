' Builds the edit-password screen for one password record, reading almost all of its settings from
' the ASP.NET Session. Every request rebinds the domain/host autocomplete to match the reset
' setting and the selected account type. Only the first load runs the remaining steps, in order:
' permission checks, loading policy and generator settings, filling the fields, audit entries, and
' then disabling or hiding controls according to permission flags. A postback from any control
' other than Cancel or Save restores the masked password values and reruns the client compliance
' check. The remote-session helpers decide whether the launcher icon appears, and on click they
' pass the password, host, site and account type through Session to client script.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports Passwordstate

Partial Class passwords_Shared_editpassword

    Inherits System.Web.UI.Page

    ''' <summary>
    ''' The autocomplete binding sits outside the IsPostBack check so that DomainOrHost has a data
    ''' source on postbacks as well as on the first load.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Only DataSource differs between the four branches. It is an empty array when the list is
        ' not enabled for reset or no account type is chosen ("" or "-"), domains when the type is
        ' "Active Directory", and hosts for any other type. For example, a type of "Windows" binds
        ' hosts.
        If Session("PasswordListEnabledForReset") = False Then

            DomainOrHost.DataSource = New String() {}
            DomainOrHost.Filter = RadAutoCompleteFilter.Contains
            DomainOrHost.DataTextField = "DomainOrHost"
            DomainOrHost.DataValueField = "ID"
        ElseIf ImageComboBox.SelectedValue = "" Or ImageComboBox.SelectedValue = "-" Then

            DomainOrHost.DataSource = New String() {}
            DomainOrHost.Filter = RadAutoCompleteFilter.Contains
            DomainOrHost.DataTextField = "DomainOrHost"
            DomainOrHost.DataValueField = "ID"
        ElseIf ImageComboBox.SelectedItem.Text = "Active Directory" Then

            DomainOrHost.DataSource = ActiveDirectory.QueryADDomainsForPasswordScreens()
            DomainOrHost.Filter = RadAutoCompleteFilter.Contains
            DomainOrHost.DataTextField = "DomainOrHost"
            DomainOrHost.DataValueField = "ID"
        Else
            DomainOrHost.DataSource = Host.QueryHostsForPasswordScreens()
            DomainOrHost.Filter = RadAutoCompleteFilter.Contains
            DomainOrHost.DataTextField = "DomainOrHost"
            DomainOrHost.DataValueField = "ID"
        End If

        ' First-load-only work. Every later postback takes the Else branch at the bottom instead.
        If Not Page.IsPostBack Then

            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            litHead.Text = Environment.NewLine + Common.ReturnCSSStyling()

            ' Response.Redirect with one argument ends the response, so an impersonating user
            ' never reaches the field loading or the audit entries below.
            If Session("ImpersonatingUser") = "True" Then

                Response.Redirect("/error/insufficientpermissions2.aspx")

            End If

            QueryIfUserHasPermissions()

            ' The list name is stored in Session because the audit messages and subscriber
            ' notifications later in this method read Session("PasswordList").
            Session("PasswordList") = PasswordList.ReturnPasswordListName(Session("PasswordListID"))

            QueryPasswordListOptions()
            ' The policy, generator and validation steps each take their ID from Session, so the
            ' record's IDs must already be in Session when the page opens.
            QueryPasswordStrengthPolicy(Session("PasswordStrengthPolicyID"))
            PopulateHiddenPasswordGeneratorFields(Session("PasswordGeneratorID"))
            QueryPasswordGenerators()

            ' The bad-passwords array is skipped only when the session indicator equals 5.
            If Session("BadPasswordStrengthIndicator") <> 5 Then
                ReturnBadPasswordsArray()
            End If

            ' These thresholds are copied onto the PasswordStrength control after
            ' QueryPasswordStrengthPolicy has run just above.
            PasswordStrength.CalculationWeightings = Session("CalculationWeightings")
            PasswordStrength.MinimumLowerCaseCharacters = Session("MinimumLowerCaseCharacters")
            PasswordStrength.MinimumNumericCharacters = Session("MinimumNumericCharacters")
            PasswordStrength.MinimumSymbolCharacters = Session("MinimumSymbolCharacters")
            PasswordStrength.MinimumUpperCaseCharacters = Session("MinimumUpperCaseCharacters")
            PasswordStrength.PreferredPasswordLength = Session("PreferredPasswordLength")
            PasswordStrength.RequiresUpperAndLowerCaseCharacters = Session("RequiresUpperAndLowerCase")

            ' A compliance value of "0" to "4" selects the matching pstrength image. Any other
            ' value leaves the image URL as the markup defines it.
            Select Case Session("PasswordStrengthCompliance")

                Case "0"

                    PasswordComplianceStrengthImage.ImageUrl = "~/images/pstrength0_l.png"

                Case "1"

                    PasswordComplianceStrengthImage.ImageUrl = "~/images/pstrength1_l.png"

                Case "2"

                    PasswordComplianceStrengthImage.ImageUrl = "~/images/pstrength2_l.png"

                Case "3"

                    PasswordComplianceStrengthImage.ImageUrl = "~/images/pstrength3_l.png"

                Case "4"

                    PasswordComplianceStrengthImage.ImageUrl = "~/images/pstrength4_l.png"

            End Select

            ' CBool over ToString accepts either a stored Boolean or its "True"/"False" string
            ' form.
            If CBool(Session("ComplianceMandatory").ToString) Then

                ComplianceMandatoryImage.ImageUrl = "/images/enabled.png"

            Else

                ComplianceMandatoryImage.ImageUrl = "/images/disabled.png"

            End If

            If CBool(Session("PreventBadPasswordUse").ToString) Then

                PreventBadPasswordUseImage.ImageUrl = "/images/enabled.png"

            Else

                PreventBadPasswordUseImage.ImageUrl = "/images/disabled.png"

            End If

            ' The audit text built further down reads Title_Field, Description and UserName. These
            ' calls must therefore run first so the messages describe the loaded record.
            QueryValidationScripts()
            ApplyColumnSettings()
            PopulateFields()
            QueryPrivilegedAccounts()

            ' The access-reason detour applies only to lists without check-out. The current query
            ' string is forwarded with NavBackTo=EditPassword, and a return carrying
            ' ReasonProvided=True passes this check. Redirect(..., True) ends the response, so no
            ' view audit is written on the way out.
            If Session("RequiresCheckOut") = "False" Then

                If Session("ProvideAccessReason") = "True" And Request.QueryString("ReasonProvided") <> "True" Then

                    Response.Redirect("/passwords/shared/provideaccessreason2.aspx?NavBackTo=EditPassword&" + Request.QueryString.ToString, True)

                End If

            End If

            ' Clear text is shown only when visibility is on and HidePasswords is False. In that
            ' case all ten generic fields and both password boxes switch to SingleLine, and a
            ' "Password Viewed" entry is audited. When visibility is off, only the main password,
            ' its confirmation and the first generic field are set to masked. When visibility is
            ' on but HidePasswords is True, neither branch runs.
            If Session("PasswordVisibility") = "True" Then

                If Session("HidePasswords") = False Then

                    GenericField1Password.TextMode = TextBoxMode.SingleLine
                    GenericField1VisibilityButton.ImageUrl = "~/images/zoomout.png"
                    GenericField2Password.TextMode = TextBoxMode.SingleLine
                    GenericField2VisibilityButton.ImageUrl = "~/images/zoomout.png"
                    GenericField3Password.TextMode = TextBoxMode.SingleLine
                    GenericField3VisibilityButton.ImageUrl = "~/images/zoomout.png"
                    GenericField4Password.TextMode = TextBoxMode.SingleLine
                    GenericField4VisibilityButton.ImageUrl = "~/images/zoomout.png"
                    GenericField5Password.TextMode = TextBoxMode.SingleLine
                    GenericField5VisibilityButton.ImageUrl = "~/images/zoomout.png"
                    GenericField6Password.TextMode = TextBoxMode.SingleLine
                    GenericField6VisibilityButton.ImageUrl = "~/images/zoomout.png"
                    GenericField7Password.TextMode = TextBoxMode.SingleLine
                    GenericField7VisibilityButton.ImageUrl = "~/images/zoomout.png"
                    GenericField8Password.TextMode = TextBoxMode.SingleLine
                    GenericField8VisibilityButton.ImageUrl = "~/images/zoomout.png"
                    GenericField9Password.TextMode = TextBoxMode.SingleLine
                    GenericField9VisibilityButton.ImageUrl = "~/images/zoomout.png"
                    GenericField10Password.TextMode = TextBoxMode.SingleLine
                    GenericField10VisibilityButton.ImageUrl = "~/images/zoomout.png"
                    Password.TextMode = TextBoxMode.SingleLine
                    ConfirmPassword.TextMode = TextBoxMode.SingleLine
                    VisibilityButton.ImageUrl = "~/images/zoomout.png"

                    Dim ActivityMessageMultiple As String = ""
                    Dim AccessReasonMultiple As String = ""
                    Dim CurrentTitle As String = Title_Field.Text
                    Dim CurrentDescription As String = Description.Text
                    Dim CurrentUserName As String = UserName.Text
                    Dim CurrentTDescription As String = ""

                    'Audit this action to the database
                    ActivityMessageMultiple = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "
                    CurrentTDescription = "(Title = " + CurrentTitle

                    If CurrentUserName <> "" Then
                        CurrentTDescription = CurrentTDescription + ", UserName = " + CurrentUserName
                    End If

                    If CurrentDescription <> "" Then
                        CurrentTDescription = CurrentTDescription + ", Description = " + CurrentDescription
                    End If

                    ActivityMessageMultiple = ActivityMessageMultiple + CurrentTDescription + ")."

                    ' The reason goes into the audit text and also, without the user prefix, into
                    ' AccessReasonMultiple for the notification. A period is added only when the
                    ' reason lacks one, so "Maintenance" becomes " Reason: Maintenance.".
                    If Session("AccessReason") <> "" Then

                        ActivityMessageMultiple += " Reason: " & Session("AccessReason")

                        If Right(Session("AccessReason"), 1) <> "." Then
                            ActivityMessageMultiple += "."
                        End If

                        AccessReasonMultiple = " Reason: " & Session("AccessReason")

                        If Right(Session("AccessReason"), 1) <> "." Then
                            AccessReasonMultiple = AccessReasonMultiple + "."
                        End If

                    End If

                    ' The same reason suffix feeds the subscriber email, and then the full message
                    ' is written to the audit log under the list and password IDs.
                    Email.NotifySubscribers("Password Viewed", Session("PasswordListID"), Session("PasswordList"), Session("PasswordID"), Title_Field.Text, AccessReasonMultiple)

                    Audit.AddAuditing("Password Viewed", ActivityMessageMultiple, Session("PasswordListID"), Session("PasswordID"))
                End If
            Else
                GenericField1Password.TextMode = TextBoxMode.Password
                GenericField1VisibilityButton.ImageUrl = "~/images/zoomin.png"
                Password.TextMode = TextBoxMode.Password
                ConfirmPassword.TextMode = TextBoxMode.Password
                VisibilityButton.ImageUrl = "~/images/zoomin.png"
            End If

            ' Audit this action to the database
            Dim ActivityMessageSingle As String = ""
            ' A second "Password Screen Opened" message is built on every first load using the
            ' same Title/UserName/Description pattern. It is recorded only when the user did not
            ' come from administration and HidePasswords is False.
            Dim CTitle As String = Title_Field.Text
            Dim CDescription As String = Description.Text
            Dim CUserName As String = UserName.Text
            Dim CTDescription As String = ""

            ActivityMessageSingle = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") opened the Edit Password screen for password '" & Title_Field.Text & "' (" & Session("PasswordList") & ") - viewing the value of the password is possible on this screen. "
            CTDescription = "(Title = " + CTitle

            If CUserName <> "" Then
                CTDescription = CTDescription + ", UserName = " + CUserName
            End If

            If CDescription <> "" Then
                CTDescription = CTDescription + ", Description = " + CDescription
            End If

            ActivityMessageSingle = ActivityMessageSingle + CTDescription + ")."

            If Session("AccessReason") <> "" Then

                ActivityMessageSingle += " Reason: " & Session("AccessReason")

                If Right(Session("AccessReason"), 1) <> "." Then
                    ActivityMessageSingle += "."
                End If

            End If

            If Session("NavigatedFromAdministration") = "True" Then
                ' No auditing or notifications to send
            Else
                If Session("HidePasswords") = False Then
                    Audit.AddAuditing("Password Screen Opened", ActivityMessageSingle, Session("PasswordListID"), Session("PasswordID"))
                End If
            End If

            ' View-only users ("V") lose Save completely. Removing OnClientClick as well stops any
            ' client-side save script from firing.
            If Session("Permission") = "V" Then

                SaveButton.Enabled = False
                SaveButton.OnClientClick = Nothing
                SaveButton.CssClass = "stLink2_Disabled"
                SaveButton.ToolTip = "You do not have the required permissions to make changes to this password record."

            End If

            ' For "M" users, ModifyPermissions is split on colons and the second field decides
            ' Save. For example, "x:False" disables it.
            If Session("Permission") = "M" Then

                Dim modifyPermissions As String() = Session("ModifyPermissions").Split(New Char() {":"c})

                If modifyPermissions(1) = "False" Then

                    SaveButton.Enabled = False
                    SaveButton.OnClientClick = Nothing
                    SaveButton.CssClass = "stLink2_Disabled"
                    SaveButton.ToolTip = "You do not have the required permissions to make changes to this password record."

                End If

            End If

            ' Only "A" users are exempt from PreventExpiryDateModification. For everyone else the
            ' date picker is locked and the lock icon is shown.
            If Session("Permission") <> "A" Then

                If Session("PreventExpiryDateModification") = True Then

                    Raddatepicker1.Enabled = False
                    DisabledExpiryDateImage.Visible = True

                End If

            End If

            ' Reset scripts are queried only for lists enabled for reset, which matches the
            ' autocomplete rule at the top of Page_Load.
            If Session("PasswordListEnabledForReset") = True Then
                QueryScripts()
            End If

            ' PassiveNode disables Save in the same way as the permission checks, but sets no
            ' tooltip.
            If Session("PassiveNode") = True Then

                SaveButton.Enabled = False
                SaveButton.OnClientClick = Nothing
                SaveButton.CssClass = "stLink2_Disabled"

            End If

            ' The tree path comes from Session and is rendered into the label's markup, so it is
            ' HTML-encoded first.
            TreePath.Text = "(Tree Path = " + HttpUtility.HtmlEncode(Session("TreePath")) + ")"

            EnabledDisablePasswordResetControls()

            If Session("PasswordListEnabledForReset") = True Then

                ' On a reset-enabled list whose host is unmanaged, both the reset and heartbeat
                ' options are locked and a tooltip gives the reason.
                If Passwordstate.Password.IsPasswordHostManaged(Session("PasswordID")) = False Then

                    PasswordResetEnabled.Enabled = False
                    PasswordResetEnabled.ToolTip = "This option is disabled as the Host associated with this Password record is set to Unmanaged"

                    HeartbeatEnabled.Enabled = False
                    HeartbeatEnabled.ToolTip = "This option is disabled as the Host associated with this Password record is set to Unmanaged"

                End If

            End If

            ' When the list forbids export, the checkbox is forced unchecked as well as disabled,
            ' so the record cannot keep an export flag set.
            If Session("AllowExport") = False Then

                AllowExport.Checked = False
                AllowExport.Enabled = False
                AllowExport.ToolTip = "This option is disabled for this Password List."

            End If

            ' With the generator forced, the password boxes cannot be typed into, and a new value
            ' can come only from the generator.
            If Session("ForcePasswordGenerator") = True Then
                Password.Enabled = False
                ConfirmPassword.Enabled = False
            End If

            ' For non-admins with HidePasswords set, the reveal, copy and spell buttons stay in
            ' the page but are hidden by an inline display:none style. Both password boxes are
            ' forced back to masked even if they were switched to SingleLine earlier.
            If Session("HidePasswords") = True And Session("Permission") <> "A" Then
                VisibilityButton.Style.Add("display", "none")
                CopyClipboard.Style.Add("display", "none")
                SpellButton.Style.Add("display", "none")
                Password.TextMode = TextBoxMode.Password
                ConfirmPassword.TextMode = TextBoxMode.Password
            End If

            ' When PasswordDiv is hidden, every password-related panel, tab and the
            ' regular-expression validator are turned off with it. Disabling the validator keeps
            ' it from blocking the save of a record that shows no password box.
            If PasswordDiv.Visible = False Then

                PasswordResetDiv.Visible = False
                ValidationScriptDiv.Visible = False
                ConfirmPasswordDiv.Visible = False
                BadPasswordDiv.Visible = False
                PasswordStrengthDiv.Visible = False
                PasswordComplianceStrengthDiv.Visible = False
                PasswordGeneratorDiv.Visible = False
                StrengthStatusDiv.Visible = False
                PasswordIconsDiv.Visible = False

                RadTabStrip1.FindTabByText("Active Directory Actions").Visible = False
                RadTabStrip1.FindTabByText("Security").Visible = False
                RadTabStrip1.FindTabByText("Reset Options").Visible = False
                RadTabStrip1.FindTabByText("Heartbeat Options").Visible = False
                RadTabStrip1.FindTabByText("Browser Form Fields").Visible = False
                RegularExpressionValidator1.Enabled = False

            End If

            Dim OneTimePasswordAccess As Boolean = Passwordstate.Password.CheckIfOneTimeAccess(Session("PasswordID"), Title_Field.Text, Session("PasswordListID"), Session("PasswordList"))

            ' Set default permissions on the various fields on this page
            If Session("NavigatedFromAdministration") = "True" Then

                ' Arriving from administration always gives the read-only layout and skips the
                ' per-permission checks in the Else branch.
                DisableControlsforSecurityAdmins()

            Else

                ' Besides "V" permission, opening from the recycle bin or from recent activity
                ' (taken from the query string) also gives the read-only view.
                If Session("Permission") = "V" Or Request.QueryString("Permission") = "Recycle" Or Request.QueryString("Permission") = "RecentActivity" Then

                    ProcessViewPermissions()

                End If

                If Session("Permission") <> "A" Then

                    ' Non-admins see an alert on the Security tab and cannot change the check-out
                    ' settings.
                    SecurityTabAdminAlert.Visible = True
                    RequiresCheckOut.Enabled = False
                    ChangeOnCheckin.Enabled = False
                    CheckInHour.Enabled = False
                    CheckInMin.Enabled = False

                End If

            End If

            ' Used for the Permalink.aspx functionality
            Permalink.Text = Session("SiteURL") & "/pid=" & Session("PasswordID")

            ' The check-password button stays visible only when SiteID is "0".
            If Session("SiteID") <> "0" Then
                CheckPasswordButton.Visible = False
            End If

            ' Show or Hide the RDP Session Launcher button
            ShowHideRemoteSessionLauncherIcon()

        Else

            ' On postback, the request parameter named by postEventSourceID identifies the control
            ' that caused it. Cancel and Save are excluded from the restore below.
            Dim controlName As [String] = Page.Request.Params.[Get](postEventSourceID)

            If Not controlName = "CancelButton" And Not controlName = "SaveButton" Then

                ' A masked TextBox does not write its value back into the page, so the current
                ' text is re-added as a value attribute. This keeps the password across other
                ' postbacks.
                Password.Attributes.Add("value", Password.Text)
                ConfirmPassword.Attributes.Add("value", ConfirmPassword.Text)

                ' PasswordVisible holds "True" or "False". The strength display is redrawn only
                ' when it is "True".
                If CType(PasswordVisible.Text, Boolean) = True Then
                    ShowInitialPasswordStrength(Password.Text.ToString())
                End If

                ' Registering the startup script reruns the client-side compliance check after
                ' this postback renders.
                Dim Script As [String] = "BeginPasswordCheckCompliance();"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "BeginPasswordCheckCompliance", Script.ToString(), True)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Visibility is decided in three stages, and any stage can hide the button. The first stage
    ''' hides it if reset is disabled, host or matching-password access is off, the user is
    ''' impersonating, or neither browser nor client sessions are allowed. The second stage requires
    ''' AccountTypeDiv to be visible and the type to be something other than Active Directory. The
    ''' third stage requires a host entry in DomainOrHost.
    ''' </summary>
    Public Sub ShowHideRemoteSessionLauncherIcon()

        Dim hiddenFromRSL As Boolean = False
        Dim accountType As String = ""
        Dim hostID As String = ""
        Dim connectionType As String = ""
        Dim imageUrl As String = ""

        ' Determine if we need to show the icon
        If Session("PasswordListEnabledForReset") = False Or Session("HostsTabPermissions") = "False" Or Session("RSLMatchingPasswords") = "False" Or Session("ImpersonatingUser") = "True" Or (Session("BrowserRSL") = "False" And Session("ClientRSL") = "False") Then
            hiddenFromRSL = True
        Else
            hiddenFromRSL = False
        End If

        If hiddenFromRSL = False Then

            ' The button is hidden whenever the account-type row is not shown, and also when the
            ' selected type is "Active Directory".
            If AccountTypeDiv.Visible = True Then

                hiddenFromRSL = False
                ' A password with no account type selects no item and keeps accountType empty.
                If ImageComboBox.SelectedValue <> "" Then accountType = ImageComboBox.SelectedItem.Text

                If accountType = "Active Directory" Then

                    hiddenFromRSL = True

                End If

            Else

                hiddenFromRSL = True

            End If

        End If

        ' If we need to determine if we need to display the button
        If hiddenFromRSL = False Then

            ' Only the first DomainOrHost entry is used as the host. Its connection type picks the
            ' icon. A type not listed here leaves imageUrl empty.
            If DomainOrHost.Entries.Count <> "0" Then

                hostID = DomainOrHost.Entries(0).Value.ToString

                connectionType = Host.GetHostRemoteConnectionType(hostID)

                Select Case connectionType
                    Case "RDP"
                        imageUrl = "/images/rsl_rdp.png"
                    Case "SSH"
                        imageUrl = "/images/rsl_putty.png"
                    Case "Telnet"
                        imageUrl = "/images/rsl_putty.png"
                    Case "VNC"
                        imageUrl = "/images/rsl_vnc.png"
                    Case "Teamviewer"
                        imageUrl = "/images/rsl_teamviewer.png"
                End Select

                ' Check if it's a SQL account
                If accountType = "MS SQL Server" Then
                    imageUrl = "/images/rsl_sql.png"
                End If

                RemoteSessionButton.ImageUrl = imageUrl

                If connectionType = "SSH" Or connectionType = "Telnet" Or connectionType = "Teamviewer" Then
                    RemoteSessionButton.Width = Unit.Pixel(20)
                    RemoteSessionButton.Height = Unit.Pixel(20)
                End If

            Else

                ' Without a host entry there is nothing to connect to, so the button is hidden.
                hiddenFromRSL = True

            End If

        End If

        If hiddenFromRSL = False Then
            RemoteSessionButton.Visible = True
        Else
            RemoteSessionButton.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' The selected password, host, site and account type are handed to the launcher through RSL_
    ''' session keys rather than the query string. The host name is then resolved from RSL_HostID.
    ''' </summary>
    Private Sub RemoteSessionButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles RemoteSessionButton.Click

        Dim accountType As String = ""
        Dim hostID As String = ""

        accountType = ImageComboBox.SelectedItem.Text

        If DomainOrHost.Entries.Count <> "0" Then
            hostID = DomainOrHost.Entries(0).Value.ToString
        End If

        Session("RSL_PasswordID") = Session("PasswordID")
        Session("RSL_HostID") = hostID
        Session("RSL_SiteID") = Session("SiteID")
        Session("RSL_AccountType") = accountType

        Dim remoteSystem As String = Host.GetHostName(Session("RSL_HostID"))

        ' JavaScriptStringEncode is needed because the host name is placed inside a single-quoted
        ' JavaScript string literal.
        Dim Script As [String] = "RemoteSessionToHost('" + HttpUtility.JavaScriptStringEncode(remoteSystem) + "');"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "RemoteSessionToHost", Script.ToString(), True)

    End Sub

    ''' <summary>
    ''' Switches the page to a read-only view: Save is removed, Cancel becomes Close, and the
    ''' heading and description change to view wording.
    ''' </summary>
    Public Sub ProcessViewPermissions()

        SaveButton.Visible = False
        CancelButton.Text = "Close"
        ResetNotification.Visible = False
        ViewPermissionsDiv.Visible = True
        TitleLabel.Text = "View Password"
        DescriptionText.Text = "This password record belongs to the "

    End Sub

    ''' <summary>
    ''' Applies the same read-only view as ProcessViewPermissions. It also removes the reveal,
    ''' generate, copy and spell buttons, so a security admin cannot display or alter the password
    ''' value.
    ''' </summary>
    Public Sub DisableControlsforSecurityAdmins()

        SaveButton.Visible = False
        CancelButton.Text = "Close"
        ResetNotification.Visible = False
        ViewPermissionsDiv.Visible = True
        TitleLabel.Text = "View Password"
        DescriptionText.Text = "This password record belongs to the "
        VisibilityButton.Visible = False
        GeneratePasswordButton.Visible = False
        CopyClipboard.Visible = False
        SpellButton.Visible = False

    End Sub

End Class
