' Shapes the shared password edit form from the column settings stored for the password list whose
' ID is in session. The settings table is read once. With no rows, a fixed default layout is
' applied. Otherwise each row's semicolon-delimited strings switch every standard field and ten
' generic fields between shown and hidden, turn their required markers and validators on or off,
' and copy some raw values into page controls. Each visible generic field also gets a label, an
' input panel chosen by a type code and, for list types, options parsed from a comma list.
' Failures are recorded rather than rethrown.
Imports System.Data.SqlClient
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Web.UI.WebControls.WebControl
Imports System.Web
Imports System.Diagnostics
Imports System.DirectoryServices

Partial Public Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Validator Enabled and ControlToValidate values set here only take effect if this runs before
    ''' the page is validated. Combo and radio options are appended without clearing the lists
    ''' first, so running it twice in a request, or over several settings rows, adds the same
    ''' options again.
    ''' </summary>
    Public Sub ApplyColumnSettings()
        ' Starting with an empty table keeps dtSettings from being Nothing in the Finally block
        ' when the query throws before it can assign a result.
        Dim dtSettings As DataTable = New DataTable

        Try
            ' The list ID is passed straight from session as an Object. The row count of the
            ' result decides the layout: zero rows gives the fixed default, and any other count
            ' makes one full pass per row.
            dtSettings = Passwordstate.PasswordList.QueryPasswordListColumnSettings(Session("PasswordListID"))

            ' Zero rows means no customisation, not an error. On this path every required
            ' validator is disabled, so nothing on the default form is enforced as required by
            ' this method.
            If (dtSettings.Rows.Count = 0) Then
                ' If no custom settings just show the form as it used to be with the 3 required fields
                TitleDiv.Visible = True

                ' UserNameVisible and PasswordVisible are given the Boolean True, which is stored
                ' as the string "True". That is the same text a settings row with "True" in
                ' segment 0 would leave there.
                UserNameDiv.Visible = True
                UserNameVisible.Text = True
                UserName_Required.Visible = False
                UserName_RequiredFieldValidator.Enabled = False

                ' Description is shown and optional by default, with its marker hidden so the form
                ' does not suggest a rule that the disabled validator would not enforce.
                DescriptionDiv.Visible = True
                Description_Required.Visible = False
                Description_RequiredFieldValidator.Enabled = False

                ' Account type and URL are the two standard fields hidden by default. Their
                ' markers and validators are also switched off so that neither can affect the
                ' default form.
                AccountTypeDiv.Visible = False
                AccountType_Required.visible = False
                AccountType_RequiredFieldValidator.Enabled = False

                URLDiv.Visible = False
                URL_Required.Visible = False
                URL_RequiredFieldValidator.Enabled = False

                ' The password section is shown but nothing about it is enforced. This includes
                ' CompareValidator1, which the settings path ties to the password visibility flag
                ' instead.
                PasswordDiv.Visible = True
                PasswordVisible.Text = True
                Password_Required.Visible = False
                Password_RequiredFieldValidator.Enabled = False
                CompareValidator1.Enabled = False

                ' The confirm section mirrors the password section here, just as it takes the
                ' password flags on the settings path.
                ConfirmPasswordDiv.Visible = True
                ConfirmPassword_Required.visible = False
                ConfirmPassword_RequiredFieldValidator.Enabled = False

                ' Only PasswordStrengthDiv is set in the default layout.
                ' PasswordComplianceStrengthDiv, StrengthStatusDiv, line1, line2,
                ' PasswordStrengthVisible and StrengthStatus keep whatever state the markup gave
                ' them.
                PasswordStrengthDiv.Visible = True

                ' The expiry date is visible and optional by default.
                ExpiryDateDiv.Visible = True
                ExpiryDate_Required.Visible = False
                ExpiryDate_RequiredFieldValidator.Enabled = False

                ' The default path shows NotesDiv but leaves the Notes tab alone, while the
                ' settings path does the opposite and hides or shows the tab instead.
                NotesDiv.Visible = True
                Notes_Required.Visible = False
                Notes_RequiredFieldValidator.Enabled = False

                ' All ten generic fields are hidden here. Their labels, type codes, generator IDs,
                ' visibility checkboxes, sub-panels and option lists are not set on this path at
                ' all.
                GenericField1Div.Visible = False
                GenericField1_Required.Visible = False
                GenericField1_RequiredFieldValidator.Enabled = False

                GenericField2Div.Visible = False
                GenericField2_Required.Visible = False
                GenericField2_RequiredFieldValidator.Enabled = False

                GenericField3Div.Visible = False
                GenericField3_Required.Visible = False
                GenericField3_RequiredFieldValidator.Enabled = False

                GenericField4Div.Visible = False
                GenericField4_Required.Visible = False
                GenericField4_RequiredFieldValidator.Enabled = False

                GenericField5Div.Visible = False
                GenericField5_Required.Visible = False
                GenericField5_RequiredFieldValidator.Enabled = False

                GenericField6Div.Visible = False
                GenericField6_Required.Visible = False
                GenericField6_RequiredFieldValidator.Enabled = False

                GenericField7Div.Visible = False
                GenericField7_Required.Visible = False
                GenericField7_RequiredFieldValidator.Enabled = False

                GenericField8Div.Visible = False
                GenericField8_Required.Visible = False
                GenericField8_RequiredFieldValidator.Enabled = False

                GenericField9Div.Visible = False
                GenericField9_Required.Visible = False
                GenericField9_RequiredFieldValidator.Enabled = False

                GenericField10Div.Visible = False
                GenericField10_Required.Visible = False
                GenericField10_RequiredFieldValidator.Enabled = False
            Else

                ' Every row writes to the same set of controls, so with several rows the last row
                ' decides visibility and validation. Combo and radio options, however, accumulate
                ' from every row.
                For Each row As DataRow In dtSettings.Rows

                    ' Title has no settings column and is shown whatever the row holds.
                    TitleDiv.Visible = True

                    ' Each column is split on semicolons into positional segments. Segments 0 and
                    ' 1 are read as flags for every field, so each string needs at least two
                    ' segments or indexing throws into the Catch. The row value is an Object, so
                    ' Split is bound at run time, and a database null in any of these columns
                    ' fails the same way before any control below is changed.
                    Dim arrUserName As String() = row("UserName_Settings").Split(New Char() {";"c}) ' locally scoped to this array
                    Dim arrDescription As String() = row("Description_Settings").Split(New Char() {";"c}) ' locally scoped to this array
                    Dim arrAccountType As String() = row("AccountType_Settings").Split(New Char() {";"c}) ' locally scoped to this array
                    Dim arrURL As String() = row("URL_Settings").Split(New Char() {";"c}) ' locally scoped to this array
                    Dim arrPassword As String() = row("Password_Settings").Split(New Char() {";"c}) ' locally scoped to this array
                    Dim arrPasswordStrength As String() = row("PasswordStrength_Settings").Split(New Char() {";"c}) ' locally scoped to this array
                    Dim arrExpiryDate As String() = row("ExpiryDate_Settings").Split(New Char() {";"c}) ' locally scoped to this array
                    Dim arrNotes As String() = row("Notes_Settings").Split(New Char() {";"c}) ' locally scoped to this array

                    ' Generic field strings use more positions: 0 is the visibility flag, 1 the
                    ' required flag, 2 the label, 3 the type code, 5 the generator ID text and 6 a
                    ' comma list of options; 4 is not read here. For example,
                    ' "True;True;Colour;4;;;Red,Green,Blue" splits into seven parts and yields a
                    ' required combo labelled Colour with three options.
                    Dim arrGenericField1 As String() = row("GenericField1_Settings").Split(New Char() {";"c}) ' locally scoped to this array
                    Dim arrGenericField2 As String() = row("GenericField2_Settings").Split(New Char() {";"c}) ' locally scoped to this array
                    Dim arrGenericField3 As String() = row("GenericField3_Settings").Split(New Char() {";"c}) ' locally scoped to this array
                    Dim arrGenericField4 As String() = row("GenericField4_Settings").Split(New Char() {";"c}) ' locally scoped to this array
                    Dim arrGenericField5 As String() = row("GenericField5_Settings").Split(New Char() {";"c}) ' locally scoped to this array
                    Dim arrGenericField6 As String() = row("GenericField6_Settings").Split(New Char() {";"c}) ' locally scoped to this array
                    Dim arrGenericField7 As String() = row("GenericField7_Settings").Split(New Char() {";"c}) ' locally scoped to this array
                    Dim arrGenericField8 As String() = row("GenericField8_Settings").Split(New Char() {";"c}) ' locally scoped to this array
                    Dim arrGenericField9 As String() = row("GenericField9_Settings").Split(New Char() {";"c}) ' locally scoped to this array
                    Dim arrGenericField10 As String() = row("GenericField10_Settings").Split(New Char() {";"c}) ' locally scoped to this array

                    ' Index 5 is read for all ten generic fields whether they are visible or not,
                    ' so every generic settings string needs at least six segments. A shorter
                    ' string throws here, before any standard field below is configured.
                    GenericField1PasswordGeneratorID.Text = arrGenericField1(5)
                    GenericField2PasswordGeneratorID.Text = arrGenericField2(5)
                    GenericField3PasswordGeneratorID.Text = arrGenericField3(5)
                    GenericField4PasswordGeneratorID.Text = arrGenericField4(5)
                    GenericField5PasswordGeneratorID.Text = arrGenericField5(5)
                    GenericField6PasswordGeneratorID.Text = arrGenericField6(5)
                    GenericField7PasswordGeneratorID.Text = arrGenericField7(5)
                    GenericField8PasswordGeneratorID.Text = arrGenericField8(5)
                    GenericField9PasswordGeneratorID.Text = arrGenericField9(5)
                    GenericField10PasswordGeneratorID.Text = arrGenericField10(5)

                    ' The visibility flags are stored in checkboxes first, and the generic blocks
                    ' further down branch on those checkboxes rather than on the segments. CBool
                    ' accepts "True" or "False" in any letter case and numeric text such as "1" or
                    ' "0". An empty or other non-numeric segment raises an InvalidCastException
                    ' that ends the whole method.
                    GenericField1_Visible.Checked = CBool(arrGenericField1(0))
                    GenericField2_Visible.Checked = CBool(arrGenericField2(0))
                    GenericField3_Visible.Checked = CBool(arrGenericField3(0))
                    GenericField4_Visible.Checked = CBool(arrGenericField4(0))
                    GenericField5_Visible.Checked = CBool(arrGenericField5(0))
                    GenericField6_Visible.Checked = CBool(arrGenericField6(0))
                    GenericField7_Visible.Checked = CBool(arrGenericField7(0))
                    GenericField8_Visible.Checked = CBool(arrGenericField8(0))
                    GenericField9_Visible.Checked = CBool(arrGenericField9(0))
                    GenericField10_Visible.Checked = CBool(arrGenericField10(0))

                    ' Type codes are copied as text, and each Select Case below compares that Text
                    ' exactly. A code stored with surrounding spaces, such as " 4", therefore
                    ' matches no case.
                    GenericField1FieldType.Text = arrGenericField1(3)
                    GenericField2FieldType.Text = arrGenericField2(3)
                    GenericField3FieldType.Text = arrGenericField3(3)
                    GenericField4FieldType.Text = arrGenericField4(3)
                    GenericField5FieldType.Text = arrGenericField5(3)
                    GenericField6FieldType.Text = arrGenericField6(3)
                    GenericField7FieldType.Text = arrGenericField7(3)
                    GenericField8FieldType.Text = arrGenericField8(3)
                    GenericField9FieldType.Text = arrGenericField9(3)
                    GenericField10FieldType.Text = arrGenericField10(3)

                    ' The div uses the Boolean value of segment 0, but UserNameVisible receives
                    ' its raw text. A stored "1" shows the div yet leaves "1" in UserNameVisible,
                    ' where the default branch writes "True".
                    UserNameDiv.Visible = CBool(arrUserName(0))
                    UserNameVisible.Text = arrUserName(0)
                    ' Segment 1 drives both the required marker and the validator, keeping the
                    ' shown hint and the enforced rule in step. The validator is enabled from this
                    ' flag even when segment 0 hides the field.
                    UserName_Required.Visible = CBool(arrUserName(1))
                    UserName_RequiredFieldValidator.Enabled = CBool(arrUserName(1))

                    ' Description follows the same two-flag pattern: segment 0 sets the div, and
                    ' segment 1 sets the marker and validator together, with no gating on
                    ' visibility.
                    DescriptionDiv.Visible = CBool(arrDescription(0))
                    Description_Required.Visible = CBool(arrDescription(1))
                    Description_RequiredFieldValidator.Enabled = CBool(arrDescription(1))

                    ' The marker's visibility comes straight from segment 1. With "False;True" the
                    ' marker is set visible inside a hidden div.
                    AccountTypeDiv.Visible = CBool(arrAccountType(0))
                    AccountType_Required.Visible = CBool(arrAccountType(1))
                    ' Account type is the only standard field whose validator is gated on its own
                    ' visibility flag. With "False;True" the validator stays disabled, so a hidden
                    ' account type cannot fail validation.
                    If CBool(arrAccountType(0)) = True Then
                        AccountType_RequiredFieldValidator.Enabled = CBool(arrAccountType(1))
                    Else
                        AccountType_RequiredFieldValidator.Enabled = False
                    End If

                    ' URL uses the ungated pattern. With "False;True" the div is hidden but
                    ' URL_RequiredFieldValidator is still enabled.
                    URLDiv.Visible = CBool(arrURL(0))
                    URL_Required.Visible = CBool(arrURL(1))
                    URL_RequiredFieldValidator.Enabled = CBool(arrURL(1))

                    ' One settings string controls three sections: the password input, the confirm
                    ' input and the strength displays. PasswordVisible again stores the raw text
                    ' of segment 0 rather than its Boolean value.
                    PasswordDiv.Visible = CBool(arrPassword(0))
                    PasswordVisible.Text = arrPassword(0)
                    Password_Required.Visible = CBool(arrPassword(1))
                    Password_RequiredFieldValidator.Enabled = CBool(arrPassword(1))
                    ' CompareValidator1 follows the visibility flag, not the required flag. It
                    ' stays active for a password that is shown but optional, and it is switched
                    ' off whenever the password section is hidden.
                    CompareValidator1.Enabled = CBool(arrPassword(0))

                    ' There is no separate confirm column. The confirm section takes both flags
                    ' from the password string, so the two inputs always share visibility and
                    ' required state.
                    ConfirmPasswordDiv.Visible = CBool(arrPassword(0))
                    ConfirmPassword_Required.Visible = CBool(arrPassword(1))
                    ConfirmPassword_RequiredFieldValidator.Enabled = CBool(arrPassword(1))

                    ' Only the hide case is handled here. StrengthStatusDiv, line1 and line2 are
                    ' never set True by this method, so when the password is shown they keep
                    ' whatever visibility they already had.
                    If CBool(arrPassword(0)) = False Then
                        PasswordStrengthDiv.Visible = False
                        PasswordComplianceStrengthDiv.Visible = False
                        StrengthStatusDiv.Visible = False
                        line1.Visible = False
                        line2.Visible = False
                    End If

                    ' This runs after the password check above and sets PasswordStrengthDiv and
                    ' PasswordComplianceStrengthDiv in both branches. These two divs are shown only
                    ' when both the strength flag and the password flag are set. The status
                    ' caption changes with it. PasswordStrengthVisible again holds the flag as
                    ' text, "False" or "True".
                    If CBool(arrPasswordStrength(0)) = False Then
                        PasswordStrengthDiv.Visible = False
                        PasswordComplianceStrengthDiv.Visible = False
                        PasswordStrengthVisible.Text = False
                        StrengthStatus.Text = "Status:&nbsp;"
                    Else
                        ' Trace: a password string of "False;False" with strength "True" hides the
                        ' divs in the password check and then sets them here to CBool("False"), so
                        ' they stay hidden even though the caption becomes "Strength
                        ' Status:&nbsp;". With password "True" and strength "True", both divs are
                        ' shown.
                        PasswordStrengthDiv.Visible = CBool(arrPassword(0))
                        PasswordComplianceStrengthDiv.Visible = CBool(arrPassword(0))
                        PasswordStrengthVisible.Text = True
                        StrengthStatus.Text = "Strength Status:&nbsp;"
                    End If

                    ' Expiry date uses the ungated pattern, so its validator follows segment 1
                    ' even when segment 0 hides the div.
                    ExpiryDateDiv.Visible = CBool(arrExpiryDate(0))
                    ExpiryDate_Required.Visible = CBool(arrExpiryDate(1))
                    ExpiryDate_RequiredFieldValidator.Enabled = CBool(arrExpiryDate(1))

                    ' Notes is hidden through its tab, and NotesDiv is never touched in this
                    ' branch. FindTabByText looks the tab up by its displayed text, so if no tab
                    ' carries the text "Notes" the lookup gives Nothing and setting Visible throws
                    ' into the Catch.
                    RadTabStrip1.FindTabByText("Notes").Visible = CBool(arrNotes(0))
                    ' The notes marker and validator follow segment 1 even when the Notes tab is
                    ' hidden.
                    Notes_Required.Visible = CBool(arrNotes(1))
                    Notes_RequiredFieldValidator.Enabled = CBool(arrNotes(1))


                    ' Each generic block has the same shape: label, then container and required
                    ' state, then an input panel chosen by type code. When the checkbox is clear,
                    ' only the container, marker and validator are switched off, and the label,
                    ' sub-panels and options keep their previous state.
                    If GenericField1_Visible.Checked Then

                        ' An empty label falls back to a numbered caption, and the validator's
                        ' ErrorMessage keeps whatever it already held, because the message is
                        ' rebuilt only from a non-empty label. For example, the label "Colour"
                        ' gives the message "Colour is a required field".
                        If arrGenericField1(2) = "" Then
                            GenericField1Label.Text = "Generic Field 1"
                        Else
                            ' The label text from settings is HTML-encoded before display, so
                            ' markup characters in a label appear as typed. The message box shows the
                            ' validator message as plain text, from a string written into a script, so
                            ' only "</" is broken up there, which would otherwise close that script.
                            GenericField1Label.Text = HttpUtility.HtmlEncode(arrGenericField1(2))
                            GenericField1_RequiredFieldValidator.ErrorMessage = arrGenericField1(2).Replace("</", "<\/") & " is a required field"
                        End If

                        ' Reaching this block already means segment 0 was true, so the container
                        ' is shown without checking again.
                        GenericField1Div.Visible = True
                        ' The required flag is applied to visible generic fields only. The hidden
                        ' case is handled in the Else below, which forces both marker and
                        ' validator off.
                        GenericField1_Required.Visible = CBool(arrGenericField1(1))
                        GenericField1_RequiredFieldValidator.Enabled = CBool(arrGenericField1(1))

                        ' Each known code makes exactly one of the six sub-panels visible and
                        ' points the validator at the control inside it by ID string. Codes
                        ' outside "1" to "7" match no Case, so all six panels and
                        ' ControlToValidate keep their existing values.
                        Select Case GenericField1FieldType.Text

                            ' Code 1 shows the text panel and validates the control whose ID is
                            ' GenericField1.
                            Case "1"
                                GenericField1TextDiv.Visible = True
                                GenericField1FreeTextDiv.Visible = False
                                GenericField1PasswordDiv.Visible = False
                                GenericField1SelectDiv.Visible = False
                                GenericField1RadioDiv.Visible = False
                                GenericField1DateDiv.Visible = False
                                ' ControlToValidate is resolved by ID when validation runs, so
                                ' each of these strings must match a control ID in the markup
                                ' exactly. ASP.NET raises an error at validation time if it cannot
                                ' find the named control.
                                GenericField1_RequiredFieldValidator.ControlToValidate = "GenericField1"
                            ' Code 2 shows the free-text panel and retargets the validator to
                            ' GenericField1FreeText.
                            Case "2"
                                GenericField1TextDiv.Visible = False
                                GenericField1FreeTextDiv.Visible = True
                                GenericField1PasswordDiv.Visible = False
                                GenericField1SelectDiv.Visible = False
                                GenericField1RadioDiv.Visible = False
                                GenericField1DateDiv.Visible = False
                                GenericField1_RequiredFieldValidator.ControlToValidate = "GenericField1FreeText"
                            ' Code 3 shows the password panel, and the validator checks
                            ' GenericField1Password.
                            Case "3"
                                GenericField1TextDiv.Visible = False
                                GenericField1FreeTextDiv.Visible = False
                                GenericField1PasswordDiv.Visible = True
                                GenericField1SelectDiv.Visible = False
                                GenericField1RadioDiv.Visible = False
                                GenericField1DateDiv.Visible = False
                                GenericField1_RequiredFieldValidator.ControlToValidate = "GenericField1Password"
                            ' Code 4 shows the combo panel and fills GenericField1Select from
                            ' segment 6, the only place besides code 5 where that segment is read.
                            Case "4"
                                GenericField1TextDiv.Visible = False
                                GenericField1FreeTextDiv.Visible = False
                                GenericField1PasswordDiv.Visible = False
                                GenericField1SelectDiv.Visible = True
                                GenericField1RadioDiv.Visible = False
                                GenericField1DateDiv.Visible = False

                                ' Segment 6 is split on commas without trimming, so "Red, Green"
                                ' yields "Red" and " Green" with a leading space, and an empty
                                ' segment still yields one empty option. A type 4 string without a
                                ' seventh segment throws here.
                                Dim SplitArray() As String = arrGenericField1(6).Split(",")
                                Dim itemCount1 As Integer = 0

                                ' Options are appended to whatever the combo already holds, one
                                ' per comma-separated value, in stored order.
                                While (itemCount1 < SplitArray.Count())
                                    ' Each option uses the same string for its display text and
                                    ' its value, so the value posted back is the visible text
                                    ' itself.
                                    Dim item2 As New RadComboBoxItem(SplitArray(itemCount1).ToString(), SplitArray(itemCount1).ToString())
                                    GenericField1Select.Items.Add(item2)
                                    itemCount1 += 1
                                End While

                                GenericField1_RequiredFieldValidator.ControlToValidate = "GenericField1Select"

                            ' Code 5 shows the radio panel and fills GenericField1Radio from the
                            ' same comma list used by code 4.
                            Case "5"
                                GenericField1TextDiv.Visible = False
                                GenericField1FreeTextDiv.Visible = False
                                GenericField1PasswordDiv.Visible = False
                                GenericField1SelectDiv.Visible = False
                                GenericField1RadioDiv.Visible = True
                                GenericField1DateDiv.Visible = False

                                Dim SplitArray() As String = arrGenericField1(6).Split(",")
                                Dim itemCount1 As Integer = 0

                                ' Options are added in stored order, so the first entry in segment
                                ' 6 becomes the top radio button.
                                While (itemCount1 < SplitArray.Count())
                                    Dim item1 As New ListItem

                                    item1.Text = SplitArray(itemCount1).ToString()
                                    item1.Value = SplitArray(itemCount1).ToString()

                                    ' The first option is preselected, so the required validator
                                    ' on the list is satisfied from the start unless that first
                                    ' value is empty. For example, "Yes,No" renders with Yes
                                    ' already chosen.
                                    If itemCount1 = 0 Then
                                        item1.Selected = True
                                    End If

                                    GenericField1Radio.Items.Add(item1)
                                    itemCount1 += 1
                                End While

                                GenericField1_RequiredFieldValidator.ControlToValidate = "GenericField1Radio"

                            ' Code 6 shows the date panel, and the validator targets
                            ' GenericField1Date.
                            Case "6"
                                GenericField1TextDiv.Visible = False
                                GenericField1FreeTextDiv.Visible = False
                                GenericField1PasswordDiv.Visible = False
                                GenericField1SelectDiv.Visible = False
                                GenericField1RadioDiv.Visible = False
                                GenericField1DateDiv.Visible = True
                                GenericField1_RequiredFieldValidator.ControlToValidate = "GenericField1Date"

                            ' Code 7 sets up exactly the same panel and validator target as code
                            ' 1; within this method the two codes behave identically.
                            Case "7"
                                GenericField1TextDiv.Visible = True
                                GenericField1FreeTextDiv.Visible = False
                                GenericField1PasswordDiv.Visible = False
                                GenericField1SelectDiv.Visible = False
                                GenericField1RadioDiv.Visible = False
                                GenericField1DateDiv.Visible = False
                                GenericField1_RequiredFieldValidator.ControlToValidate = "GenericField1"

                        End Select

                    Else
                        ' A hidden generic field has its marker and validator forced off, whatever
                        ' segment 1 holds.
                        GenericField1Div.Visible = False
                        GenericField1_Required.Visible = False
                        GenericField1_RequiredFieldValidator.Enabled = False
                    End If

                    ' Field 2 repeats field 1's logic with its own controls and the local counter
                    ' itemCount2. Nothing here shares code between the ten blocks, so a change to
                    ' one generic block has to be repeated in all of them.
                    If GenericField2_Visible.Checked Then

                        ' Worked case: "True;False;;1;;" splits into six parts, so the caption
                        ' becomes "Generic Field 2", the marker and validator are off, and the
                        ' text panel is shown.
                        If arrGenericField2(2) = "" Then
                            GenericField2Label.Text = "Generic Field 2"
                        Else
                            GenericField2Label.Text = HttpUtility.HtmlEncode(arrGenericField2(2))
                            GenericField2_RequiredFieldValidator.ErrorMessage = arrGenericField2(2).Replace("</", "<\/") & " is a required field"
                        End If

                        GenericField2Div.Visible = True
                        GenericField2_Required.Visible = CBool(arrGenericField2(1))
                        GenericField2_RequiredFieldValidator.Enabled = CBool(arrGenericField2(1))

                        ' The comparison uses GenericField2FieldType.Text, which was filled from
                        ' segment 3 earlier in this same row.
                        Select Case GenericField2FieldType.Text

                            Case "1"
                                GenericField2TextDiv.Visible = True
                                GenericField2FreeTextDiv.Visible = False
                                GenericField2PasswordDiv.Visible = False
                                GenericField2SelectDiv.Visible = False
                                GenericField2RadioDiv.Visible = False
                                GenericField2DateDiv.Visible = False
                                GenericField2_RequiredFieldValidator.ControlToValidate = "GenericField2"
                            Case "2"
                                GenericField2TextDiv.Visible = False
                                GenericField2FreeTextDiv.Visible = True
                                GenericField2PasswordDiv.Visible = False
                                GenericField2SelectDiv.Visible = False
                                GenericField2RadioDiv.Visible = False
                                GenericField2DateDiv.Visible = False
                                GenericField2_RequiredFieldValidator.ControlToValidate = "GenericField2FreeText"
                            Case "3"
                                GenericField2TextDiv.Visible = False
                                GenericField2FreeTextDiv.Visible = False
                                GenericField2PasswordDiv.Visible = True
                                GenericField2SelectDiv.Visible = False
                                GenericField2RadioDiv.Visible = False
                                GenericField2DateDiv.Visible = False
                                GenericField2_RequiredFieldValidator.ControlToValidate = "GenericField2Password"
                            Case "4"
                                GenericField2TextDiv.Visible = False
                                GenericField2FreeTextDiv.Visible = False
                                GenericField2PasswordDiv.Visible = False
                                GenericField2SelectDiv.Visible = True
                                GenericField2RadioDiv.Visible = False
                                GenericField2DateDiv.Visible = False

                                Dim SplitArray() As String = arrGenericField2(6).Split(",")
                                Dim itemCount2 As Integer = 0

                                ' With "Low,Medium,High" in segment 6, this adds three combo
                                ' items, each with identical text and value, after any items
                                ' already present.
                                While (itemCount2 < SplitArray.Count())
                                    Dim item2 As New RadComboBoxItem(SplitArray(itemCount2).ToString(), SplitArray(itemCount2).ToString())
                                    GenericField2Select.Items.Add(item2)
                                    itemCount2 += 1
                                End While

                                GenericField2_RequiredFieldValidator.ControlToValidate = "GenericField2Select"

                            Case "5"
                                GenericField2TextDiv.Visible = False
                                GenericField2FreeTextDiv.Visible = False
                                GenericField2PasswordDiv.Visible = False
                                GenericField2SelectDiv.Visible = False
                                GenericField2RadioDiv.Visible = True
                                GenericField2DateDiv.Visible = False

                                Dim SplitArray() As String = arrGenericField2(6).Split(",")
                                Dim itemCount2 As Integer = 0

                                ' The counter restarts at zero for the radio list, so preselection
                                ' again applies to the first option of this list only.
                                While (itemCount2 < SplitArray.Count())
                                    Dim item1 As New ListItem

                                    item1.Text = SplitArray(itemCount2).ToString()
                                    item1.Value = SplitArray(itemCount2).ToString()

                                    If itemCount2 = 0 Then
                                        item1.Selected = True
                                    End If

                                    GenericField2Radio.Items.Add(item1)
                                    itemCount2 += 1
                                End While

                                GenericField2_RequiredFieldValidator.ControlToValidate = "GenericField2Radio"

                            Case "6"
                                GenericField2TextDiv.Visible = False
                                GenericField2FreeTextDiv.Visible = False
                                GenericField2PasswordDiv.Visible = False
                                GenericField2SelectDiv.Visible = False
                                GenericField2RadioDiv.Visible = False
                                GenericField2DateDiv.Visible = True
                                GenericField2_RequiredFieldValidator.ControlToValidate = "GenericField2Date"

                            Case "7"
                                GenericField2TextDiv.Visible = True
                                GenericField2FreeTextDiv.Visible = False
                                GenericField2PasswordDiv.Visible = False
                                GenericField2SelectDiv.Visible = False
                                GenericField2RadioDiv.Visible = False
                                GenericField2DateDiv.Visible = False
                                GenericField2_RequiredFieldValidator.ControlToValidate = "GenericField2"

                        End Select

                    Else
                        GenericField2Div.Visible = False
                        GenericField2_Required.Visible = False
                        GenericField2_RequiredFieldValidator.Enabled = False
                    End If

                    ' If this block throws, for example because "True;True;X;4;;" has no seventh
                    ' segment, fields 4 to 10 are never configured, since the exception leaves the
                    ' loop.
                    If GenericField3_Visible.Checked Then

                        If arrGenericField3(2) = "" Then
                            GenericField3Label.Text = "Generic Field 3"
                        Else
                            GenericField3Label.Text = HttpUtility.HtmlEncode(arrGenericField3(2))
                            GenericField3_RequiredFieldValidator.ErrorMessage = arrGenericField3(2).Replace("</", "<\/") & " is a required field"
                        End If

                        GenericField3Div.Visible = True
                        GenericField3_Required.Visible = CBool(arrGenericField3(1))
                        GenericField3_RequiredFieldValidator.Enabled = CBool(arrGenericField3(1))

                        ' Field 3 uses the same mapping from code to panel: 1 and 7 text, 2 free
                        ' text, 3 password, 4 combo, 5 radio, 6 date.
                        Select Case GenericField3FieldType.Text

                            Case "1"
                                GenericField3TextDiv.Visible = True
                                GenericField3FreeTextDiv.Visible = False
                                GenericField3PasswordDiv.Visible = False
                                GenericField3SelectDiv.Visible = False
                                GenericField3RadioDiv.Visible = False
                                GenericField3DateDiv.Visible = False
                                GenericField3_RequiredFieldValidator.ControlToValidate = "GenericField3"
                            Case "2"
                                GenericField3TextDiv.Visible = False
                                GenericField3FreeTextDiv.Visible = True
                                GenericField3PasswordDiv.Visible = False
                                GenericField3SelectDiv.Visible = False
                                GenericField3RadioDiv.Visible = False
                                GenericField3DateDiv.Visible = False
                                GenericField3_RequiredFieldValidator.ControlToValidate = "GenericField3FreeText"
                            Case "3"
                                GenericField3TextDiv.Visible = False
                                GenericField3FreeTextDiv.Visible = False
                                GenericField3PasswordDiv.Visible = True
                                GenericField3SelectDiv.Visible = False
                                GenericField3RadioDiv.Visible = False
                                GenericField3DateDiv.Visible = False
                                GenericField3_RequiredFieldValidator.ControlToValidate = "GenericField3Password"
                            Case "4"
                                GenericField3TextDiv.Visible = False
                                GenericField3FreeTextDiv.Visible = False
                                GenericField3PasswordDiv.Visible = False
                                GenericField3SelectDiv.Visible = True
                                GenericField3RadioDiv.Visible = False
                                GenericField3DateDiv.Visible = False

                                Dim SplitArray() As String = arrGenericField3(6).Split(",")
                                Dim itemCount3 As Integer = 0

                                While (itemCount3 < SplitArray.Count())
                                    Dim item2 As New RadComboBoxItem(SplitArray(itemCount3).ToString(), SplitArray(itemCount3).ToString())
                                    GenericField3Select.Items.Add(item2)
                                    itemCount3 += 1
                                End While

                                GenericField3_RequiredFieldValidator.ControlToValidate = "GenericField3Select"

                            Case "5"
                                GenericField3TextDiv.Visible = False
                                GenericField3FreeTextDiv.Visible = False
                                GenericField3PasswordDiv.Visible = False
                                GenericField3SelectDiv.Visible = False
                                GenericField3RadioDiv.Visible = True
                                GenericField3DateDiv.Visible = False

                                Dim SplitArray() As String = arrGenericField3(6).Split(",")
                                Dim itemCount3 As Integer = 0

                                While (itemCount3 < SplitArray.Count())
                                    Dim item1 As New ListItem

                                    item1.Text = SplitArray(itemCount3).ToString()
                                    item1.Value = SplitArray(itemCount3).ToString()

                                    If itemCount3 = 0 Then
                                        item1.Selected = True
                                    End If

                                    GenericField3Radio.Items.Add(item1)
                                    itemCount3 += 1
                                End While

                                GenericField3_RequiredFieldValidator.ControlToValidate = "GenericField3Radio"

                            Case "6"
                                GenericField3TextDiv.Visible = False
                                GenericField3FreeTextDiv.Visible = False
                                GenericField3PasswordDiv.Visible = False
                                GenericField3SelectDiv.Visible = False
                                GenericField3RadioDiv.Visible = False
                                GenericField3DateDiv.Visible = True
                                GenericField3_RequiredFieldValidator.ControlToValidate = "GenericField3Date"

                            Case "7"
                                GenericField3TextDiv.Visible = True
                                GenericField3FreeTextDiv.Visible = False
                                GenericField3PasswordDiv.Visible = False
                                GenericField3SelectDiv.Visible = False
                                GenericField3RadioDiv.Visible = False
                                GenericField3DateDiv.Visible = False
                                GenericField3_RequiredFieldValidator.ControlToValidate = "GenericField3"

                        End Select
                    Else
                        GenericField3Div.Visible = False
                        GenericField3_Required.Visible = False
                        GenericField3_RequiredFieldValidator.Enabled = False
                    End If

                    ' Field 4 follows the same pattern, with its validator retargeted to one of
                    ' the GenericField4 controls by ID string.
                    If GenericField4_Visible.Checked Then

                        If arrGenericField4(2) = "" Then
                            GenericField4Label.Text = "Generic Field 4"
                        Else
                            GenericField4Label.Text = HttpUtility.HtmlEncode(arrGenericField4(2))
                            GenericField4_RequiredFieldValidator.ErrorMessage = arrGenericField4(2).Replace("</", "<\/") & " is a required field"
                        End If

                        GenericField4Div.Visible = True
                        GenericField4_Required.Visible = CBool(arrGenericField4(1))
                        GenericField4_RequiredFieldValidator.Enabled = CBool(arrGenericField4(1))

                        ' A type segment such as "8" matches no Case. Field 4's container is still
                        ' shown with its label and required state applied, but its sub-panels stay
                        ' as the markup or an earlier row left them.
                        Select Case GenericField4FieldType.Text

                            Case "1"
                                GenericField4TextDiv.Visible = True
                                GenericField4FreeTextDiv.Visible = False
                                GenericField4PasswordDiv.Visible = False
                                GenericField4SelectDiv.Visible = False
                                GenericField4RadioDiv.Visible = False
                                GenericField4DateDiv.Visible = False
                                GenericField4_RequiredFieldValidator.ControlToValidate = "GenericField4"
                            Case "2"
                                GenericField4TextDiv.Visible = False
                                GenericField4FreeTextDiv.Visible = True
                                GenericField4PasswordDiv.Visible = False
                                GenericField4SelectDiv.Visible = False
                                GenericField4RadioDiv.Visible = False
                                GenericField4DateDiv.Visible = False
                                GenericField4_RequiredFieldValidator.ControlToValidate = "GenericField4FreeText"
                            Case "3"
                                GenericField4TextDiv.Visible = False
                                GenericField4FreeTextDiv.Visible = False
                                GenericField4PasswordDiv.Visible = True
                                GenericField4SelectDiv.Visible = False
                                GenericField4RadioDiv.Visible = False
                                GenericField4DateDiv.Visible = False
                                GenericField4_RequiredFieldValidator.ControlToValidate = "GenericField4Password"
                            Case "4"
                                GenericField4TextDiv.Visible = False
                                GenericField4FreeTextDiv.Visible = False
                                GenericField4PasswordDiv.Visible = False
                                GenericField4SelectDiv.Visible = True
                                GenericField4RadioDiv.Visible = False
                                GenericField4DateDiv.Visible = False

                                Dim SplitArray() As String = arrGenericField4(6).Split(",")
                                Dim itemCount4 As Integer = 0

                                While (itemCount4 < SplitArray.Count())
                                    Dim item2 As New RadComboBoxItem(SplitArray(itemCount4).ToString(), SplitArray(itemCount4).ToString())
                                    GenericField4Select.Items.Add(item2)
                                    itemCount4 += 1
                                End While

                                GenericField4_RequiredFieldValidator.ControlToValidate = "GenericField4Select"

                            Case "5"
                                GenericField4TextDiv.Visible = False
                                GenericField4FreeTextDiv.Visible = False
                                GenericField4PasswordDiv.Visible = False
                                GenericField4SelectDiv.Visible = False
                                GenericField4RadioDiv.Visible = True
                                GenericField4DateDiv.Visible = False

                                Dim SplitArray() As String = arrGenericField4(6).Split(",")
                                Dim itemCount4 As Integer = 0

                                While (itemCount4 < SplitArray.Count())
                                    Dim item1 As New ListItem

                                    item1.Text = SplitArray(itemCount4).ToString()
                                    item1.Value = SplitArray(itemCount4).ToString()

                                    If itemCount4 = 0 Then
                                        item1.Selected = True
                                    End If

                                    GenericField4Radio.Items.Add(item1)
                                    itemCount4 += 1
                                End While

                                GenericField4_RequiredFieldValidator.ControlToValidate = "GenericField4Radio"

                            Case "6"
                                GenericField4TextDiv.Visible = False
                                GenericField4FreeTextDiv.Visible = False
                                GenericField4PasswordDiv.Visible = False
                                GenericField4SelectDiv.Visible = False
                                GenericField4RadioDiv.Visible = False
                                GenericField4DateDiv.Visible = True
                                GenericField4_RequiredFieldValidator.ControlToValidate = "GenericField4Date"

                            Case "7"
                                GenericField4TextDiv.Visible = True
                                GenericField4FreeTextDiv.Visible = False
                                GenericField4PasswordDiv.Visible = False
                                GenericField4SelectDiv.Visible = False
                                GenericField4RadioDiv.Visible = False
                                GenericField4DateDiv.Visible = False
                                GenericField4_RequiredFieldValidator.ControlToValidate = "GenericField4"

                        End Select
                    Else
                        GenericField4Div.Visible = False
                        GenericField4_Required.Visible = False
                        GenericField4_RequiredFieldValidator.Enabled = False
                    End If

                    ' Worked case: "True;1;Ref;2;;" gives CBool("1") = True, so the marker shows,
                    ' the validator is enabled with the message "Ref is a required field", and it
                    ' targets GenericField5FreeText.
                    If GenericField5_Visible.Checked Then

                        If arrGenericField5(2) = "" Then
                            GenericField5Label.Text = "Generic Field 5"
                        Else
                            GenericField5Label.Text = HttpUtility.HtmlEncode(arrGenericField5(2))
                            GenericField5_RequiredFieldValidator.ErrorMessage = arrGenericField5(2).Replace("</", "<\/") & " is a required field"
                        End If

                        GenericField5Div.Visible = True
                        GenericField5_Required.Visible = CBool(arrGenericField5(1))
                        GenericField5_RequiredFieldValidator.Enabled = CBool(arrGenericField5(1))

                        ' Field 5's type is taken from GenericField5FieldType.Text, so changing
                        ' that control elsewhere before this runs would change which panel
                        ' appears.
                        Select Case GenericField5FieldType.Text

                            Case "1"
                                GenericField5TextDiv.Visible = True
                                GenericField5FreeTextDiv.Visible = False
                                GenericField5PasswordDiv.Visible = False
                                GenericField5SelectDiv.Visible = False
                                GenericField5RadioDiv.Visible = False
                                GenericField5DateDiv.Visible = False
                                GenericField5_RequiredFieldValidator.ControlToValidate = "GenericField5"
                            Case "2"
                                GenericField5TextDiv.Visible = False
                                GenericField5FreeTextDiv.Visible = True
                                GenericField5PasswordDiv.Visible = False
                                GenericField5SelectDiv.Visible = False
                                GenericField5RadioDiv.Visible = False
                                GenericField5DateDiv.Visible = False
                                GenericField5_RequiredFieldValidator.ControlToValidate = "GenericField5FreeText"
                            Case "3"
                                GenericField5TextDiv.Visible = False
                                GenericField5FreeTextDiv.Visible = False
                                GenericField5PasswordDiv.Visible = True
                                GenericField5SelectDiv.Visible = False
                                GenericField5RadioDiv.Visible = False
                                GenericField5DateDiv.Visible = False
                                GenericField5_RequiredFieldValidator.ControlToValidate = "GenericField5Password"
                            Case "4"
                                GenericField5TextDiv.Visible = False
                                GenericField5FreeTextDiv.Visible = False
                                GenericField5PasswordDiv.Visible = False
                                GenericField5SelectDiv.Visible = True
                                GenericField5RadioDiv.Visible = False
                                GenericField5DateDiv.Visible = False

                                Dim SplitArray() As String = arrGenericField5(6).Split(",")
                                Dim itemCount5 As Integer = 0

                                While (itemCount5 < SplitArray.Count())
                                    Dim item2 As New RadComboBoxItem(SplitArray(itemCount5).ToString(), SplitArray(itemCount5).ToString())
                                    GenericField5Select.Items.Add(item2)
                                    itemCount5 += 1
                                End While

                                GenericField5_RequiredFieldValidator.ControlToValidate = "GenericField5Select"

                            Case "5"
                                GenericField5TextDiv.Visible = False
                                GenericField5FreeTextDiv.Visible = False
                                GenericField5PasswordDiv.Visible = False
                                GenericField5SelectDiv.Visible = False
                                GenericField5RadioDiv.Visible = True
                                GenericField5DateDiv.Visible = False

                                Dim SplitArray() As String = arrGenericField5(6).Split(",")
                                Dim itemCount5 As Integer = 0

                                While (itemCount5 < SplitArray.Count())
                                    Dim item1 As New ListItem

                                    item1.Text = SplitArray(itemCount5).ToString()
                                    item1.Value = SplitArray(itemCount5).ToString()

                                    If itemCount5 = 0 Then
                                        item1.Selected = True
                                    End If

                                    GenericField5Radio.Items.Add(item1)
                                    itemCount5 += 1
                                End While

                                GenericField5_RequiredFieldValidator.ControlToValidate = "GenericField5Radio"

                            Case "6"
                                GenericField5TextDiv.Visible = False
                                GenericField5FreeTextDiv.Visible = False
                                GenericField5PasswordDiv.Visible = False
                                GenericField5SelectDiv.Visible = False
                                GenericField5RadioDiv.Visible = False
                                GenericField5DateDiv.Visible = True
                                GenericField5_RequiredFieldValidator.ControlToValidate = "GenericField5Date"

                            Case "7"
                                GenericField5TextDiv.Visible = True
                                GenericField5FreeTextDiv.Visible = False
                                GenericField5PasswordDiv.Visible = False
                                GenericField5SelectDiv.Visible = False
                                GenericField5RadioDiv.Visible = False
                                GenericField5DateDiv.Visible = False
                                GenericField5_RequiredFieldValidator.ControlToValidate = "GenericField5"

                        End Select
                    Else
                        GenericField5Div.Visible = False
                        GenericField5_Required.Visible = False
                        GenericField5_RequiredFieldValidator.Enabled = False
                    End If

                    ' Worked case for field 6 with type 5 and options "Yes,No": GenericField6Radio
                    ' gets two items with Yes selected, and the validator targets
                    ' GenericField6Radio.
                    If GenericField6_Visible.Checked Then

                        If arrGenericField6(2) = "" Then
                            GenericField6Label.Text = "Generic Field 6"
                        Else
                            GenericField6Label.Text = HttpUtility.HtmlEncode(arrGenericField6(2))
                            GenericField6_RequiredFieldValidator.ErrorMessage = arrGenericField6(2).Replace("</", "<\/") & " is a required field"
                        End If

                        GenericField6Div.Visible = True
                        GenericField6_Required.Visible = CBool(arrGenericField6(1))
                        GenericField6_RequiredFieldValidator.Enabled = CBool(arrGenericField6(1))

                        ' As in every generic block, no Case Else exists, so an unknown code
                        ' leaves field 6's panels and validator target unchanged.
                        Select Case GenericField6FieldType.Text

                            Case "1"
                                GenericField6TextDiv.Visible = True
                                GenericField6FreeTextDiv.Visible = False
                                GenericField6PasswordDiv.Visible = False
                                GenericField6SelectDiv.Visible = False
                                GenericField6RadioDiv.Visible = False
                                GenericField6DateDiv.Visible = False
                                GenericField6_RequiredFieldValidator.ControlToValidate = "GenericField6"
                            Case "2"
                                GenericField6TextDiv.Visible = False
                                GenericField6FreeTextDiv.Visible = True
                                GenericField6PasswordDiv.Visible = False
                                GenericField6SelectDiv.Visible = False
                                GenericField6RadioDiv.Visible = False
                                GenericField6DateDiv.Visible = False
                                GenericField6_RequiredFieldValidator.ControlToValidate = "GenericField6FreeText"
                            Case "3"
                                GenericField6TextDiv.Visible = False
                                GenericField6FreeTextDiv.Visible = False
                                GenericField6PasswordDiv.Visible = True
                                GenericField6SelectDiv.Visible = False
                                GenericField6RadioDiv.Visible = False
                                GenericField6DateDiv.Visible = False
                                GenericField6_RequiredFieldValidator.ControlToValidate = "GenericField6Password"
                            Case "4"
                                GenericField6TextDiv.Visible = False
                                GenericField6FreeTextDiv.Visible = False
                                GenericField6PasswordDiv.Visible = False
                                GenericField6SelectDiv.Visible = True
                                GenericField6RadioDiv.Visible = False
                                GenericField6DateDiv.Visible = False

                                Dim SplitArray() As String = arrGenericField6(6).Split(",")
                                Dim itemCount6 As Integer = 0

                                While (itemCount6 < SplitArray.Count())
                                    Dim item2 As New RadComboBoxItem(SplitArray(itemCount6).ToString(), SplitArray(itemCount6).ToString())
                                    GenericField6Select.Items.Add(item2)
                                    itemCount6 += 1
                                End While

                                GenericField6_RequiredFieldValidator.ControlToValidate = "GenericField6Select"

                            Case "5"
                                GenericField6TextDiv.Visible = False
                                GenericField6FreeTextDiv.Visible = False
                                GenericField6PasswordDiv.Visible = False
                                GenericField6SelectDiv.Visible = False
                                GenericField6RadioDiv.Visible = True
                                GenericField6DateDiv.Visible = False

                                Dim SplitArray() As String = arrGenericField6(6).Split(",")
                                Dim itemCount6 As Integer = 0

                                While (itemCount6 < SplitArray.Count())
                                    Dim item1 As New ListItem

                                    item1.Text = SplitArray(itemCount6).ToString()
                                    item1.Value = SplitArray(itemCount6).ToString()

                                    If itemCount6 = 0 Then
                                        item1.Selected = True
                                    End If

                                    GenericField6Radio.Items.Add(item1)
                                    itemCount6 += 1
                                End While

                                GenericField6_RequiredFieldValidator.ControlToValidate = "GenericField6Radio"

                            Case "6"
                                GenericField6TextDiv.Visible = False
                                GenericField6FreeTextDiv.Visible = False
                                GenericField6PasswordDiv.Visible = False
                                GenericField6SelectDiv.Visible = False
                                GenericField6RadioDiv.Visible = False
                                GenericField6DateDiv.Visible = True
                                GenericField6_RequiredFieldValidator.ControlToValidate = "GenericField6Date"

                            Case "7"
                                GenericField6TextDiv.Visible = True
                                GenericField6FreeTextDiv.Visible = False
                                GenericField6PasswordDiv.Visible = False
                                GenericField6SelectDiv.Visible = False
                                GenericField6RadioDiv.Visible = False
                                GenericField6DateDiv.Visible = False
                                GenericField6_RequiredFieldValidator.ControlToValidate = "GenericField6"

                        End Select
                    Else
                        GenericField6Div.Visible = False
                        GenericField6_Required.Visible = False
                        GenericField6_RequiredFieldValidator.Enabled = False
                    End If

                    ' For field 7, type "6" shows only GenericField7DateDiv and makes the date
                    ' control the one the required validator checks.
                    If GenericField7_Visible.Checked Then

                        If arrGenericField7(2) = "" Then
                            GenericField7Label.Text = "Generic Field 7"
                        Else
                            GenericField7Label.Text = HttpUtility.HtmlEncode(arrGenericField7(2))
                            GenericField7_RequiredFieldValidator.ErrorMessage = arrGenericField7(2).Replace("</", "<\/") & " is a required field"
                        End If

                        GenericField7Div.Visible = True
                        GenericField7_Required.Visible = CBool(arrGenericField7(1))
                        GenericField7_RequiredFieldValidator.Enabled = CBool(arrGenericField7(1))

                        ' Field 7 selects its panel by the same code table as the other generic
                        ' fields.
                        Select Case GenericField7FieldType.Text

                            Case "1"
                                GenericField7TextDiv.Visible = True
                                GenericField7FreeTextDiv.Visible = False
                                GenericField7PasswordDiv.Visible = False
                                GenericField7SelectDiv.Visible = False
                                GenericField7RadioDiv.Visible = False
                                GenericField7DateDiv.Visible = False
                                GenericField7_RequiredFieldValidator.ControlToValidate = "GenericField7"
                            Case "2"
                                GenericField7TextDiv.Visible = False
                                GenericField7FreeTextDiv.Visible = True
                                GenericField7PasswordDiv.Visible = False
                                GenericField7SelectDiv.Visible = False
                                GenericField7RadioDiv.Visible = False
                                GenericField7DateDiv.Visible = False
                                GenericField7_RequiredFieldValidator.ControlToValidate = "GenericField7FreeText"
                            Case "3"
                                GenericField7TextDiv.Visible = False
                                GenericField7FreeTextDiv.Visible = False
                                GenericField7PasswordDiv.Visible = True
                                GenericField7SelectDiv.Visible = False
                                GenericField7RadioDiv.Visible = False
                                GenericField7DateDiv.Visible = False
                                GenericField7_RequiredFieldValidator.ControlToValidate = "GenericField7Password"
                            Case "4"
                                GenericField7TextDiv.Visible = False
                                GenericField7FreeTextDiv.Visible = False
                                GenericField7PasswordDiv.Visible = False
                                GenericField7SelectDiv.Visible = True
                                GenericField7RadioDiv.Visible = False
                                GenericField7DateDiv.Visible = False

                                Dim SplitArray() As String = arrGenericField7(6).Split(",")
                                Dim itemCount7 As Integer = 0

                                While (itemCount7 < SplitArray.Count())
                                    Dim item2 As New RadComboBoxItem(SplitArray(itemCount7).ToString(), SplitArray(itemCount7).ToString())
                                    GenericField7Select.Items.Add(item2)
                                    itemCount7 += 1
                                End While

                                GenericField7_RequiredFieldValidator.ControlToValidate = "GenericField7Select"

                            Case "5"
                                GenericField7TextDiv.Visible = False
                                GenericField7FreeTextDiv.Visible = False
                                GenericField7PasswordDiv.Visible = False
                                GenericField7SelectDiv.Visible = False
                                GenericField7RadioDiv.Visible = True
                                GenericField7DateDiv.Visible = False

                                Dim SplitArray() As String = arrGenericField7(6).Split(",")
                                Dim itemCount7 As Integer = 0

                                While (itemCount7 < SplitArray.Count())
                                    Dim item1 As New ListItem

                                    item1.Text = SplitArray(itemCount7).ToString()
                                    item1.Value = SplitArray(itemCount7).ToString()

                                    If itemCount7 = 0 Then
                                        item1.Selected = True
                                    End If

                                    GenericField7Radio.Items.Add(item1)
                                    itemCount7 += 1
                                End While

                                GenericField7_RequiredFieldValidator.ControlToValidate = "GenericField7Radio"

                            Case "6"
                                GenericField7TextDiv.Visible = False
                                GenericField7FreeTextDiv.Visible = False
                                GenericField7PasswordDiv.Visible = False
                                GenericField7SelectDiv.Visible = False
                                GenericField7RadioDiv.Visible = False
                                GenericField7DateDiv.Visible = True
                                GenericField7_RequiredFieldValidator.ControlToValidate = "GenericField7Date"

                            Case "7"
                                GenericField7TextDiv.Visible = True
                                GenericField7FreeTextDiv.Visible = False
                                GenericField7PasswordDiv.Visible = False
                                GenericField7SelectDiv.Visible = False
                                GenericField7RadioDiv.Visible = False
                                GenericField7DateDiv.Visible = False
                                GenericField7_RequiredFieldValidator.ControlToValidate = "GenericField7"

                        End Select
                    Else
                        GenericField7Div.Visible = False
                        GenericField7_Required.Visible = False
                        GenericField7_RequiredFieldValidator.Enabled = False
                    End If

                    ' For field 8, type "3" shows GenericField8PasswordDiv. Segment 5 of this
                    ' string has already been copied into GenericField8PasswordGeneratorID,
                    ' whatever the type.
                    If GenericField8_Visible.Checked Then

                        If arrGenericField8(2) = "" Then
                            GenericField8Label.Text = "Generic Field 8"
                        Else
                            GenericField8Label.Text = HttpUtility.HtmlEncode(arrGenericField8(2))
                            GenericField8_RequiredFieldValidator.ErrorMessage = arrGenericField8(2).Replace("</", "<\/") & " is a required field"
                        End If

                        GenericField8Div.Visible = True
                        GenericField8_Required.Visible = CBool(arrGenericField8(1))
                        GenericField8_RequiredFieldValidator.Enabled = CBool(arrGenericField8(1))

                        ' Only codes 4 and 5 read segment 6 for field 8. For the other codes a
                        ' six-part string is enough.
                        Select Case GenericField8FieldType.Text

                            Case "1"
                                GenericField8TextDiv.Visible = True
                                GenericField8FreeTextDiv.Visible = False
                                GenericField8PasswordDiv.Visible = False
                                GenericField8SelectDiv.Visible = False
                                GenericField8RadioDiv.Visible = False
                                GenericField8DateDiv.Visible = False
                                GenericField8_RequiredFieldValidator.ControlToValidate = "GenericField8"
                            Case "2"
                                GenericField8TextDiv.Visible = False
                                GenericField8FreeTextDiv.Visible = True
                                GenericField8PasswordDiv.Visible = False
                                GenericField8SelectDiv.Visible = False
                                GenericField8RadioDiv.Visible = False
                                GenericField8DateDiv.Visible = False
                                GenericField8_RequiredFieldValidator.ControlToValidate = "GenericField8FreeText"
                            Case "3"
                                GenericField8TextDiv.Visible = False
                                GenericField8FreeTextDiv.Visible = False
                                GenericField8PasswordDiv.Visible = True
                                GenericField8SelectDiv.Visible = False
                                GenericField8RadioDiv.Visible = False
                                GenericField8DateDiv.Visible = False
                                GenericField8_RequiredFieldValidator.ControlToValidate = "GenericField8Password"
                            Case "4"
                                GenericField8TextDiv.Visible = False
                                GenericField8FreeTextDiv.Visible = False
                                GenericField8PasswordDiv.Visible = False
                                GenericField8SelectDiv.Visible = True
                                GenericField8RadioDiv.Visible = False
                                GenericField8DateDiv.Visible = False

                                Dim SplitArray() As String = arrGenericField8(6).Split(",")
                                Dim itemCount8 As Integer = 0

                                While (itemCount8 < SplitArray.Count())
                                    Dim item2 As New RadComboBoxItem(SplitArray(itemCount8).ToString(), SplitArray(itemCount8).ToString())
                                    GenericField8Select.Items.Add(item2)
                                    itemCount8 += 1
                                End While

                                GenericField8_RequiredFieldValidator.ControlToValidate = "GenericField8Select"

                            Case "5"
                                GenericField8TextDiv.Visible = False
                                GenericField8FreeTextDiv.Visible = False
                                GenericField8PasswordDiv.Visible = False
                                GenericField8SelectDiv.Visible = False
                                GenericField8RadioDiv.Visible = True
                                GenericField8DateDiv.Visible = False

                                Dim SplitArray() As String = arrGenericField8(6).Split(",")
                                Dim itemCount8 As Integer = 0

                                While (itemCount8 < SplitArray.Count())
                                    Dim item1 As New ListItem

                                    item1.Text = SplitArray(itemCount8).ToString()
                                    item1.Value = SplitArray(itemCount8).ToString()

                                    If itemCount8 = 0 Then
                                        item1.Selected = True
                                    End If

                                    GenericField8Radio.Items.Add(item1)
                                    itemCount8 += 1
                                End While

                                GenericField8_RequiredFieldValidator.ControlToValidate = "GenericField8Radio"

                            Case "6"
                                GenericField8TextDiv.Visible = False
                                GenericField8FreeTextDiv.Visible = False
                                GenericField8PasswordDiv.Visible = False
                                GenericField8SelectDiv.Visible = False
                                GenericField8RadioDiv.Visible = False
                                GenericField8DateDiv.Visible = True
                                GenericField8_RequiredFieldValidator.ControlToValidate = "GenericField8Date"

                            Case "7"
                                GenericField8TextDiv.Visible = True
                                GenericField8FreeTextDiv.Visible = False
                                GenericField8PasswordDiv.Visible = False
                                GenericField8SelectDiv.Visible = False
                                GenericField8RadioDiv.Visible = False
                                GenericField8DateDiv.Visible = False
                                GenericField8_RequiredFieldValidator.ControlToValidate = "GenericField8"

                        End Select
                    Else
                        GenericField8Div.Visible = False
                        GenericField8_Required.Visible = False
                        GenericField8_RequiredFieldValidator.Enabled = False
                    End If

                    ' A field 9 label of "A&B" is shown as A&B because HtmlEncode turns it into
                    ' A&amp;B. The validator message keeps the raw text: "A&B is a required
                    ' field".
                    If GenericField9_Visible.Checked Then

                        If arrGenericField9(2) = "" Then
                            GenericField9Label.Text = "Generic Field 9"
                        Else
                            GenericField9Label.Text = HttpUtility.HtmlEncode(arrGenericField9(2))
                            GenericField9_RequiredFieldValidator.ErrorMessage = arrGenericField9(2).Replace("</", "<\/") & " is a required field"
                        End If

                        GenericField9Div.Visible = True
                        GenericField9_Required.Visible = CBool(arrGenericField9(1))
                        GenericField9_RequiredFieldValidator.Enabled = CBool(arrGenericField9(1))

                        ' Field 9's panel choice repeats the same code table.
                        Select Case GenericField9FieldType.Text

                            Case "1"
                                GenericField9TextDiv.Visible = True
                                GenericField9FreeTextDiv.Visible = False
                                GenericField9PasswordDiv.Visible = False
                                GenericField9SelectDiv.Visible = False
                                GenericField9RadioDiv.Visible = False
                                GenericField9DateDiv.Visible = False
                                GenericField9_RequiredFieldValidator.ControlToValidate = "GenericField9"
                            Case "2"
                                GenericField9TextDiv.Visible = False
                                GenericField9FreeTextDiv.Visible = True
                                GenericField9PasswordDiv.Visible = False
                                GenericField9SelectDiv.Visible = False
                                GenericField9RadioDiv.Visible = False
                                GenericField9DateDiv.Visible = False
                                GenericField9_RequiredFieldValidator.ControlToValidate = "GenericField9FreeText"
                            Case "3"
                                GenericField9TextDiv.Visible = False
                                GenericField9FreeTextDiv.Visible = False
                                GenericField9PasswordDiv.Visible = True
                                GenericField9SelectDiv.Visible = False
                                GenericField9RadioDiv.Visible = False
                                GenericField9DateDiv.Visible = False
                                GenericField9_RequiredFieldValidator.ControlToValidate = "GenericField9Password"
                            Case "4"
                                GenericField9TextDiv.Visible = False
                                GenericField9FreeTextDiv.Visible = False
                                GenericField9PasswordDiv.Visible = False
                                GenericField9SelectDiv.Visible = True
                                GenericField9RadioDiv.Visible = False
                                GenericField9DateDiv.Visible = False

                                Dim SplitArray() As String = arrGenericField9(6).Split(",")
                                Dim itemCount9 As Integer = 0

                                While (itemCount9 < SplitArray.Count())
                                    Dim item2 As New RadComboBoxItem(SplitArray(itemCount9).ToString(), SplitArray(itemCount9).ToString())
                                    GenericField9Select.Items.Add(item2)
                                    itemCount9 += 1
                                End While

                                GenericField9_RequiredFieldValidator.ControlToValidate = "GenericField9Select"

                            Case "5"
                                GenericField9TextDiv.Visible = False
                                GenericField9FreeTextDiv.Visible = False
                                GenericField9PasswordDiv.Visible = False
                                GenericField9SelectDiv.Visible = False
                                GenericField9RadioDiv.Visible = True
                                GenericField9DateDiv.Visible = False

                                Dim SplitArray() As String = arrGenericField9(6).Split(",")
                                Dim itemCount9 As Integer = 0

                                While (itemCount9 < SplitArray.Count())
                                    Dim item1 As New ListItem

                                    item1.Text = SplitArray(itemCount9).ToString()
                                    item1.Value = SplitArray(itemCount9).ToString()

                                    If itemCount9 = 0 Then
                                        item1.Selected = True
                                    End If

                                    GenericField9Radio.Items.Add(item1)
                                    itemCount9 += 1
                                End While

                                GenericField9_RequiredFieldValidator.ControlToValidate = "GenericField9Radio"

                            Case "6"
                                GenericField9TextDiv.Visible = False
                                GenericField9FreeTextDiv.Visible = False
                                GenericField9PasswordDiv.Visible = False
                                GenericField9SelectDiv.Visible = False
                                GenericField9RadioDiv.Visible = False
                                GenericField9DateDiv.Visible = True
                                GenericField9_RequiredFieldValidator.ControlToValidate = "GenericField9Date"

                            Case "7"
                                GenericField9TextDiv.Visible = True
                                GenericField9FreeTextDiv.Visible = False
                                GenericField9PasswordDiv.Visible = False
                                GenericField9SelectDiv.Visible = False
                                GenericField9RadioDiv.Visible = False
                                GenericField9DateDiv.Visible = False
                                GenericField9_RequiredFieldValidator.ControlToValidate = "GenericField9"

                        End Select
                    Else
                        GenericField9Div.Visible = False
                        GenericField9_Required.Visible = False
                        GenericField9_RequiredFieldValidator.Enabled = False
                    End If

                    ' Field 10 is the last block for the row. After it, the loop moves to the next
                    ' settings row, if any, and reapplies every setting from that row over these.
                    If GenericField10_Visible.Checked Then

                        If arrGenericField10(2) = "" Then
                            GenericField10Label.Text = "Generic Field 10"
                        Else
                            GenericField10Label.Text = HttpUtility.HtmlEncode(arrGenericField10(2))
                            GenericField10_RequiredFieldValidator.ErrorMessage = arrGenericField10(2).Replace("</", "<\/") & " is a required field"
                        End If

                        GenericField10Div.Visible = True
                        GenericField10_Required.Visible = CBool(arrGenericField10(1))
                        GenericField10_RequiredFieldValidator.Enabled = CBool(arrGenericField10(1))

                        ' Field 10's Select Case, like the others, leaves the panels unchanged for
                        ' codes it does not list.
                        Select Case GenericField10FieldType.Text

                            Case "1"
                                GenericField10TextDiv.Visible = True
                                GenericField10FreeTextDiv.Visible = False
                                GenericField10PasswordDiv.Visible = False
                                GenericField10SelectDiv.Visible = False
                                GenericField10RadioDiv.Visible = False
                                GenericField10DateDiv.Visible = False
                                GenericField10_RequiredFieldValidator.ControlToValidate = "GenericField10"
                            Case "2"
                                GenericField10TextDiv.Visible = False
                                GenericField10FreeTextDiv.Visible = True
                                GenericField10PasswordDiv.Visible = False
                                GenericField10SelectDiv.Visible = False
                                GenericField10RadioDiv.Visible = False
                                GenericField10DateDiv.Visible = False
                                GenericField10_RequiredFieldValidator.ControlToValidate = "GenericField10FreeText"
                            Case "3"
                                GenericField10TextDiv.Visible = False
                                GenericField10FreeTextDiv.Visible = False
                                GenericField10PasswordDiv.Visible = True
                                GenericField10SelectDiv.Visible = False
                                GenericField10RadioDiv.Visible = False
                                GenericField10DateDiv.Visible = False
                                GenericField10_RequiredFieldValidator.ControlToValidate = "GenericField10Password"
                            Case "4"
                                GenericField10TextDiv.Visible = False
                                GenericField10FreeTextDiv.Visible = False
                                GenericField10PasswordDiv.Visible = False
                                GenericField10SelectDiv.Visible = True
                                GenericField10RadioDiv.Visible = False
                                GenericField10DateDiv.Visible = False

                                Dim SplitArray() As String = arrGenericField10(6).Split(",")
                                Dim itemCount10 As Integer = 0

                                While (itemCount10 < SplitArray.Count())
                                    Dim item2 As New RadComboBoxItem(SplitArray(itemCount10).ToString(), SplitArray(itemCount10).ToString())
                                    GenericField10Select.Items.Add(item2)
                                    itemCount10 += 1
                                End While

                                GenericField10_RequiredFieldValidator.ControlToValidate = "GenericField10Select"

                            Case "5"
                                GenericField10TextDiv.Visible = False
                                GenericField10FreeTextDiv.Visible = False
                                GenericField10PasswordDiv.Visible = False
                                GenericField10SelectDiv.Visible = False
                                GenericField10RadioDiv.Visible = True
                                GenericField10DateDiv.Visible = False

                                Dim SplitArray() As String = arrGenericField10(6).Split(",")
                                Dim itemCount10 As Integer = 0

                                While (itemCount10 < SplitArray.Count())
                                    Dim item1 As New ListItem

                                    item1.Text = SplitArray(itemCount10).ToString()
                                    item1.Value = SplitArray(itemCount10).ToString()

                                    If itemCount10 = 0 Then
                                        item1.Selected = True
                                    End If

                                    GenericField10Radio.Items.Add(item1)
                                    itemCount10 += 1
                                End While

                                GenericField10_RequiredFieldValidator.ControlToValidate = "GenericField10Radio"

                            Case "6"
                                GenericField10TextDiv.Visible = False
                                GenericField10FreeTextDiv.Visible = False
                                GenericField10PasswordDiv.Visible = False
                                GenericField10SelectDiv.Visible = False
                                GenericField10RadioDiv.Visible = False
                                GenericField10DateDiv.Visible = True
                                GenericField10_RequiredFieldValidator.ControlToValidate = "GenericField10Date"

                            Case "7"
                                GenericField10TextDiv.Visible = True
                                GenericField10FreeTextDiv.Visible = False
                                GenericField10PasswordDiv.Visible = False
                                GenericField10SelectDiv.Visible = False
                                GenericField10RadioDiv.Visible = False
                                GenericField10DateDiv.Visible = False
                                GenericField10_RequiredFieldValidator.ControlToValidate = "GenericField10"

                        End Select
                    Else
                        ' A hidden field 10 has its marker and validator forced off, matching the
                        ' other hidden generic fields.
                        GenericField10Div.Visible = False
                        GenericField10_Required.Visible = False
                        GenericField10_RequiredFieldValidator.Enabled = False
                    End If

                Next

            End If 'dtSettings.Rows.Count = 0

        Catch ex As Exception
            ' The exception is not rethrown, so the method returns normally. Its message and stack
            ' trace go into the session keys ErrorCode and stacktrace. Controls set before the
            ' failing step keep their new values and later ones keep their old values, so the form
            ' can end up partly configured.
            HttpContext.Current.Session("ErrorCode") = ex.Message.ToString
            HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString
            ' The same message and stack trace are also written as a debug record titled "General
            ' Error" with the level "Error", joined into one string.
            Passwordstate.Common.AddDebugInfoData("General Error", "Error Code = " + ex.Message.ToString + ", StackTrace = " + ex.StackTrace.ToString, "Error")
        Finally
            ' This runs on success and on failure alike. If the query threw, it disposes the empty
            ' table created with the declaration.
            dtSettings.Dispose() ' Release the memory, and dispose of the datatable
        End Try
    End Sub

End Class
