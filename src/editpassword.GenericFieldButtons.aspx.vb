' Handles the image buttons for generic password fields 2 through 8 on the edit page. Each field
' has one visibility handler and one generate handler, and every pair follows the same pattern. A
' visibility click switches the field's TextBox between masked and plain text and swaps the button
' icon. Only when it reveals the field does it write a "Password Viewed" audit entry, built from
' session user details, the title, user name and description boxes, and any access reason. A
' generate click fills the field from GeneratePassword, using that field's own generator ID, and
' puts the same value on the CopyClipboard control's PasswordValue attribute. The handlers share
' page controls and session keys but keep no state of their own between postbacks.
Imports System.Web
Imports System.Web.UI.WebControls

Partial Public Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Toggles generic field 2 and audits each reveal. The field's TextMode at the time of the
    ''' click is what decides whether this click hides or shows it.
    ''' </summary>
    Protected Sub GenericField2VisibilityButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenericField2VisibilityButton.Click
        Dim auditText As String = ""
        Dim descriptionText As String
        Dim userNameText As String
        ' The form values are read before the branch. The title variable holds the same text that
        ' the audit sentence below reads directly from Title_Field.
        Dim title As String = Title_Field.Text
        descriptionText = Description.Text
        userNameText = UserName.Text
        Dim auditExtra As String = ""

        ' SingleLine means the value is currently readable, so this click masks it. Hiding writes
        ' no audit record; only the reveal branch does.
        If GenericField2Password.TextMode = TextBoxMode.SingleLine Then
            ' Hide the Password
            GenericField2Password.TextMode = TextBoxMode.Password
            ' The zoomin icon marks a masked field whose next click will reveal it. The reveal
            ' branch sets zoomout for the opposite state, so the icon always matches the mode just
            ' set.
            GenericField2VisibilityButton.ImageUrl = "~/images/zoomin.png"
            ' A TextBox in Password mode does not render its Text back into the page. Setting the
            ' value attribute explicitly keeps the existing password in the masked box after the
            ' postback, so the box is not sent back empty.
            GenericField2Password.Attributes.Add("value", GenericField2Password.Text)
        Else
            ' Display the Password
            GenericField2Password.TextMode = TextBoxMode.SingleLine
            GenericField2VisibilityButton.ImageUrl = "~/images/zoomout.png"
            GenericField2Password.Attributes.Add("value", GenericField2Password.Text)

            ' The viewer is named from the session keys FirstName, Surname and UserID, the field
            ' from its label text, and the list from PasswordList. A key missing from the session
            ' adds nothing, because & treats Nothing as an empty string.
            auditText = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField2Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "

            ' The title is always listed, while the user name and description are added only when
            ' they are non-empty. For Title Mail, UserName admin and an empty Description, the
            ' result is "(Title = Mail, UserName = admin).".
            auditExtra = "(Title = " & title
            If userNameText <> "" Then auditExtra += ", UserName = " & userNameText
            If descriptionText <> "" Then auditExtra += ", Description = " & descriptionText
            auditExtra += ")."

            auditText += auditExtra

            ' A missing AccessReason compares equal to an empty string here, so no reason clause
            ' is appended when the session holds none.
            If Session("AccessReason") <> "" Then
                auditText += " Reason: " & Session("AccessReason")
                ' A full stop is added only when the reason lacks one. "Maintenance" becomes "
                ' Reason: Maintenance.", while "Maintenance." is kept as it is, so the entry never
                ' ends in a doubled period.
                If Right(CStr(Session("AccessReason")), 1) <> "." Then auditText += "."
            End If

            ' The entry is tied to the list and password IDs held in the session. CInt turns an
            ' absent value into 0 and throws on text that is not numeric.
            Passwordstate.Audit.AddAuditing("Password Viewed", auditText, CInt(Session("PasswordListID")), CInt(Session("PasswordID")))
        End If
    End Sub

    ''' <summary>
    ''' Fills generic field 2 with a new value from GeneratePassword, using the generator ID read
    ''' from GenericField2PasswordGeneratorID. The branch follows the field's current mode, so the
    ''' new value appears whether the field is masked or visible.
    ''' </summary>
    Protected Sub GenericField2GeneratePasswordButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenericField2GeneratePasswordButton.Click
        Dim tempPassword As String = GeneratePassword(GenericField2PasswordGeneratorID.Text)

        ' A visible field only needs Text set, because SingleLine mode renders it. In Password
        ' mode Text would not be written out, so the value attribute carries the new password
        ' instead, and Text keeps its old value for the rest of this request.
        If GenericField2Password.TextMode = TextBoxMode.SingleLine Then
            GenericField2Password.Text = tempPassword
            ' CopyClipboard receives the same value in both branches, so its PasswordValue
            ' attribute always matches what the field now holds on the page.
            CopyClipboard.Attributes("PasswordValue") = tempPassword
        Else
            GenericField2Password.Attributes.Add("value", tempPassword)
            CopyClipboard.Attributes("PasswordValue") = tempPassword
        End If
    End Sub

    ''' <summary>
    ''' Same toggle and audit as field 2, applied to the GenericField3 controls. Any change to the
    ''' audit wording has to be repeated in every visibility handler here, or entries for different
    ''' fields will stop matching.
    ''' </summary>
    Protected Sub GenericField3VisibilityButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenericField3VisibilityButton.Click
        Dim auditText As String = ""
        Dim descriptionText As String
        Dim userNameText As String
        Dim title As String = Title_Field.Text
        descriptionText = Description.Text
        userNameText = UserName.Text
        Dim auditExtra As String = ""

        If GenericField3Password.TextMode = TextBoxMode.SingleLine Then
            ' Hide the Password
            GenericField3Password.TextMode = TextBoxMode.Password
            GenericField3VisibilityButton.ImageUrl = "~/images/zoomin.png"
            GenericField3Password.Attributes.Add("value", GenericField3Password.Text)
        Else
            ' Display the Password
            GenericField3Password.TextMode = TextBoxMode.SingleLine
            GenericField3VisibilityButton.ImageUrl = "~/images/zoomout.png"
            GenericField3Password.Attributes.Add("value", GenericField3Password.Text)

            ' The label text in the parentheses is the only part of the sentence that tells which
            ' generic field was viewed, since the title, list and IDs are shared by all fields of
            ' the record.
            auditText = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField3Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "

            auditExtra = "(Title = " & title
            If userNameText <> "" Then auditExtra += ", UserName = " & userNameText
            If descriptionText <> "" Then auditExtra += ", Description = " & descriptionText
            auditExtra += ")."

            auditText += auditExtra

            If Session("AccessReason") <> "" Then
                auditText += " Reason: " & Session("AccessReason")
                If Right(CStr(Session("AccessReason")), 1) <> "." Then auditText += "."
            End If

            Passwordstate.Audit.AddAuditing("Password Viewed", auditText, CInt(Session("PasswordListID")), CInt(Session("PasswordID")))
        End If
    End Sub

    ''' <summary>
    ''' Generate handler for field 3. Each field reads its own generator ID box, so fields on one
    ''' record can be filled by different generators.
    ''' </summary>
    Protected Sub GenericField3GeneratePasswordButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenericField3GeneratePasswordButton.Click
        Dim tempPassword As String = GeneratePassword(GenericField3PasswordGeneratorID.Text)

        If GenericField3Password.TextMode = TextBoxMode.SingleLine Then
            GenericField3Password.Text = tempPassword
            CopyClipboard.Attributes("PasswordValue") = tempPassword
        Else
            ' In masked mode the new value exists only in the rendered value attribute until the
            ' browser posts it back. Server code reading GenericField3Password.Text later in this
            ' request still sees the previous value.
            GenericField3Password.Attributes.Add("value", tempPassword)
            CopyClipboard.Attributes("PasswordValue") = tempPassword
        End If
    End Sub

    ''' <summary>
    ''' Toggle and audit for field 4. Revealing and re-hiding costs one postback each, and only the
    ''' reveal adds an audit row.
    ''' </summary>
    Protected Sub GenericField4VisibilityButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenericField4VisibilityButton.Click
        Dim auditText As String = ""
        Dim descriptionText As String
        Dim userNameText As String
        Dim title As String = Title_Field.Text
        descriptionText = Description.Text
        userNameText = UserName.Text
        Dim auditExtra As String = ""

        If GenericField4Password.TextMode = TextBoxMode.SingleLine Then
            ' Hide the Password
            GenericField4Password.TextMode = TextBoxMode.Password
            GenericField4VisibilityButton.ImageUrl = "~/images/zoomin.png"
            GenericField4Password.Attributes.Add("value", GenericField4Password.Text)
        Else
            ' Display the Password
            GenericField4Password.TextMode = TextBoxMode.SingleLine
            GenericField4VisibilityButton.ImageUrl = "~/images/zoomout.png"
            GenericField4Password.Attributes.Add("value", GenericField4Password.Text)

            ' With FirstName A, Surname B, UserID 7, label PIN, title Mail and list Servers, this
            ' gives "A B (7) viewed the password (PIN) for 'Mail' (Servers). ", which the detail
            ' part and the optional reason then extend.
            auditText = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField4Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "

            auditExtra = "(Title = " & title
            If userNameText <> "" Then auditExtra += ", UserName = " & userNameText
            If descriptionText <> "" Then auditExtra += ", Description = " & descriptionText
            auditExtra += ")."

            auditText += auditExtra

            If Session("AccessReason") <> "" Then
                auditText += " Reason: " & Session("AccessReason")
                If Right(CStr(Session("AccessReason")), 1) <> "." Then auditText += "."
            End If

            Passwordstate.Audit.AddAuditing("Password Viewed", auditText, CInt(Session("PasswordListID")), CInt(Session("PasswordID")))
        End If
    End Sub

    ''' <summary>
    ''' Generate handler for field 4, writing into GenericField4Password and the shared
    ''' CopyClipboard attribute. A later generate on another field overwrites that attribute.
    ''' </summary>
    Protected Sub GenericField4GeneratePasswordButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenericField4GeneratePasswordButton.Click
        Dim tempPassword As String = GeneratePassword(GenericField4PasswordGeneratorID.Text)

        If GenericField4Password.TextMode = TextBoxMode.SingleLine Then
            GenericField4Password.Text = tempPassword
            CopyClipboard.Attributes("PasswordValue") = tempPassword
        Else
            GenericField4Password.Attributes.Add("value", tempPassword)
            CopyClipboard.Attributes("PasswordValue") = tempPassword
        End If
    End Sub

    ''' <summary>
    ''' Toggle and audit for field 5. Like the others, it reads Description and UserName even when
    ''' it is only hiding the field, though those values are used only when revealing.
    ''' </summary>
    Protected Sub GenericField5VisibilityButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenericField5VisibilityButton.Click
        Dim auditText As String = ""
        Dim descriptionText As String
        Dim userNameText As String
        Dim title As String = Title_Field.Text
        descriptionText = Description.Text
        userNameText = UserName.Text
        Dim auditExtra As String = ""

        If GenericField5Password.TextMode = TextBoxMode.SingleLine Then
            ' Hide the Password
            GenericField5Password.TextMode = TextBoxMode.Password
            GenericField5VisibilityButton.ImageUrl = "~/images/zoomin.png"
            GenericField5Password.Attributes.Add("value", GenericField5Password.Text)
        Else
            ' Display the Password
            GenericField5Password.TextMode = TextBoxMode.SingleLine
            GenericField5VisibilityButton.ImageUrl = "~/images/zoomout.png"
            GenericField5Password.Attributes.Add("value", GenericField5Password.Text)

            auditText = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField5Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "

            auditExtra = "(Title = " & title
            If userNameText <> "" Then auditExtra += ", UserName = " & userNameText
            If descriptionText <> "" Then auditExtra += ", Description = " & descriptionText
            auditExtra += ")."

            auditText += auditExtra

            ' An AccessReason made of a single full stop passes this check, and the next line adds
            ' no further period, so the entry ends with " Reason: .".
            If Session("AccessReason") <> "" Then
                auditText += " Reason: " & Session("AccessReason")
                If Right(CStr(Session("AccessReason")), 1) <> "." Then auditText += "."
            End If

            Passwordstate.Audit.AddAuditing("Password Viewed", auditText, CInt(Session("PasswordListID")), CInt(Session("PasswordID")))
        End If
    End Sub

    ''' <summary>
    ''' Generate handler for field 5. The generator ID text is passed to GeneratePassword unchanged,
    ''' with no trimming or check for an empty value here.
    ''' </summary>
    Protected Sub GenericField5GeneratePasswordButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenericField5GeneratePasswordButton.Click
        Dim tempPassword As String = GeneratePassword(GenericField5PasswordGeneratorID.Text)

        If GenericField5Password.TextMode = TextBoxMode.SingleLine Then
            GenericField5Password.Text = tempPassword
            CopyClipboard.Attributes("PasswordValue") = tempPassword
        Else
            GenericField5Password.Attributes.Add("value", tempPassword)
            CopyClipboard.Attributes("PasswordValue") = tempPassword
        End If
    End Sub

    ''' <summary>
    ''' Toggle and audit for field 6, identical in structure to field 2 apart from the GenericField6
    ''' controls and label.
    ''' </summary>
    Protected Sub GenericField6VisibilityButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenericField6VisibilityButton.Click
        Dim auditText As String = ""
        Dim descriptionText As String
        Dim userNameText As String
        Dim title As String = Title_Field.Text
        descriptionText = Description.Text
        userNameText = UserName.Text
        Dim auditExtra As String = ""

        If GenericField6Password.TextMode = TextBoxMode.SingleLine Then
            ' Hide the Password
            GenericField6Password.TextMode = TextBoxMode.Password
            GenericField6VisibilityButton.ImageUrl = "~/images/zoomin.png"
            GenericField6Password.Attributes.Add("value", GenericField6Password.Text)
        Else
            ' Display the Password
            GenericField6Password.TextMode = TextBoxMode.SingleLine
            GenericField6VisibilityButton.ImageUrl = "~/images/zoomout.png"
            GenericField6Password.Attributes.Add("value", GenericField6Password.Text)

            auditText = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField6Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "

            auditExtra = "(Title = " & title
            If userNameText <> "" Then auditExtra += ", UserName = " & userNameText
            If descriptionText <> "" Then auditExtra += ", Description = " & descriptionText
            auditExtra += ")."

            auditText += auditExtra

            If Session("AccessReason") <> "" Then
                auditText += " Reason: " & Session("AccessReason")
                If Right(CStr(Session("AccessReason")), 1) <> "." Then auditText += "."
            End If

            ' Every reveal adds its own row, so repeated reveals of the same field in one session
            ' each appear separately in the audit trail.
            Passwordstate.Audit.AddAuditing("Password Viewed", auditText, CInt(Session("PasswordListID")), CInt(Session("PasswordID")))
        End If
    End Sub

    ''' <summary>
    ''' Generate handler for field 6. It does not write an audit entry; only revealing a field does.
    ''' </summary>
    Protected Sub GenericField6GeneratePasswordButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenericField6GeneratePasswordButton.Click
        Dim tempPassword As String = GeneratePassword(GenericField6PasswordGeneratorID.Text)

        If GenericField6Password.TextMode = TextBoxMode.SingleLine Then
            GenericField6Password.Text = tempPassword
            CopyClipboard.Attributes("PasswordValue") = tempPassword
        Else
            GenericField6Password.Attributes.Add("value", tempPassword)
            CopyClipboard.Attributes("PasswordValue") = tempPassword
        End If
    End Sub

    ''' <summary>
    ''' Toggle and audit for field 7. Opening the page leaves the mode at whatever the markup or
    ''' earlier postbacks set, and the first click acts on that mode.
    ''' </summary>
    Protected Sub GenericField7VisibilityButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenericField7VisibilityButton.Click
        Dim auditText As String = ""
        Dim descriptionText As String
        Dim userNameText As String
        Dim title As String = Title_Field.Text
        descriptionText = Description.Text
        userNameText = UserName.Text
        Dim auditExtra As String = ""

        If GenericField7Password.TextMode = TextBoxMode.SingleLine Then
            ' Hide the Password
            GenericField7Password.TextMode = TextBoxMode.Password
            GenericField7VisibilityButton.ImageUrl = "~/images/zoomin.png"
            GenericField7Password.Attributes.Add("value", GenericField7Password.Text)
        Else
            ' Display the Password
            GenericField7Password.TextMode = TextBoxMode.SingleLine
            GenericField7VisibilityButton.ImageUrl = "~/images/zoomout.png"
            GenericField7Password.Attributes.Add("value", GenericField7Password.Text)

            auditText = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField7Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "

            auditExtra = "(Title = " & title
            If userNameText <> "" Then auditExtra += ", UserName = " & userNameText
            If descriptionText <> "" Then auditExtra += ", Description = " & descriptionText
            auditExtra += ")."

            auditText += auditExtra

            If Session("AccessReason") <> "" Then
                auditText += " Reason: " & Session("AccessReason")
                If Right(CStr(Session("AccessReason")), 1) <> "." Then auditText += "."
            End If

            Passwordstate.Audit.AddAuditing("Password Viewed", auditText, CInt(Session("PasswordListID")), CInt(Session("PasswordID")))
        End If
    End Sub

    ''' <summary>
    ''' Generate handler for field 7. The same value goes both to the field and to CopyClipboard's
    ''' PasswordValue attribute.
    ''' </summary>
    Protected Sub GenericField7GeneratePasswordButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenericField7GeneratePasswordButton.Click
        Dim tempPassword As String = GeneratePassword(GenericField7PasswordGeneratorID.Text)

        If GenericField7Password.TextMode = TextBoxMode.SingleLine Then
            GenericField7Password.Text = tempPassword
            CopyClipboard.Attributes("PasswordValue") = tempPassword
        Else
            GenericField7Password.Attributes.Add("value", tempPassword)
            CopyClipboard.Attributes("PasswordValue") = tempPassword
        End If
    End Sub

    ''' <summary>
    ''' Toggle and audit for field 8, the last generic field these handlers cover.
    ''' </summary>
    Protected Sub GenericField8VisibilityButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenericField8VisibilityButton.Click
        Dim auditText As String = ""
        Dim descriptionText As String
        Dim userNameText As String
        Dim title As String = Title_Field.Text
        descriptionText = Description.Text
        userNameText = UserName.Text
        Dim auditExtra As String = ""

        If GenericField8Password.TextMode = TextBoxMode.SingleLine Then
            ' Hide the Password
            GenericField8Password.TextMode = TextBoxMode.Password
            GenericField8VisibilityButton.ImageUrl = "~/images/zoomin.png"
            GenericField8Password.Attributes.Add("value", GenericField8Password.Text)
        Else
            ' Display the Password
            GenericField8Password.TextMode = TextBoxMode.SingleLine
            GenericField8VisibilityButton.ImageUrl = "~/images/zoomout.png"
            GenericField8Password.Attributes.Add("value", GenericField8Password.Text)

            auditText = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField8Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "

            auditExtra = "(Title = " & title
            If userNameText <> "" Then auditExtra += ", UserName = " & userNameText
            If descriptionText <> "" Then auditExtra += ", Description = " & descriptionText
            auditExtra += ")."

            auditText += auditExtra

            If Session("AccessReason") <> "" Then
                auditText += " Reason: " & Session("AccessReason")
                If Right(CStr(Session("AccessReason")), 1) <> "." Then auditText += "."
            End If

            ' This is the final audit call in the file. All seven visibility handlers pass the
            ' same event name, "Password Viewed", and differ only in the label text inside the
            ' message.
            Passwordstate.Audit.AddAuditing("Password Viewed", auditText, CInt(Session("PasswordListID")), CInt(Session("PasswordID")))
        End If
    End Sub

    ''' <summary>
    ''' Generate handler for field 8, following the same masked or visible split as the other
    ''' generate handlers.
    ''' </summary>
    Protected Sub GenericField8GeneratePasswordButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenericField8GeneratePasswordButton.Click
        Dim tempPassword As String = GeneratePassword(GenericField8PasswordGeneratorID.Text)

        If GenericField8Password.TextMode = TextBoxMode.SingleLine Then
            GenericField8Password.Text = tempPassword
            CopyClipboard.Attributes("PasswordValue") = tempPassword
        Else
            GenericField8Password.Attributes.Add("value", tempPassword)
            ' In the masked branch, as in the other fields, the clipboard attribute and the value
            ' attribute are the only places the new password is held for this response.
            CopyClipboard.Attributes("PasswordValue") = tempPassword
        End If
    End Sub

End Class
