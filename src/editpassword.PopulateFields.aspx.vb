' Loads one stored password record into the edit page's controls and decides from its checkout
' columns whether the page may show it at all. The record is fetched by the list and password IDs
' held in session. Each row fills visible inputs, hidden baseline copies, schedule combo boxes,
' generic-field inputs chosen by their configured type, and several session keys that the checkout
' pages read. Section visibility flags and generic field types must already be set on the page
' before the call, because the method reads them to choose which controls to fill. Redirects end
' the work early, and any other failure is logged and rethrown.
Imports System.Globalization
Imports System.Web.UI
Imports Ganss.XSS
Imports Telerik.Web.UI
Imports System.Web.Services
Imports System.Web.Script.Services
Imports System.Web.Script.Serialization
Imports System.DirectoryServices

Partial Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Fills the edit form for the password named by session PasswordListID and PasswordID. Each
    ''' Original control keeps the loaded value so a save can tell which fields changed. Failures
    ''' are recorded in session and the debug log and then rethrown, so a partly filled form
    ''' that skipped the checkout routing is never shown. The table is always disposed.
    ''' </summary>
    Private Sub PopulateFields()
        ' dt starts as an empty table, so the Finally block has an object to dispose even when the
        ' query throws before assigning it.
        Dim dt As DataTable = New DataTable
        Try
            ' Two-slot array passed to QueryPassword: slot 0 holds the list ID and slot 1 the
            ' password ID, both read from session as set by the calling page.
            Dim PasswordList As String() = New String(1) {}
            PasswordList(0) = Session("PasswordListID")
            PasswordList(1) = Session("PasswordID")

            dt = Passwordstate.Password.QueryPassword(PasswordList)

            ' No matching row sends the user to the not-found page, which learns the page path and
            ' this method's name through the FunctionCall session key. Passing False lets the
            ' request run on, but the Else branch is skipped, so the method only reaches the
            ' Finally disposal.
            If dt.Rows.Count = 0 Then
                System.Web.HttpContext.Current.Session.Add("FunctionCall", "Page = " & Page.Request.Url.AbsolutePath & ", Method = " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
                Response.Redirect("/error/recordnotfound.aspx", False)
            Else
                ' Each row overwrites most of the controls and session keys set by the row before
                ' it, so with several rows the last one decides what is shown.
                For Each dr As DataRow In dt.Rows
                    Title_Field.Text = dr("Title").ToString()
                    OriginalTitle.Text = dr("Title").ToString()

                    UserName.Text = dr("UserName").ToString()
                    OriginalUserName.Text = dr("UserName").ToString()

                    Description.Text = dr("Description").ToString()
                    OriginalDescription.Text = dr("Description").ToString()

                    ' An empty LinkID, a null column included, marks the password as unlinked in
                    ' session for later code to read.
                    If dr("LinkID").ToString() = "" Then
                        Session.Add("PasswordLinked", False)
                    Else
                        Session.Add("PasswordLinked", True)
                    End If

                    OriginalPasswordResetEnabled.Checked = dr("PasswordResetEnabled")

                    ' The column is compared with the text True, so any other value, an empty one
                    ' included, shows the disabled image.
                    If dr("AddedFromDiscovery") = "True" Then
                        AddViaDiscoveryImage.ImageUrl = "~/images/enabled.png"
                    Else
                        AddViaDiscoveryImage.ImageUrl = "~/images/disabled.png"
                    End If

                    ' With all three sections visible, a count of 3 gives the label "Reset Tasks
                    ' (3)". If any section is hidden, the count box is cleared instead. And does
                    ' not short-circuit, so all three Visible flags are read either way.
                    ResetTaskCount.Text = dr("ResetTaskCount")

                    If AccountTypeDiv.Visible = True And PasswordResetDiv.Visible = True And PasswordDiv.Visible = True Then
                        ResetTasksLabel.Text = "Reset Tasks (" & dr("ResetTaskCount").ToString() & ")"
                    Else
                        ResetTaskCount.Text = ""
                    End If

                    ' Runs after the block above, so a list not enabled for reset always shows
                    ' zero tasks, whatever the section visibility gave.
                    If Session("PasswordListEnabledForReset") = False Then
                        ResetTasksLabel.Text = "Reset Tasks (0)"
                        ResetTaskCount.Text = ""
                    End If

                    URL.Text = dr("URL").ToString()
                    ' JavaScriptStringEncode escapes quotes and backslashes so the URL stays
                    ' inside the single-quoted argument of the client call. With no URL, the
                    ' launch icon is hidden rather than wired to an empty window.
                    If dr("URL").ToString() <> "" Then
                        LaunchURLImage.OnClientClick = "javascript: MM_openBrWindow('" & System.Web.HttpUtility.JavaScriptStringEncode(dr("URL").ToString()) & "');"
                    Else
                        LaunchURLImage.Visible = False
                    End If
                    OriginalURL.Text = dr("URL").ToString()

                    ' Coming from administration, the box, its confirmation and the clipboard copy
                    ' all get the masked value whatever the user's permission, and
                    ' OriginalPassword is not filled on this path.
                    If Session("NavigatedFromAdministration") = "True" Then
                        Password.Attributes.Add("value", MaskPassword(dr("Password").ToString()))
                        ConfirmPassword.Attributes.Add("value", MaskPassword(dr("Password").ToString()))
                        CopyClipboard.Attributes("PasswordValue") = MaskPassword(dr("Password").ToString()) ' Used for copying to clipboard
                    Else
                        ' Outside administration, passwords are masked only when hiding is on and
                        ' the user's permission is not A. A user with permission A, or any user
                        ' when hiding is off, gets the stored text. The value is written as an
                        ' attribute rather than through Text.
                        If Session("HidePasswords") = True And Session("Permission") <> "A" Then
                            Password.Attributes.Add("value", MaskPassword(dr("Password").ToString()))
                            ConfirmPassword.Attributes.Add("value", MaskPassword(dr("Password").ToString()))
                            CopyClipboard.Attributes("PasswordValue") = MaskPassword(dr("Password").ToString()) ' Used for copying to clipboard
                        Else
                            Password.Attributes.Add("value", dr("Password").ToString())
                            ConfirmPassword.Attributes.Add("value", dr("Password").ToString())
                            CopyClipboard.Attributes("PasswordValue") = dr("Password").ToString() ' Used for copying to clipboard
                        End If

                        ' The baseline copy follows the same rule as the box, so it holds masked
                        ' text exactly when the box does.
                        If Session("HidePasswords") = True And Session("Permission") <> "A" Then
                            OriginalPassword.Text = MaskPassword(dr("Password"))
                        Else
                            OriginalPassword.Text = dr("Password")
                        End If
                    End If

                    ' The editor and the baseline both get the sanitized notes, so an untouched
                    ' editor matches its baseline even when sanitizing changed the stored HTML.
                    Dim sanitizer As HtmlSanitizer = New HtmlSanitizer()
                    RadEditor1.Content = sanitizer.Sanitize(dr("Notes").ToString())
                    OriginalNotes.Text = sanitizer.Sanitize(dr("Notes").ToString())

                    ' The column value is converted to Boolean on assignment, and the checkbox and
                    ' its baseline start equal.
                    AllowExport.Checked = dr("AllowExport")
                    OriginalAllowExport.Checked = dr("AllowExport")

                    ' The picker takes the raw column value, while the baseline text is only
                    ' written when a date is present. CDate parses the text, and the result is
                    ' stored back as text in the current culture's date format.
                    Raddatepicker1.DbSelectedDate = dr("ExpiryDate")
                    If dr("ExpiryDate").ToString() <> "" Then
                        OriginalExpiryDate.Text = CDate(dr("ExpiryDate").ToString())
                    End If

                    ' A setting of 30 shows "Current Date + 30 days"; zero leaves the note hidden.
                    If Session("ResetExpiryDate") <> 0 Then
                        ExpiryDateUpdateLabel.InnerHtml = "Note: Expiry Date will be updated to Current Date + " & Session("ResetExpiryDate") & " days if Password field is updated."
                        ExpiryDateUpdateLabel.Visible = True
                    End If

                    ' Check to see if generic fields have changed
                    OriginalGenericField1.Text = dr("GenericField1").ToString()
                    ' The baselines hold the raw column text here. For date-typed generic fields
                    ' the blocks further down reformat them through CDate.
                    OriginalGenericField2.Text = dr("GenericField2").ToString()
                    OriginalGenericField3.Text = dr("GenericField3").ToString()
                    OriginalGenericField4.Text = dr("GenericField4").ToString()
                    OriginalGenericField5.Text = dr("GenericField5").ToString()
                    OriginalGenericField6.Text = dr("GenericField6").ToString()
                    OriginalGenericField7.Text = dr("GenericField7").ToString()
                    OriginalGenericField8.Text = dr("GenericField8").ToString()
                    OriginalGenericField9.Text = dr("GenericField9").ToString()
                    OriginalGenericField10.Text = dr("GenericField10").ToString()


                    PrivilegedAccountID.Text = dr("PrivilegedAccountID").ToString()


                    ' An empty column leaves scheduled resets off instead of reaching the Boolean
                    ' conversion.
                    If dr("EnablePasswordResetSchedule").ToString() = "" Then
                        EnablePasswordResetSchedule.Checked = False
                    Else
                        EnablePasswordResetSchedule.Checked = dr("EnablePasswordResetSchedule")
                    End If

                    ' The schedule is stored as hour and minute joined by a colon, so "23:30"
                    ' selects hour "23" and minute "30", and an empty value selects "00" and "00".
                    ' A value without a colon leaves Times with one element, so Times(1) throws
                    ' and reaches the Catch block.
                    If dr("PasswordResetSchedule").ToString() = "" Then
                        AG_HourRadComboBox.SelectedValue = "00"
                        AG_MinuteRadComboBox.SelectedValue = "00"
                    Else
                        Dim Times As String() = dr("PasswordResetSchedule").Split(New Char() {":"c})
                        AG_HourRadComboBox.SelectedValue = Times(0)
                        AG_MinuteRadComboBox.SelectedValue = Times(1)
                    End If

                    ' An empty column shows a default of 90 days.
                    If dr("AddDaysToExpiryDate").ToString() = "" Then
                        AddDaysToExpiryDate.Text = "90"
                    Else
                        AddDaysToExpiryDate.Text = dr("AddDaysToExpiryDate")
                    End If


                    ' These four assignments convert the column values directly, so a null in any
                    ' of them fails the conversion and reaches the Catch block.
                    Scripts.SelectedValue = dr("ScriptID")
                    ValidationScripts.SelectedValue = dr("ValidationScriptID")
                    PasswordResetEnabled.Checked = dr("PasswordResetEnabled")
                    HeartbeatEnabled.Checked = dr("HeartbeatEnabled")

                    ' A host ID or domain ID of "0" means that kind of link is absent. Each other
                    ' value adds an entry that shows the same DomainOrHost text but carries its
                    ' own ID.
                    If DomainHostDiv.Visible = True Then
                        If dr("HostID").ToString() <> "0" Then ' If it is not a domain account, need to load the DomainOrHost Entry scripts
                            DomainOrHost.Entries.Add(New AutoCompleteBoxEntry(dr("DomainOrHost").ToString(), dr("HostID").ToString()))
                        End If
                        If dr("ADDomainID").ToString() <> "0" Then
                            DomainOrHost.Entries.Add(New AutoCompleteBoxEntry(dr("DomainOrHost").ToString(), dr("ADDomainID").ToString()))
                        End If
                    End If

                    ' A validation script value of "0" disables the heartbeat time boxes; any
                    ' other value enables them.
                    If ValidationScripts.SelectedValue = "0" Then
                        Val_HourRadComboBox.Enabled = False
                        Val_MinuteRadComboBox.Enabled = False
                    Else
                        Val_HourRadComboBox.Enabled = True
                        Val_MinuteRadComboBox.Enabled = True
                    End If
                    ' Padding turns a one-digit part into two digits, so a generated "7:5" selects
                    ' hour "07" and minute "05", the same two-digit form as the "00" and "01"
                    ' values set elsewhere here.
                    If dr("HeartbeatSchedule").ToString() = "" Then

                        ' If new then we want to randomly generate a heartbeat time so the heartbeats are distributed
                        Dim SplitTime As String()
                        Dim HeartbeatTime As String = ""
                        Dim Hour As String = ""
                        Dim Minute As String = ""

                        HeartbeatTime = Passwordstate.Host.GenerateRandomHeartbeatTime("")
                        SplitTime = HeartbeatTime.Split(":")
                        Hour = SplitTime(0)
                        Minute = SplitTime(1)

                        Val_HourRadComboBox.SelectedValue = Hour.ToString().PadLeft(2, "0")
                        Val_MinuteRadComboBox.SelectedValue = Minute.ToString().PadLeft(2, "0")
                    Else
                        ' A stored heartbeat schedule is used as stored, without padding, and
                        ' split the same way as the reset schedule.
                        Dim Times As String() = dr("HeartbeatSchedule").Split(New Char() {":"c})
                        Val_HourRadComboBox.SelectedValue = Times(0)
                        Val_MinuteRadComboBox.SelectedValue = Times(1)
                    End If

                    ' QueryAccountTypes runs before the ImageComboBox check below because that
                    ' check reads ImageComboBox.SelectedItem.Text. A password with no account type
                    ' (or one no longer listed) selects no item and takes the Else branch.
                    QueryAccountTypes(dr("AccountTypeID").ToString()) ' Had to load this value so it uploads correct fields
                    OriginalAccountTypeID.Text = dr("AccountTypeID").ToString()

                    ' Validating with a privileged account stays enabled only for these image
                    ' names, and each comparison is an exact, case-sensitive text match. Any other
                    ' image, or none, forces the box unchecked and disabled.
                    If ImageComboBox.SelectedValue <> "" AndAlso (ImageComboBox.SelectedItem.Text = "Linux" Or ImageComboBox.SelectedItem.Text = "Mac OS X" Or ImageComboBox.SelectedItem.Text = "Ubuntu" Or ImageComboBox.SelectedItem.Text = "SUSE Enterprise Desktop" Or ImageComboBox.SelectedItem.Text = "SUSE Enterprise Server" Or ImageComboBox.SelectedItem.Text = "CentOS" Or ImageComboBox.SelectedItem.Text = "Fedora" Or ImageComboBox.SelectedItem.Text = "Mint" Or ImageComboBox.SelectedItem.Text = "Debian" Or ImageComboBox.SelectedItem.Text = "Oracle Linux" Or ImageComboBox.SelectedItem.Text = "Oracle Solaris" Or ImageComboBox.SelectedItem.Text = "RedHat Linux" Or ImageComboBox.SelectedItem.Text = "Scientific Linux" Or ImageComboBox.SelectedItem.Text = "Solaris" Or ImageComboBox.SelectedItem.Text = "Open SUSE" Or ImageComboBox.SelectedItem.Text = "FreeBSD") Then
                        ' The column text is converted to Boolean, so it must read True or False.
                        ' An empty value fails the conversion and the Catch block rethrows it.
                        ValidatewithPrivAccount.Checked = dr("ValidatewithPrivAccount").ToString()
                        ValidatewithPrivAccount.Enabled = True
                    Else
                        ValidatewithPrivAccount.Checked = False
                        ValidatewithPrivAccount.Enabled = False
                    End If

                    ' Both columns are converted from text to Boolean, so each must read True or
                    ' False. The session copy keeps the text form.
                    RequiresCheckOut.Checked = dr("RequiresCheckOut").ToString()
                    Session("RequiresCheckOut") = dr("RequiresCheckOut").ToString()
                    ChangeOnCheckin.Checked = dr("ChangeOnCheckin").ToString()

                    ' A stored "01:15" selects hour "01" and minute "15" and copies both to
                    ' session. The LinkID and Title session keys are set the same way in both
                    ' branches.
                    If dr("CheckInSchedule").ToString() <> "" Then
                        Dim Times As String() = dr("CheckInSchedule").Split(New Char() {":"c})
                        CheckInHour.SelectedValue = Times(0)
                        CheckInMin.SelectedValue = Times(1)
                        Session("CheckInHour") = Times(0)
                        Session("CheckInMin") = Times(1)
                        Session("LinkID") = dr("LinkID").ToString()
                        Session("Title") = dr("Title").ToString()
                    Else
                        ' This bit to help us with the conversion to the Schedule process when upgrading to PSv7 .... these values get moved to new table in Scheduled Task table
                        CheckInHour.SelectedValue = "01"
                        CheckInMin.SelectedValue = "00"
                        Session("CheckInHour") = "01"
                        Session("CheckInMin") = "00"
                        Session("LinkID") = dr("LinkID").ToString()
                        Session("Title") = dr("Title").ToString()
                    End If


                    ' Routing by checkout state. When the row has a CheckInAt time and another
                    ' user holds the password, the user is sent to the checked-out page; when the
                    ' current user holds it, the form stays. The comparisons are on text, so the
                    ' session UserID and the column must match character for character.
                    If dr("RequiresCheckOut").ToString() = "True" Then
                        If dr("CheckInAt").ToString() <> "" Then
                            ' password is a checked out password
                            If dr("CheckOutUserID").ToString() <> Session("UserID") Then
                                Session("CheckInAt") = dr("CheckInAt").ToString()
                                Session("CheckOutUserID") = dr("CheckOutUserID").ToString()
                                Session("CheckOutUserName") = dr("CheckOutUserName").ToString()
                                ' The True argument ends the response once the redirect is issued.
                                ' The checkedout page receives the holder details through the three
                                ' session values set just above.
                                Response.Redirect("/passwords/shared/checkedout.aspx", True)
                            End If
                        Else
                            ' With no CheckInAt time there are three cases. The current user as
                            ' holder keeps the form. Another holder sends the user to the
                            ' checked-out page. No holder at all sends the user to check the
                            ' password out first.
                            If dr("CheckInAt").ToString() = "" And dr("CheckOutUserID").ToString() = Session("UserID") Then
                                ' do nothing, this is OK
                            ElseIf dr("CheckInAt").ToString() = "" And dr("CheckOutUserID").ToString() <> "" And dr("CheckOutUserID").ToString() <> Session("UserID") Then
                                ' password is being checked out by someone else
                                Session("CheckInAt") = dr("CheckInAt").ToString()
                                Session("CheckOutUserID") = dr("CheckOutUserID").ToString()
                                Session("CheckOutUserName") = dr("CheckOutUserName").ToString()

                                Response.Redirect("/passwords/shared/checkedout.aspx", True)

                            Else
                                ' password needs to be checked out 
                                If Session("PassiveNode") = False Then
                                    If dr("Deleted") = "True" Then
                                        ' Deleted records go to the recycle checkout page. Passing
                                        ' True ends the response instead of letting the method run
                                        ' on.
                                        Response.Redirect("/passwords/shared/checkoutrecycle.aspx", True)
                                    Else
                                        ' The current query string is forwarded unchanged, so a
                                        ' request carrying PasswordListID=5 lands on
                                        ' checkout.aspx?PasswordListID=5.
                                        Response.Redirect("/passwords/shared/checkout.aspx?" & (System.Web.HttpContext.Current.Request.QueryString.ToString()), True) ' needed to redirect this way because of querystrings containing PasswordListID value when clicked from Discovery page
                                    End If
                                End If
                            End If

                        End If
                    End If

                    ' Check to see if generic fields are visible, and load accordingly
                    If GenericField1_Visible.Checked = True Then
                        ' The field type text is compared with integer cases, so "6" matches Case
                        ' 6. Types 1 and 7 both fill the plain text box, and type 3 writes a value
                        ' attribute as the main password box does. A type outside 1 to 7 loads
                        ' nothing, and only fields marked visible are filled.
                        Select Case GenericField1FieldType.Text
                            Case 1
                                GenericField1.Text = dr("GenericField1").ToString()
                            Case 2
                                GenericField1FreeText.Text = dr("GenericField1").ToString()
                            Case 3
                                GenericField1Password.Attributes.Add("value", dr("GenericField1").ToString())
                            Case 4
                                GenericField1Select.SelectedValue = dr("GenericField1").ToString()
                            Case 5
                                GenericField1Radio.SelectedValue = dr("GenericField1").ToString()
                            Case 6
                                GenericField1Date.DbSelectedDate = dr("GenericField1")
                                If dr("GenericField1").ToString() <> "" Then
                                    ' For a date type the baseline is reparsed with CDate and
                                    ' written back, so it carries the current culture's date text,
                                    ' as OriginalExpiryDate does.
                                    OriginalGenericField1.Text = CDate(OriginalGenericField1.Text)
                                End If
                            Case 7
                                GenericField1.Text = dr("GenericField1").ToString()
                        End Select
                    End If

                    ' Generic fields 2 to 10 follow the same rules as field 1, each reading its
                    ' own visibility box, type text, inputs and baseline.
                    If GenericField2_Visible.Checked = True Then
                        Select Case GenericField2FieldType.Text
                            Case 1
                                GenericField2.Text = dr("GenericField2").ToString()
                            Case 2
                                GenericField2FreeText.Text = dr("GenericField2").ToString()
                            Case 3
                                GenericField2Password.Attributes.Add("value", dr("GenericField2").ToString())
                            Case 4
                                GenericField2Select.SelectedValue = dr("GenericField2").ToString()
                            Case 5
                                GenericField2Radio.SelectedValue = dr("GenericField2").ToString()
                            Case 6
                                GenericField2Date.DbSelectedDate = dr("GenericField2")
                                If dr("GenericField2").ToString() <> "" Then
                                    OriginalGenericField2.Text = CDate(OriginalGenericField2.Text)
                                End If
                            Case 7
                                GenericField2.Text = dr("GenericField2").ToString()
                        End Select
                    End If

                    If GenericField3_Visible.Checked = True Then
                        Select Case GenericField3FieldType.Text
                            Case 1
                                GenericField3.Text = dr("GenericField3").ToString()
                            Case 2
                                GenericField3FreeText.Text = dr("GenericField3").ToString()
                            Case 3
                                GenericField3Password.Attributes.Add("value", dr("GenericField3").ToString())
                            Case 4
                                GenericField3Select.SelectedValue = dr("GenericField3").ToString()
                            Case 5
                                GenericField3Radio.SelectedValue = dr("GenericField3").ToString()
                            Case 6
                                GenericField3Date.DbSelectedDate = dr("GenericField3")
                                If dr("GenericField3").ToString() <> "" Then
                                    OriginalGenericField3.Text = CDate(OriginalGenericField3.Text)
                                End If
                            Case 7
                                GenericField3.Text = dr("GenericField3").ToString()
                        End Select
                    End If

                    If GenericField4_Visible.Checked = True Then
                        Select Case GenericField4FieldType.Text
                            Case 1
                                GenericField4.Text = dr("GenericField4").ToString()
                            Case 2
                                GenericField4FreeText.Text = dr("GenericField4").ToString()
                            Case 3
                                GenericField4Password.Attributes.Add("value", dr("GenericField4").ToString())
                            Case 4
                                GenericField4Select.SelectedValue = dr("GenericField4").ToString()
                            Case 5
                                GenericField4Radio.SelectedValue = dr("GenericField4").ToString()
                            Case 6
                                GenericField4Date.DbSelectedDate = dr("GenericField4")
                                If dr("GenericField4").ToString() <> "" Then
                                    OriginalGenericField4.Text = CDate(OriginalGenericField4.Text)
                                End If
                            Case 7
                                GenericField4.Text = dr("GenericField4").ToString()
                        End Select
                    End If

                    If GenericField5_Visible.Checked = True Then
                        Select Case GenericField5FieldType.Text
                            Case 1
                                GenericField5.Text = dr("GenericField5").ToString()
                            Case 2
                                GenericField5FreeText.Text = dr("GenericField5").ToString()
                            Case 3
                                GenericField5Password.Attributes.Add("value", dr("GenericField5").ToString())
                            Case 4
                                GenericField5Select.SelectedValue = dr("GenericField5").ToString()
                            Case 5
                                GenericField5Radio.SelectedValue = dr("GenericField5").ToString()
                            Case 6
                                GenericField5Date.DbSelectedDate = dr("GenericField5")
                                If dr("GenericField5").ToString() <> "" Then
                                    OriginalGenericField5.Text = CDate(OriginalGenericField5.Text)
                                End If
                            Case 7
                                GenericField5.Text = dr("GenericField5").ToString()
                        End Select
                    End If

                    If GenericField6_Visible.Checked = True Then
                        Select Case GenericField6FieldType.Text
                            Case 1
                                GenericField6.Text = dr("GenericField6").ToString()
                            Case 2
                                GenericField6FreeText.Text = dr("GenericField6").ToString()
                            Case 3
                                GenericField6Password.Attributes.Add("value", dr("GenericField6").ToString())
                            Case 4
                                GenericField6Select.SelectedValue = dr("GenericField6").ToString()
                            Case 5
                                GenericField6Radio.SelectedValue = dr("GenericField6").ToString()
                            Case 6
                                GenericField6Date.DbSelectedDate = dr("GenericField6")
                                If dr("GenericField6").ToString() <> "" Then
                                    OriginalGenericField6.Text = CDate(OriginalGenericField6.Text)
                                End If
                            Case 7
                                GenericField6.Text = dr("GenericField6").ToString()
                        End Select
                    End If

                    If GenericField7_Visible.Checked = True Then
                        Select Case GenericField7FieldType.Text
                            Case 1
                                GenericField7.Text = dr("GenericField7").ToString()
                            Case 2
                                GenericField7FreeText.Text = dr("GenericField7").ToString()
                            Case 3
                                GenericField7Password.Attributes.Add("value", dr("GenericField7").ToString())
                            Case 4
                                GenericField7Select.SelectedValue = dr("GenericField7").ToString()
                            Case 5
                                GenericField7Radio.SelectedValue = dr("GenericField7").ToString()
                            Case 6
                                GenericField7Date.DbSelectedDate = dr("GenericField7")
                                If dr("GenericField7").ToString() <> "" Then
                                    OriginalGenericField7.Text = CDate(OriginalGenericField7.Text)
                                End If
                            Case 7
                                GenericField7.Text = dr("GenericField7").ToString()
                        End Select
                    End If

                    If GenericField8_Visible.Checked = True Then
                        Select Case GenericField8FieldType.Text
                            Case 1
                                GenericField8.Text = dr("GenericField8").ToString()
                            Case 2
                                GenericField8FreeText.Text = dr("GenericField8").ToString()
                            Case 3
                                GenericField8Password.Attributes.Add("value", dr("GenericField8").ToString())
                            Case 4
                                GenericField8Select.SelectedValue = dr("GenericField8").ToString()
                            Case 5
                                GenericField8Radio.SelectedValue = dr("GenericField8").ToString()
                            Case 6
                                GenericField8Date.DbSelectedDate = dr("GenericField8")
                                If dr("GenericField8").ToString() <> "" Then
                                    OriginalGenericField8.Text = CDate(OriginalGenericField8.Text)
                                End If
                            Case 7
                                GenericField8.Text = dr("GenericField8").ToString()
                        End Select
                    End If

                    If GenericField9_Visible.Checked = True Then
                        Select Case GenericField9FieldType.Text
                            Case 1
                                GenericField9.Text = dr("GenericField9").ToString()
                            Case 2
                                GenericField9FreeText.Text = dr("GenericField9").ToString()
                            Case 3
                                GenericField9Password.Attributes.Add("value", dr("GenericField9").ToString())
                            Case 4
                                GenericField9Select.SelectedValue = dr("GenericField9").ToString()
                            Case 5
                                GenericField9Radio.SelectedValue = dr("GenericField9").ToString()
                            Case 6
                                GenericField9Date.DbSelectedDate = dr("GenericField9")
                                If dr("GenericField9").ToString() <> "" Then
                                    OriginalGenericField9.Text = CDate(OriginalGenericField9.Text)
                                End If
                            Case 7
                                GenericField9.Text = dr("GenericField9").ToString()
                        End Select
                    End If

                    If GenericField10_Visible.Checked = True Then
                        Select Case GenericField10FieldType.Text
                            Case 1
                                GenericField10.Text = dr("GenericField10").ToString()
                            Case 2
                                GenericField10FreeText.Text = dr("GenericField10").ToString()
                            Case 3
                                GenericField10Password.Attributes.Add("value", dr("GenericField10").ToString())
                            Case 4
                                GenericField10Select.SelectedValue = dr("GenericField10").ToString()
                            Case 5
                                GenericField10Radio.SelectedValue = dr("GenericField10").ToString()
                            Case 6
                                GenericField10Date.DbSelectedDate = dr("GenericField10")
                                If dr("GenericField10").ToString() <> "" Then
                                    OriginalGenericField10.Text = CDate(OriginalGenericField10.Text)
                                End If
                            Case 7
                                GenericField10.Text = dr("GenericField10").ToString()
                        End Select
                    End If

                    ' The session CultureInfo is the base, and a non-empty UserCultureInfo
                    ' replaces it, so a site culture of en-US and a user culture of en-GB leave
                    ' every picker on en-GB. Both session keys must hold a value, since ToString
                    ' on a missing key throws.
                    Dim ci As CultureInfo = New CultureInfo(Session("CultureInfo").ToString())
                    If Session("UserCultureInfo").ToString() <> "" Then
                        ci = New CultureInfo(Session("UserCultureInfo").ToString())
                        Raddatepicker1.Culture = ci
                    End If
                    Raddatepicker1.Culture = ci
                    ' All ten generic date pickers take the same culture as the expiry picker,
                    ' including pickers that are hidden or belong to fields of another type.
                    GenericField1Date.Culture = ci
                    GenericField2Date.Culture = ci
                    GenericField3Date.Culture = ci
                    GenericField4Date.Culture = ci
                    GenericField5Date.Culture = ci
                    GenericField6Date.Culture = ci
                    GenericField7Date.Culture = ci
                    GenericField8Date.Culture = ci
                    GenericField9Date.Culture = ci
                    GenericField10Date.Culture = ci

                    ' Fills the hidden link ID from the same column that set the PasswordLinked
                    ' and LinkID session keys above.
                    LinkID.Text = dr("LinkID").ToString()

                    ' Browser form field IDs and their baselines start equal, like the other
                    ' tracked fields.
                    WebUser_ID.Text = dr("WebUser_ID").ToString()
                    OriginalWebUser_ID.Text = dr("WebUser_ID").ToString()
                    WebPassword_ID.Text = dr("WebPassword_ID").ToString()
                    OriginalWebPassword_ID.Text = dr("WebPassword_ID").ToString()

                    ' The tab is only ever shown here, never hidden, so its markup default applies
                    ' when the URL box is hidden.
                    If URL.Visible = True Then
                        RadTabStrip1.FindTabByText("Browser Form Fields").Visible = True
                    End If

                    ' sets it so the password will be checked/tested for compliance when page loads
                    Dim callvalidator As String = "BeginPasswordCheckCompliance();"
                    ' Registered under one fixed key and type, so registering again for another
                    ' row still adds the script to the page only once.
                    ScriptManager.RegisterStartupScript(Page, Me.GetType(), "BeginPasswordCheckCompliance1", callvalidator.ToString(), True)

                    ' The label text is converted to Boolean, so it must read True or False. The
                    ' strength check gets the stored password, not the masked value that may be in
                    ' the boxes.
                    If PasswordVisible.Text Then
                        ShowInitialPasswordStrength(dr("Password").ToString())
                    End If

                Next
            End If
        Catch ex As System.Threading.ThreadAbortException
            ' A redirect with True ends the response by raising ThreadAbortException. Rethrowing
            ' it here, ahead of the general handler, keeps those redirects out of the error log
            ' and the session error keys.
            Throw
        Catch ex As Exception
            ' The failure is logged and rethrown, so a partly filled form, the password among
            ' it, never renders without the checkout routing that follows the failing line.
            System.Web.HttpContext.Current.Session("ErrorCode") = ex.Message.ToString()
            ' The message and stack trace are kept in session for an error page to read, and the
            ' same text goes to the debug log under the General Error heading.
            System.Web.HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString()
            Passwordstate.Common.AddDebugInfoData("General Error", "Error Code = " & ex.Message.ToString & ", StackTrace = " & ex.StackTrace.ToString, "Error")
            Throw
        Finally
            dt.Dispose()
        End Try
    End Sub

End Class
