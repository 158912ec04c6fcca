' Decides whether an edited record really changed, and toggles the password boxes between masked
' and plain text, auditing each time the password is revealed. FieldsHaveBeenChanged compares each
' current control value with its matching Original control. A field counts only when its container
' is visible. Generic fields are first read from whichever control their type code selects.
' VisibilityButton_Click flips the password boxes' text mode and puts the typed text back into
' their value attributes. When it reveals the password, it builds audit and notification text from
' session data and the record fields, records both, and then registers a client startup script.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Web
Imports System.Security.Cryptography
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Web.Security.AntiXss
Imports System.Web.UI.HtmlControls
Imports System.Net.Mail

Partial Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Returns True if at least one visible field differs from its stored original. Checks never
    ''' reset Changed to False and none returns early, so one difference anywhere is enough. If an
    ''' exception is raised, the checks after it are skipped and whatever was found so far is
    ''' returned.
    ''' </summary>
    Function FieldsHaveBeenChanged() As Boolean

        ' Checking to see if any of the original field items have been changed, so there is no need to re-encrypt the password again, just copy the original value in the database
        Dim Changed As Boolean = False

        Try
            ' VB's And does not short-circuit, so both the comparison and the visibility test run.
            ' A field whose container is hidden can never count as changed, even if its text
            ' differs.
            If (Title_Field.Text <> OriginalTitle.Text) And (TitleDiv.Visible = True) Then
                Changed = True
            End If

            If (UserName.Text <> OriginalUserName.Text) And (UserNameDiv.Visible = True) Then
                Changed = True
            End If

            If (Description.Text <> OriginalDescription.Text) And (DescriptionDiv.Visible = True) Then
                Changed = True
            End If

            If (ImageComboBox.SelectedValue <> OriginalAccountTypeID.Text) And (AccountTypeDiv.Visible = True) Then
                ' An unselected combo box reports "-" while the stored original is "0", so that
                ' pair is treated as unchanged. For example, "-" against "0" takes the empty
                ' branch, but "-" against "3" sets Changed.
                If ImageComboBox.SelectedValue = "-" And OriginalAccountTypeID.Text = "0" Then
                Else
                    Changed = True
                End If
            End If

            ' Only the first 8000 characters of the editor content are compared, so edits beyond
            ' that point do not count as a change. The check is gated by the Notes tab's
            ' visibility, not by a div.
            If (Microsoft.VisualBasic.Left(RadEditor1.Content, 8000) <> OriginalNotes.Text) And (RadTabStrip1.FindTabByText("Notes").Visible = True) Then
                Changed = True
            End If

            If (URL.Text <> OriginalURL.Text) And (URLDiv.Visible = True) Then
                Changed = True
            End If

            If (Password.Text <> OriginalPassword.Text) And (PasswordDiv.Visible = True) Then
                Changed = True
            End If

            If ExpiryDateDiv.Visible = True Then
                ' SelectedDate is nullable, and an empty Nullable renders as "". Clearing a date
                ' that originally had a value therefore counts as a change, while empty against
                ' empty does not.
                If Raddatepicker1.SelectedDate.ToString() = "" Then
                    If OriginalExpiryDate.Text <> "" Then
                        Changed = True
                    End If
                Else
                    ' The picked date is compared as a short date string in the current culture.
                    ' The original text must be held in that same format, or equal dates would
                    ' register as changed.
                    If Raddatepicker1.SelectedDate.Value.ToShortDateString().ToString() <> OriginalExpiryDate.Text Then
                        Changed = True
                    End If
                End If
            End If

            ' AllowExport has no visibility gate, so a change to it always counts.
            If AllowExport.Checked <> OriginalAllowExport.Checked Then
                Changed = True
            End If

            If (PasswordResetEnabled.Checked <> OriginalPasswordResetEnabled.Checked) And (PasswordResetDiv.Visible = True) Then
                Changed = True
            End If

            ' Each local holds the normalized current value of one generic field. Starting at ""
            ' means any type code outside 1 to 7 compares as empty.
            Dim genericfield1 As String = ""
            Dim genericfield2 As String = ""
            Dim genericfield3 As String = ""
            Dim genericfield4 As String = ""
            Dim genericfield5 As String = ""
            Dim genericfield6 As String = ""
            Dim genericfield7 As String = ""
            Dim genericfield8 As String = ""
            Dim genericfield9 As String = ""
            Dim genericfield10 As String = ""

            ' The type code is text compared against integer cases, so VB converts it numerically.
            ' Codes 1 and 7 both read the main text box, 2 free text, 3 password, 4 select, 5
            ' radio and 6 date. The same mapping is repeated for fields 2 to 10.
            Select Case GenericField1FieldType.Text
                Case 1
                    genericfield1 = Me.GenericField1.Text
                Case 2
                    genericfield1 = GenericField1FreeText.Text
                Case 3
                    genericfield1 = GenericField1Password.Text
                Case 4
                    genericfield1 = GenericField1Select.SelectedValue
                Case 5
                    genericfield1 = GenericField1Radio.SelectedValue
                Case 6
                    ' A generic date field with no selected date leaves the value as "", which
                    ' matches an empty original.
                    If GenericField1Date.SelectedDate.ToString() <> "" Then
                        genericfield1 = GenericField1Date.SelectedDate.Value.ToShortDateString()
                    End If
                Case 7
                    genericfield1 = Me.GenericField1.Text
            End Select

            Select Case GenericField2FieldType.Text
                Case 1
                    genericfield2 = Me.GenericField2.Text
                Case 2
                    genericfield2 = GenericField2FreeText.Text
                Case 3
                    genericfield2 = GenericField2Password.Text
                Case 4
                    genericfield2 = GenericField2Select.SelectedValue
                Case 5
                    genericfield2 = GenericField2Radio.SelectedValue
                Case 6
                    If GenericField2Date.SelectedDate.ToString() <> "" Then
                        genericfield2 = GenericField2Date.SelectedDate.Value.ToShortDateString()
                    End If
                Case 7
                    genericfield2 = Me.GenericField2.Text
            End Select

            Select Case GenericField3FieldType.Text
                Case 1
                    genericfield3 = Me.GenericField3.Text
                Case 2
                    genericfield3 = GenericField3FreeText.Text
                Case 3
                    genericfield3 = GenericField3Password.Text
                Case 4
                    genericfield3 = GenericField3Select.SelectedValue
                Case 5
                    genericfield3 = GenericField3Radio.SelectedValue
                Case 6
                    If GenericField3Date.SelectedDate.ToString() <> "" Then
                        genericfield3 = GenericField3Date.SelectedDate.Value.ToShortDateString()
                    End If
                Case 7
                    genericfield3 = Me.GenericField3.Text
            End Select

            Select Case GenericField4FieldType.Text
                Case 1
                    genericfield4 = Me.GenericField4.Text
                Case 2
                    genericfield4 = GenericField4FreeText.Text
                Case 3
                    genericfield4 = GenericField4Password.Text
                Case 4
                    genericfield4 = GenericField4Select.SelectedValue
                Case 5
                    genericfield4 = GenericField4Radio.SelectedValue
                Case 6
                    If GenericField4Date.SelectedDate.ToString() <> "" Then
                        genericfield4 = GenericField4Date.SelectedDate.Value.ToShortDateString()
                    End If
                Case 7
                    genericfield4 = Me.GenericField4.Text
            End Select

            Select Case GenericField5FieldType.Text
                Case 1
                    genericfield5 = Me.GenericField5.Text
                Case 2
                    genericfield5 = GenericField5FreeText.Text
                Case 3
                    genericfield5 = GenericField5Password.Text
                Case 4
                    genericfield5 = GenericField5Select.SelectedValue
                Case 5
                    genericfield5 = GenericField5Radio.SelectedValue
                Case 6
                    If GenericField5Date.SelectedDate.ToString() <> "" Then
                        genericfield5 = GenericField5Date.SelectedDate.Value.ToShortDateString()
                    End If
                Case 7
                    genericfield5 = Me.GenericField5.Text
            End Select

            Select Case GenericField6FieldType.Text
                Case 1
                    genericfield6 = Me.GenericField6.Text
                Case 2
                    genericfield6 = GenericField6FreeText.Text
                Case 3
                    genericfield6 = GenericField6Password.Text
                Case 4
                    genericfield6 = GenericField6Select.SelectedValue
                Case 5
                    genericfield6 = GenericField6Radio.SelectedValue
                Case 6
                    If GenericField6Date.SelectedDate.ToString() <> "" Then
                        genericfield6 = GenericField6Date.SelectedDate.Value.ToShortDateString()
                    End If
                Case 7
                    genericfield6 = Me.GenericField6.Text
            End Select

            Select Case GenericField7FieldType.Text
                Case 1
                    genericfield7 = Me.GenericField7.Text
                Case 2
                    genericfield7 = GenericField7FreeText.Text
                Case 3
                    genericfield7 = GenericField7Password.Text
                Case 4
                    genericfield7 = GenericField7Select.SelectedValue
                Case 5
                    genericfield7 = GenericField7Radio.SelectedValue
                Case 6
                    If GenericField7Date.SelectedDate.ToString() <> "" Then
                        genericfield7 = GenericField7Date.SelectedDate.Value.ToShortDateString()
                    End If
                Case 7
                    genericfield7 = Me.GenericField7.Text
            End Select

            Select Case GenericField8FieldType.Text
                Case 1
                    genericfield8 = Me.GenericField8.Text
                Case 2
                    genericfield8 = GenericField8FreeText.Text
                Case 3
                    genericfield8 = GenericField8Password.Text
                Case 4
                    genericfield8 = GenericField8Select.SelectedValue
                Case 5
                    genericfield8 = GenericField8Radio.SelectedValue
                Case 6
                    If GenericField8Date.SelectedDate.ToString() <> "" Then
                        genericfield8 = GenericField8Date.SelectedDate.Value.ToShortDateString()
                    End If
                Case 7
                    genericfield8 = Me.GenericField8.Text
            End Select

            Select Case GenericField9FieldType.Text
                Case 1
                    genericfield9 = Me.GenericField9.Text
                Case 2
                    genericfield9 = GenericField9FreeText.Text
                Case 3
                    genericfield9 = GenericField9Password.Text
                Case 4
                    genericfield9 = GenericField9Select.SelectedValue
                Case 5
                    genericfield9 = GenericField9Radio.SelectedValue
                Case 6
                    If GenericField9Date.SelectedDate.ToString() <> "" Then
                        genericfield9 = GenericField9Date.SelectedDate.Value.ToShortDateString()
                    End If
                Case 7
                    genericfield9 = Me.GenericField9.Text
            End Select

            Select Case GenericField10FieldType.Text
                Case 1
                    genericfield10 = Me.GenericField10.Text
                Case 2
                    genericfield10 = GenericField10FreeText.Text
                Case 3
                    genericfield10 = GenericField10Password.Text
                Case 4
                    genericfield10 = GenericField10Select.SelectedValue
                Case 5
                    genericfield10 = GenericField10Radio.SelectedValue
                Case 6
                    If GenericField10Date.SelectedDate.ToString() <> "" Then
                        genericfield10 = GenericField10Date.SelectedDate.Value.ToShortDateString()
                    End If
                Case 7
                    genericfield10 = Me.GenericField10.Text
            End Select


            ' Each normalized generic value is compared with its original only when that field's
            ' div is visible, mirroring the fixed-field checks above.
            If (genericfield1 <> OriginalGenericField1.Text) And (GenericField1Div.Visible = True) Then
                Changed = True
            End If

            If (genericfield2 <> OriginalGenericField2.Text) And (GenericField2Div.Visible = True) Then
                Changed = True
            End If

            If (genericfield3 <> OriginalGenericField3.Text) And (GenericField3Div.Visible = True) Then
                Changed = True
            End If

            If (genericfield4 <> OriginalGenericField4.Text) And (GenericField4Div.Visible = True) Then
                Changed = True
            End If

            If (genericfield5 <> OriginalGenericField5.Text) And (GenericField5Div.Visible = True) Then
                Changed = True
            End If

            If (genericfield6 <> OriginalGenericField6.Text) And (GenericField6Div.Visible = True) Then
                Changed = True
            End If

            If (genericfield7 <> OriginalGenericField7.Text) And (GenericField7Div.Visible = True) Then
                Changed = True
            End If

            If (genericfield8 <> OriginalGenericField8.Text) And (GenericField8Div.Visible = True) Then
                Changed = True
            End If

            If (genericfield9 <> OriginalGenericField9.Text) And (GenericField9Div.Visible = True) Then
                Changed = True
            End If

            ' The last generic check. After it, Changed holds the combined result of every visible
            ' field.
            If (genericfield10 <> OriginalGenericField10.Text) And (GenericField10Div.Visible = True) Then
                Changed = True
            End If

        Catch ex As Exception
            ' On failure, the message and stack trace are stored in session and written as debug
            ' info. The function still returns Changed, which reflects only the checks completed
            ' before the exception.
            HttpContext.Current.Session("ErrorCode") = ex.Message.ToString()
            HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString()
            Passwordstate.Common.AddDebugInfoData("General Error", "Error Code = " + ex.Message.ToString() + ", StackTrace = " + ex.StackTrace.ToString(), "Error")
        End Try

        ' False means no visible field differs from its original.
        Return Changed

    End Function

    ''' <summary>
    ''' Toggles the password and confirmation boxes together. Only the reveal direction produces an
    ''' audit record and a subscriber notification.
    ''' </summary>
    Protected Sub VisibilityButton_Click(sender As Object, e As ImageClickEventArgs) Handles VisibilityButton.Click
        Dim AuditData As String = ""
        Dim EmailData As String = ""

        ' Auditing in here
        Dim Title As String = Title_Field.Text
        ' These locals share names with page controls, which is why the right-hand sides use Me.
        ' to reach the controls.
        Dim Description As String = Me.Description.Text
        Dim UserName As String = Me.UserName.Text
        Dim RecordDetails As String = ""

        ' SingleLine mode means the password is currently shown, so this branch masks it again
        ' without auditing.
        If Password.TextMode = TextBoxMode.SingleLine Then
            Password.TextMode = TextBoxMode.Password
            ConfirmPassword.TextMode = TextBoxMode.Password
            VisibilityButton.ImageUrl = "~/images/zoomin.png"
            ' Password-mode text boxes do not render their Text back to the browser. Setting the
            ' value attribute keeps the typed password in the box after this postback.
            Password.Attributes.Add("value", Password.Text)
            ConfirmPassword.Attributes.Add("value", ConfirmPassword.Text)
        Else
            ' Reveal branch. The value attributes are still set so both boxes stay consistent when
            ' the mode switches back later.
            Password.TextMode = TextBoxMode.SingleLine
            ConfirmPassword.TextMode = TextBoxMode.SingleLine
            VisibilityButton.ImageUrl = "~/images/zoomout.png"
            Password.Attributes.Add("value", Password.Text)
            ConfirmPassword.Attributes.Add("value", ConfirmPassword.Text)

            ' The audit text names the viewer from session FirstName, Surname and UserID, then the
            ' record title and the session PasswordList value.
            AuditData = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "
            ' RecordDetails always starts with the title. UserName and Description are added only
            ' when non-empty, so Title "Mail", UserName "admin" and an empty Description produce
            ' "(Title = Mail, UserName = admin)".
            RecordDetails = "(Title = " + Title

            If UserName <> "" Then
                RecordDetails = RecordDetails + ", UserName = " + UserName
            End If

            If Description <> "" Then
                RecordDetails = RecordDetails + ", Description = " + Description
            End If

            AuditData = AuditData + RecordDetails + ")."

            ' An access reason held in session is appended to both texts. A full stop is added
            ' when the reason lacks one, so "Audit" becomes " Reason: Audit." and "Audit." is left
            ' as is.
            If Session("AccessReason") <> "" Then
                AuditData = AuditData + (" Reason: " & Session("AccessReason"))
                If Microsoft.VisualBasic.Right(Session("AccessReason"), 1) <> "." Then
                    AuditData = AuditData + "."
                End If
                ' The email text carries only the reason. Subscribers get the title through the
                ' separate argument below.
                EmailData = " Reason: " & Session("AccessReason")
                If Microsoft.VisualBasic.Right(Session("AccessReason"), 1) <> "." Then
                    EmailData = EmailData + "."
                End If
            End If

            ' The subscriber notification is sent before the audit record is written. Both are
            ' keyed by the session's PasswordListID and PasswordID.
            Passwordstate.Email.NotifySubscribers("Password Viewed", Session("PasswordListID"), Session("PasswordList"), Session("PasswordID"), Title_Field.Text, EmailData)
            Passwordstate.Audit.AddAuditing("Password Viewed", AuditData, Session("PasswordListID"), Session("PasswordID"))

        End If

        ' Begin querying all passwords that need to resets after checking out this password
        Dim Script As String = "BeginPasswordCheckCompliance();"

        ' The script is registered after every click, masking or revealing, under a fixed key. The
        ' page must define the client function BeginPasswordCheckCompliance for the script to run.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "BeginPasswordCheckCompliance3", Script.ToString, True)

    End Sub

End Class
