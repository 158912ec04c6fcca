Namespace ASP
    Partial Public Class passwords_shared_editpassword_aspx
        Inherits Global.passwords_Shared_editpassword

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3Password() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As New System.Web.UI.WebControls.TextBox()
            GenericField3Password = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GenericField3Password"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(410R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
            __ctrl.CssClass = "floatLeft"
            __ctrl.AutoCompleteType = System.Web.UI.WebControls.AutoCompleteType.Disabled
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74639, 171, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control293() As System.Web.UI.LiteralControl
            Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74810, 372, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCopyClipboard5() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            CopyClipboard5 = __ctrl
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "multiple")
            __ctrl.ID = "CopyClipboard5"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("passwordvalue", "")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("clipValue", "")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("commandargument", "GenericField3Password¿Filler_So_Split_Works_In_Clipboard.min.js")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75182, 244, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control294() As System.Web.UI.LiteralControl
            Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75426, 188, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3VisibilityButton() As System.Web.UI.WebControls.ImageButton
            Dim __ctrl As New System.Web.UI.WebControls.ImageButton()
            GenericField3VisibilityButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GenericField3VisibilityButton"
            __ctrl.ImageUrl = "~/images/zoomin.png"
            __ctrl.ToolTip = "Click to toggle password visibility"
            __ctrl.TabIndex = 101S
            __ctrl.CausesValidation = False
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75614, 229, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control295() As System.Web.UI.LiteralControl
            Dim __ctrl As New System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75843, 140, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3GeneratePasswordButton() As System.Web.UI.WebControls.ImageButton
            Dim __ctrl As New System.Web.UI.WebControls.ImageButton()
            GenericField3GeneratePasswordButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GenericField3GeneratePasswordButton"
            __ctrl.ImageUrl = "~/images/generatepassword.png"
            __ctrl.ToolTip = "Click to generate a new password"
            __ctrl.TabIndex = 101S
            __ctrl.CausesValidation = False
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75983, 225, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control296() As System.Web.UI.LiteralControl
            Dim __ctrl As New System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76208, 282, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3PasswordDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            GenericField3PasswordDiv = __ctrl
            __ctrl.ID = "GenericField3PasswordDiv"
            Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control292()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As System.Web.UI.WebControls.TextBox = __BuildControlGenericField3Password()
            __parser.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As System.Web.UI.LiteralControl = __BuildControl__control293()
            __parser.AddParsedSubObject(__ctrl3)
            Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlCopyClipboard5()
            __parser.AddParsedSubObject(__ctrl4)
            Dim __ctrl5 As System.Web.UI.LiteralControl = __BuildControl__control294()
            __parser.AddParsedSubObject(__ctrl5)
            Dim __ctrl6 As System.Web.UI.WebControls.ImageButton = __BuildControlGenericField3VisibilityButton()
            __parser.AddParsedSubObject(__ctrl6)
            Dim __ctrl7 As System.Web.UI.LiteralControl = __BuildControl__control295()
            __parser.AddParsedSubObject(__ctrl7)
            Dim __ctrl8 As System.Web.UI.WebControls.ImageButton = __BuildControlGenericField3GeneratePasswordButton()
            __parser.AddParsedSubObject(__ctrl8)
            Dim __ctrl9 As System.Web.UI.LiteralControl = __BuildControl__control296()
            __parser.AddParsedSubObject(__ctrl9)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74349, 2147, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control297() As System.Web.UI.LiteralControl
            Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76496, 88, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control298() As System.Web.UI.LiteralControl
            Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76632, 34, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3Select() As Telerik.Web.UI.RadComboBox
            Dim __ctrl As New Telerik.Web.UI.RadComboBox()
            GenericField3Select = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GenericField3Select"
            __ctrl.Skin = "Metro"
            __ctrl.CausesValidation = False
            __ctrl.Width = New System.Web.UI.WebControls.Unit(414R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
            __ctrl.AllowCustomText = False
            __ctrl.MarkFirstMatch = False
            __ctrl.OnClientFocus = "OnClientFocus"
            __ctrl.OnClientItemsRequested = "onItemsRequested"
            __ctrl.OnClientDropDownClosing = "onDropDownClosing"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76666, 455, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control299() As System.Web.UI.LiteralControl
            Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77121, 30, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3SelectDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            GenericField3SelectDiv = __ctrl
            __ctrl.ID = "GenericField3SelectDiv"
            Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control298()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As Telerik.Web.UI.RadComboBox = __BuildControlGenericField3Select()
            __parser.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As System.Web.UI.LiteralControl = __BuildControl__control299()
            __parser.AddParsedSubObject(__ctrl3)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76584, 573, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control300() As System.Web.UI.LiteralControl
            Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77157, 90, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control301() As System.Web.UI.LiteralControl
            Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77294, 34, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3Radio() As System.Web.UI.WebControls.RadioButtonList
            Dim __ctrl As New System.Web.UI.WebControls.RadioButtonList()
            GenericField3Radio = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GenericField3Radio"
            __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
            __ctrl.RepeatLayout = System.Web.UI.WebControls.RepeatLayout.Flow
            __ctrl.Width = New System.Web.UI.WebControls.Unit(410R, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77328, 177, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control302() As System.Web.UI.LiteralControl
            Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77505, 30, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3RadioDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            GenericField3RadioDiv = __ctrl
            __ctrl.ID = "GenericField3RadioDiv"
            Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control301()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As System.Web.UI.WebControls.RadioButtonList = __BuildControlGenericField3Radio()
            __parser.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As System.Web.UI.LiteralControl = __BuildControl__control302()
            __parser.AddParsedSubObject(__ctrl3)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77247, 294, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control303() As System.Web.UI.LiteralControl
            Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77541, 88, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control304() As System.Web.UI.LiteralControl
            Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77697, 34, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control305(ByVal __ctrl As Telerik.Web.UI.RadDateInput)
            __ctrl.ID = "GenericField3DateDateInput"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3Date() As Telerik.Web.UI.RadDatePicker
            Dim __ctrl As New Telerik.Web.UI.RadDatePicker()
            GenericField3Date = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GenericField3Date"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            __ctrl.Width = New System.Web.UI.WebControls.Unit(440R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Skin = "Metro"
            __BuildControl__control305(__ctrl.DateInput)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77731, 286, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control306() As System.Web.UI.LiteralControl
            Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78017, 30, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3DateDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            GenericField3DateDiv = __ctrl
            __ctrl.ID = "GenericField3DateDiv"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 440px;")
            Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control304()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As Telerik.Web.UI.RadDatePicker = __BuildControlGenericField3Date()
            __parser.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As System.Web.UI.LiteralControl = __BuildControl__control306()
            __parser.AddParsedSubObject(__ctrl3)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77629, 424, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control307() As System.Web.UI.LiteralControl
            Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78053, 98, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3Div() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            GenericField3Div = __ctrl
            __ctrl.ID = "GenericField3Div"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
            Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control283()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As System.Web.UI.WebControls.Label = __BuildControlGenericField3Label()
            __parser.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlGenericField3_Required()
            __parser.AddParsedSubObject(__ctrl3)
            Dim __ctrl4 As System.Web.UI.LiteralControl = __BuildControl__control285()
            __parser.AddParsedSubObject(__ctrl4)
            Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlGenericField3TextDiv()
            __parser.AddParsedSubObject(__ctrl5)
            Dim __ctrl6 As System.Web.UI.LiteralControl = __BuildControl__control288()
            __parser.AddParsedSubObject(__ctrl6)
            Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlGenericField3FreeTextDiv()
            __parser.AddParsedSubObject(__ctrl7)
            Dim __ctrl8 As System.Web.UI.LiteralControl = __BuildControl__control291()
            __parser.AddParsedSubObject(__ctrl8)
            Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlGenericField3PasswordDiv()
            __parser.AddParsedSubObject(__ctrl9)
            Dim __ctrl10 As System.Web.UI.LiteralControl = __BuildControl__control297()
            __parser.AddParsedSubObject(__ctrl10)
            Dim __ctrl11 As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlGenericField3SelectDiv()
            __parser.AddParsedSubObject(__ctrl11)
            Dim __ctrl12 As System.Web.UI.LiteralControl = __BuildControl__control300()
            __parser.AddParsedSubObject(__ctrl12)
            Dim __ctrl13 As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlGenericField3RadioDiv()
            __parser.AddParsedSubObject(__ctrl13)
            Dim __ctrl14 As System.Web.UI.LiteralControl = __BuildControl__control303()
            __parser.AddParsedSubObject(__ctrl14)
            Dim __ctrl15 As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlGenericField3DateDiv()
            __parser.AddParsedSubObject(__ctrl15)
            Dim __ctrl16 As System.Web.UI.LiteralControl = __BuildControl__control307()
            __parser.AddParsedSubObject(__ctrl16)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73058, 5099, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control308() As System.Web.UI.LiteralControl
            Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78157, 16, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control309() As System.Web.UI.LiteralControl
            Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top; width: 140px;"">" & vbCrLf & "                            <div style=""width: 140px;"">" & vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78244, 272, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField4Label() As System.Web.UI.WebControls.Label
            Dim __ctrl As New System.Web.UI.WebControls.Label()
            GenericField4Label = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GenericField4Label"
            __ctrl.Text = "Generic Field 4"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78516, 85, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control310() As System.Web.UI.LiteralControl
            Dim __ctrl As New System.Web.UI.LiteralControl("*")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78672, 1, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField4_Required() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("span")
            GenericField4_Required = __ctrl
            __ctrl.ID = "GenericField4_Required"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "requiredField")
            Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control310()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78601, 79, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control311() As System.Web.UI.LiteralControl
            Dim __ctrl As New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78680, 175, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control312() As System.Web.UI.LiteralControl
            Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78901, 34, True})
            Return __ctrl
        End Function

    End Class
End Namespace
