Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    Partial Public Class passwords_shared_editpassword_aspx
        Inherits Global.passwords_Shared_editpassword

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7Password() As TextBox
            Dim field As New TextBox()
            Me.GenericField7Password = field
            field.ApplyStyleSheetSkin(Me)
            field.ID = "GenericField7Password"
            field.Width = New Unit(410.0R, UnitType.Pixel)
            field.TextMode = TextBoxMode.Password
            field.CssClass = "floatLeft"
            field.AutoCompleteType = AutoCompleteType.Disabled
            CType(field, IAttributeAccessor).SetAttribute("autocomplete", "off")
            Me.__PageInspector_SetTraceData(New Object() {field, Nothing, 95099, 171, False})
            Return field
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control397() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 95270, 372, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCopyClipboard9() As HtmlGenericControl
            Dim clipboard As New HtmlGenericControl("div")
            Me.CopyClipboard9 = clipboard
            CType(clipboard, IAttributeAccessor).SetAttribute("class", "multiple")
            clipboard.ID = "CopyClipboard9"
            CType(clipboard, IAttributeAccessor).SetAttribute("passwordvalue", "")
            CType(clipboard, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
            CType(clipboard, IAttributeAccessor).SetAttribute("clipValue", "")
            CType(clipboard, IAttributeAccessor).SetAttribute("commandargument", "GenericField7Password¿Filler_So_Split_Works_In_Clipboard.min.js")
            CType(clipboard, IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
            Me.__PageInspector_SetTraceData(New Object() {clipboard, Nothing, 95642, 244, False})
            Return clipboard
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control398() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 95886, 188, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7VisibilityButton() As ImageButton
            Dim button As New ImageButton()
            Me.GenericField7VisibilityButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "GenericField7VisibilityButton"
            button.ImageUrl = "~/images/zoomin.png"
            button.ToolTip = "Click to toggle password visibility"
            button.TabIndex = 101
            button.CausesValidation = False
            CType(button, IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 96074, 229, False})
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control399() As LiteralControl
            Dim literal As New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 96303, 140, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7GeneratePasswordButton() As ImageButton
            Dim button As New ImageButton()
            Me.GenericField7GeneratePasswordButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "GenericField7GeneratePasswordButton"
            button.ImageUrl = "~/images/generatepassword.png"
            button.ToolTip = "Click to generate a new password"
            button.TabIndex = 101
            button.CausesValidation = False
            CType(button, IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 96443, 225, False})
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control400() As LiteralControl
            Dim literal As New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 96668, 282, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7PasswordDiv() As HtmlGenericControl
            Dim container As New HtmlGenericControl("div")
            Me.GenericField7PasswordDiv = container
            container.ID = "GenericField7PasswordDiv"
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(Me.__BuildControl__control396())
            parser.AddParsedSubObject(Me.__BuildControlGenericField7Password())
            parser.AddParsedSubObject(Me.__BuildControl__control397())
            parser.AddParsedSubObject(Me.__BuildControlCopyClipboard9())
            parser.AddParsedSubObject(Me.__BuildControl__control398())
            parser.AddParsedSubObject(Me.__BuildControlGenericField7VisibilityButton())
            parser.AddParsedSubObject(Me.__BuildControl__control399())
            parser.AddParsedSubObject(Me.__BuildControlGenericField7GeneratePasswordButton())
            parser.AddParsedSubObject(Me.__BuildControl__control400())
            Me.__PageInspector_SetTraceData(New Object() {container, Nothing, 94809, 2147, False})
            Return container
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control401() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 96956, 88, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control402() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 97092, 34, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7Select() As Telerik.Web.UI.RadComboBox
            Dim combo As New Telerik.Web.UI.RadComboBox()
            Me.GenericField7Select = combo
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "GenericField7Select"
            combo.Skin = "Metro"
            combo.CausesValidation = False
            combo.Width = New Unit(414.0R, UnitType.Pixel)
            combo.MaxHeight = New Unit(220.0R, UnitType.Pixel)
            combo.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
            combo.AllowCustomText = False
            combo.MarkFirstMatch = False
            combo.OnClientFocus = "OnClientFocus"
            combo.OnClientItemsRequested = "onItemsRequested"
            combo.OnClientDropDownClosing = "onDropDownClosing"
            Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 97126, 455, False})
            Return combo
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control403() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 97581, 30, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7SelectDiv() As HtmlGenericControl
            Dim container As New HtmlGenericControl("div")
            Me.GenericField7SelectDiv = container
            container.ID = "GenericField7SelectDiv"
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(Me.__BuildControl__control402())
            parser.AddParsedSubObject(Me.__BuildControlGenericField7Select())
            parser.AddParsedSubObject(Me.__BuildControl__control403())
            Me.__PageInspector_SetTraceData(New Object() {container, Nothing, 97044, 573, False})
            Return container
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control404() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 97617, 90, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control405() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 97754, 34, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7Radio() As RadioButtonList
            Dim radio As New RadioButtonList()
            Me.GenericField7Radio = radio
            radio.ApplyStyleSheetSkin(Me)
            radio.ID = "GenericField7Radio"
            radio.RepeatDirection = RepeatDirection.Horizontal
            radio.RepeatLayout = RepeatLayout.Flow
            radio.Width = New Unit(410.0R, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {radio, Nothing, 97788, 177, False})
            Return radio
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control406() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 97965, 30, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7RadioDiv() As HtmlGenericControl
            Dim container As New HtmlGenericControl("div")
            Me.GenericField7RadioDiv = container
            container.ID = "GenericField7RadioDiv"
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(Me.__BuildControl__control405())
            parser.AddParsedSubObject(Me.__BuildControlGenericField7Radio())
            parser.AddParsedSubObject(Me.__BuildControl__control406())
            Me.__PageInspector_SetTraceData(New Object() {container, Nothing, 97707, 294, False})
            Return container
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control407() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 98001, 88, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control408() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 98157, 34, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control409(ByVal dateInput As Telerik.Web.UI.RadDateInput)
            dateInput.ID = "GenericField7DateDateInput"
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7Date() As Telerik.Web.UI.RadDatePicker
            Dim picker As New Telerik.Web.UI.RadDatePicker()
            Me.GenericField7Date = picker
            picker.ApplyStyleSheetSkin(Me)
            picker.ID = "GenericField7Date"
            CType(picker, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            picker.Width = New Unit(440.0R, UnitType.Pixel)
            picker.Skin = "Metro"
            Me.__BuildControl__control409(picker.DateInput)
            Me.__PageInspector_SetTraceData(New Object() {picker, Nothing, 98191, 286, False})
            Return picker
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control410() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 98477, 30, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7DateDiv() As HtmlGenericControl
            Dim container As New HtmlGenericControl("div")
            Me.GenericField7DateDiv = container
            container.ID = "GenericField7DateDiv"
            CType(container, IAttributeAccessor).SetAttribute("style", "width: 440px;")
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(Me.__BuildControl__control408())
            parser.AddParsedSubObject(Me.__BuildControlGenericField7Date())
            parser.AddParsedSubObject(Me.__BuildControl__control410())
            Me.__PageInspector_SetTraceData(New Object() {container, Nothing, 98089, 424, False})
            Return container
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control411() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 98513, 98, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7Div() As HtmlGenericControl
            Dim container As New HtmlGenericControl("div")
            Me.GenericField7Div = container
            container.ID = "GenericField7Div"
            CType(container, IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(Me.__BuildControl__control387())
            parser.AddParsedSubObject(Me.__BuildControlGenericField7Label())
            parser.AddParsedSubObject(Me.__BuildControlGenericField7_Required())
            parser.AddParsedSubObject(Me.__BuildControl__control389())
            parser.AddParsedSubObject(Me.__BuildControlGenericField7TextDiv())
            parser.AddParsedSubObject(Me.__BuildControl__control392())
            parser.AddParsedSubObject(Me.__BuildControlGenericField7FreeTextDiv())
            parser.AddParsedSubObject(Me.__BuildControl__control395())
            parser.AddParsedSubObject(Me.__BuildControlGenericField7PasswordDiv())
            parser.AddParsedSubObject(Me.__BuildControl__control401())
            parser.AddParsedSubObject(Me.__BuildControlGenericField7SelectDiv())
            parser.AddParsedSubObject(Me.__BuildControl__control404())
            parser.AddParsedSubObject(Me.__BuildControlGenericField7RadioDiv())
            parser.AddParsedSubObject(Me.__BuildControl__control407())
            parser.AddParsedSubObject(Me.__BuildControlGenericField7DateDiv())
            parser.AddParsedSubObject(Me.__BuildControl__control411())
            Me.__PageInspector_SetTraceData(New Object() {container, Nothing, 93518, 5099, False})
            Return container
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control412() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 98617, 16, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control413() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top; width: 140px;"">" & vbCrLf & "                            <div style=""width: 140px;"">" & vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 98704, 272, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField8Label() As Label
            Dim caption As New Label()
            Me.GenericField8Label = caption
            caption.ApplyStyleSheetSkin(Me)
            caption.ID = "GenericField8Label"
            caption.Text = "Generic Field 8"
            Me.__PageInspector_SetTraceData(New Object() {caption, Nothing, 98976, 85, False})
            Return caption
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control414() As LiteralControl
            Dim literal As New LiteralControl("*")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 99132, 1, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField8_Required() As HtmlGenericControl
            Dim marker As New HtmlGenericControl("span")
            Me.GenericField8_Required = marker
            marker.ID = "GenericField8_Required"
            CType(marker, IAttributeAccessor).SetAttribute("class", "requiredField")
            Dim parser As IParserAccessor = marker
            parser.AddParsedSubObject(Me.__BuildControl__control414())
            Me.__PageInspector_SetTraceData(New Object() {marker, Nothing, 99061, 79, False})
            Return marker
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control415() As LiteralControl
            Dim literal As New LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 99140, 175, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control416() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 99361, 34, True})
            Return literal
        End Function

    End Class

End Namespace
