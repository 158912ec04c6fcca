Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class passwords_shared_editpassword_aspx
        Inherits Global.passwords_Shared_editpassword

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField5Radio() As RadioButtonList
            Dim radioList As New RadioButtonList()
            GenericField5Radio = radioList
            radioList.ApplyStyleSheetSkin(Me)
            radioList.ID = "GenericField5Radio"
            radioList.RepeatDirection = RepeatDirection.Horizontal
            radioList.RepeatLayout = RepeatLayout.Flow
            radioList.Width = New Unit(410.0, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 87558, 177, False})
            Return radioList
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control354() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 87735, 30, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField5RadioDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            GenericField5RadioDiv = div
            div.ID = "GenericField5RadioDiv"
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(__BuildControl__control353())
            parser.AddParsedSubObject(__BuildControlGenericField5Radio())
            parser.AddParsedSubObject(__BuildControl__control354())
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 87477, 294, False})
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control355() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 87771, 88, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control356() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 87927, 34, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control357(ByVal dateInput As Global.Telerik.Web.UI.RadDateInput)
            dateInput.ID = "GenericField5DateDateInput"
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField5Date() As Global.Telerik.Web.UI.RadDatePicker
            Dim datePicker As New Global.Telerik.Web.UI.RadDatePicker()
            GenericField5Date = datePicker
            datePicker.ApplyStyleSheetSkin(Me)
            datePicker.ID = "GenericField5Date"
            CType(datePicker, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            datePicker.Width = New Unit(440.0, UnitType.Pixel)
            datePicker.Skin = "Metro"
            __BuildControl__control357(datePicker.DateInput)
            Me.__PageInspector_SetTraceData(New Object() {datePicker, Nothing, 87961, 286, False})
            Return datePicker
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control358() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 88247, 30, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField5DateDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            GenericField5DateDiv = div
            div.ID = "GenericField5DateDiv"
            CType(div, IAttributeAccessor).SetAttribute("style", "width: 440px;")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(__BuildControl__control356())
            parser.AddParsedSubObject(__BuildControlGenericField5Date())
            parser.AddParsedSubObject(__BuildControl__control358())
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 87859, 424, False})
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control359() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 88283, 98, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField5Div() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            GenericField5Div = div
            div.ID = "GenericField5Div"
            CType(div, IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(__BuildControl__control335())
            parser.AddParsedSubObject(__BuildControlGenericField5Label())
            parser.AddParsedSubObject(__BuildControlGenericField5_Required())
            parser.AddParsedSubObject(__BuildControl__control337())
            parser.AddParsedSubObject(__BuildControlGenericField5TextDiv())
            parser.AddParsedSubObject(__BuildControl__control340())
            parser.AddParsedSubObject(__BuildControlGenericField5FreeTextDiv())
            parser.AddParsedSubObject(__BuildControl__control343())
            parser.AddParsedSubObject(__BuildControlGenericField5PasswordDiv())
            parser.AddParsedSubObject(__BuildControl__control349())
            parser.AddParsedSubObject(__BuildControlGenericField5SelectDiv())
            parser.AddParsedSubObject(__BuildControl__control352())
            parser.AddParsedSubObject(__BuildControlGenericField5RadioDiv())
            parser.AddParsedSubObject(__BuildControl__control355())
            parser.AddParsedSubObject(__BuildControlGenericField5DateDiv())
            parser.AddParsedSubObject(__BuildControl__control359())
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 83288, 5099, False})
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control360() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 88387, 16, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control361() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top; width: 140px;"">" & vbCrLf & "                            <div style=""width: 140px;"">" & vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 88474, 272, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6Label() As Label
            Dim fieldLabel As New Label()
            GenericField6Label = fieldLabel
            fieldLabel.ApplyStyleSheetSkin(Me)
            fieldLabel.ID = "GenericField6Label"
            fieldLabel.Text = "Generic Field 6"
            Me.__PageInspector_SetTraceData(New Object() {fieldLabel, Nothing, 88746, 85, False})
            Return fieldLabel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control362() As LiteralControl
            Dim literal As New LiteralControl("*")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 88902, 1, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6_Required() As HtmlGenericControl
            Dim span As New HtmlGenericControl("span")
            GenericField6_Required = span
            span.ID = "GenericField6_Required"
            CType(span, IAttributeAccessor).SetAttribute("class", "requiredField")
            Dim parser As IParserAccessor = span
            parser.AddParsedSubObject(__BuildControl__control362())
            Me.__PageInspector_SetTraceData(New Object() {span, Nothing, 88831, 79, False})
            Return span
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control363() As LiteralControl
            Dim literal As New LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 88910, 175, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control364() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 89131, 34, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6() As TextBox
            Dim textInput As New TextBox()
            GenericField6 = textInput
            textInput.ApplyStyleSheetSkin(Me)
            textInput.ID = "GenericField6"
            textInput.Width = New Unit(410.0, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {textInput, Nothing, 89165, 75, False})
            Return textInput
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control365() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 89240, 30, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6TextDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            GenericField6TextDiv = div
            div.ID = "GenericField6TextDiv"
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(__BuildControl__control364())
            parser.AddParsedSubObject(__BuildControlGenericField6())
            parser.AddParsedSubObject(__BuildControl__control365())
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 89085, 191, False})
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control366() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 89276, 86, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control367() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 89412, 34, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6FreeText() As TextBox
            Dim textInput As New TextBox()
            GenericField6FreeText = textInput
            textInput.ApplyStyleSheetSkin(Me)
            textInput.ID = "GenericField6FreeText"
            textInput.Width = New Unit(408.0, UnitType.Pixel)
            textInput.Height = New Unit(75.0, UnitType.Pixel)
            textInput.TextMode = TextBoxMode.MultiLine
            textInput.Rows = 5
            Me.__PageInspector_SetTraceData(New Object() {textInput, Nothing, 89446, 127, False})
            Return textInput
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control368() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 89573, 30, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6FreeTextDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            GenericField6FreeTextDiv = div
            div.ID = "GenericField6FreeTextDiv"
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(__BuildControl__control367())
            parser.AddParsedSubObject(__BuildControlGenericField6FreeText())
            parser.AddParsedSubObject(__BuildControl__control368())
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 89362, 247, False})
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control369() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 89609, 85, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control370() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 290px;"">" & vbCrLf & "                                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 89744, 240, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6Password() As TextBox
            Dim passwordInput As New TextBox()
            GenericField6Password = passwordInput
            passwordInput.ApplyStyleSheetSkin(Me)
            passwordInput.ID = "GenericField6Password"
            passwordInput.Width = New Unit(410.0, UnitType.Pixel)
            passwordInput.TextMode = TextBoxMode.Password
            passwordInput.CssClass = "floatLeft"
            passwordInput.AutoCompleteType = AutoCompleteType.Disabled
            CType(passwordInput, IAttributeAccessor).SetAttribute("autocomplete", "off")
            Me.__PageInspector_SetTraceData(New Object() {passwordInput, Nothing, 89984, 171, False})
            Return passwordInput
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control371() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 90155, 372, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCopyClipboard8() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            CopyClipboard8 = div
            CType(div, IAttributeAccessor).SetAttribute("class", "multiple")
            div.ID = "CopyClipboard8"
            CType(div, IAttributeAccessor).SetAttribute("passwordvalue", "")
            CType(div, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
            CType(div, IAttributeAccessor).SetAttribute("clipValue", "")
            CType(div, IAttributeAccessor).SetAttribute("commandargument", "GenericField6Password¿Filler_So_Split_Works_In_Clipboard.min.js")
            CType(div, IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 90527, 244, False})
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control372() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 90771, 188, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6VisibilityButton() As ImageButton
            Dim button As New ImageButton()
            GenericField6VisibilityButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "GenericField6VisibilityButton"
            button.ImageUrl = "~/images/zoomin.png"
            button.ToolTip = "Click to toggle password visibility"
            button.TabIndex = 101S
            button.CausesValidation = False
            CType(button, IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 90959, 229, False})
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control373() As LiteralControl
            Dim literal As New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 91188, 140, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6GeneratePasswordButton() As ImageButton
            Dim button As New ImageButton()
            GenericField6GeneratePasswordButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "GenericField6GeneratePasswordButton"
            button.ImageUrl = "~/images/generatepassword.png"
            button.ToolTip = "Click to generate a new password"
            button.TabIndex = 101S
            button.CausesValidation = False
            CType(button, IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 91328, 225, False})
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control374() As LiteralControl
            Dim literal As New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 91553, 282, True})
            Return literal
        End Function

    End Class
End Namespace
