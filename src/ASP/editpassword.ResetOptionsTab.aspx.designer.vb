Option Strict On
Option Explicit On

Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control658(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item659 As RadComboBoxItem = Me.__BuildControl__control659()
        __ctrl.Add(item659)
        Dim item660 As RadComboBoxItem = Me.__BuildControl__control660()
        __ctrl.Add(item660)
        Dim item661 As RadComboBoxItem = Me.__BuildControl__control661()
        __ctrl.Add(item661)
        Dim item662 As RadComboBoxItem = Me.__BuildControl__control662()
        __ctrl.Add(item662)
        Dim item663 As RadComboBoxItem = Me.__BuildControl__control663()
        __ctrl.Add(item663)
        Dim item664 As RadComboBoxItem = Me.__BuildControl__control664()
        __ctrl.Add(item664)
        Dim item665 As RadComboBoxItem = Me.__BuildControl__control665()
        __ctrl.Add(item665)
        Dim item666 As RadComboBoxItem = Me.__BuildControl__control666()
        __ctrl.Add(item666)
        Dim item667 As RadComboBoxItem = Me.__BuildControl__control667()
        __ctrl.Add(item667)
        Dim item668 As RadComboBoxItem = Me.__BuildControl__control668()
        __ctrl.Add(item668)
        Dim item669 As RadComboBoxItem = Me.__BuildControl__control669()
        __ctrl.Add(item669)
        Dim item670 As RadComboBoxItem = Me.__BuildControl__control670()
        __ctrl.Add(item670)
        Dim item671 As RadComboBoxItem = Me.__BuildControl__control671()
        __ctrl.Add(item671)
        Dim item672 As RadComboBoxItem = Me.__BuildControl__control672()
        __ctrl.Add(item672)
        Dim item673 As RadComboBoxItem = Me.__BuildControl__control673()
        __ctrl.Add(item673)
        Dim item674 As RadComboBoxItem = Me.__BuildControl__control674()
        __ctrl.Add(item674)
        Dim item675 As RadComboBoxItem = Me.__BuildControl__control675()
        __ctrl.Add(item675)
        Dim item676 As RadComboBoxItem = Me.__BuildControl__control676()
        __ctrl.Add(item676)
        Dim item677 As RadComboBoxItem = Me.__BuildControl__control677()
        __ctrl.Add(item677)
        Dim item678 As RadComboBoxItem = Me.__BuildControl__control678()
        __ctrl.Add(item678)
        Dim item679 As RadComboBoxItem = Me.__BuildControl__control679()
        __ctrl.Add(item679)
        Dim item680 As RadComboBoxItem = Me.__BuildControl__control680()
        __ctrl.Add(item680)
        Dim item681 As RadComboBoxItem = Me.__BuildControl__control681()
        __ctrl.Add(item681)
        Dim item682 As RadComboBoxItem = Me.__BuildControl__control682()
        __ctrl.Add(item682)
        Dim item683 As RadComboBoxItem = Me.__BuildControl__control683()
        __ctrl.Add(item683)
        Dim item684 As RadComboBoxItem = Me.__BuildControl__control684()
        __ctrl.Add(item684)
        Dim item685 As RadComboBoxItem = Me.__BuildControl__control685()
        __ctrl.Add(item685)
        Dim item686 As RadComboBoxItem = Me.__BuildControl__control686()
        __ctrl.Add(item686)
        Dim item687 As RadComboBoxItem = Me.__BuildControl__control687()
        __ctrl.Add(item687)
        Dim item688 As RadComboBoxItem = Me.__BuildControl__control688()
        __ctrl.Add(item688)
        Dim item689 As RadComboBoxItem = Me.__BuildControl__control689()
        __ctrl.Add(item689)
        Dim item690 As RadComboBoxItem = Me.__BuildControl__control690()
        __ctrl.Add(item690)
        Dim item691 As RadComboBoxItem = Me.__BuildControl__control691()
        __ctrl.Add(item691)
        Dim item692 As RadComboBoxItem = Me.__BuildControl__control692()
        __ctrl.Add(item692)
        Dim item693 As RadComboBoxItem = Me.__BuildControl__control693()
        __ctrl.Add(item693)
        Dim item694 As RadComboBoxItem = Me.__BuildControl__control694()
        __ctrl.Add(item694)
        Dim item695 As RadComboBoxItem = Me.__BuildControl__control695()
        __ctrl.Add(item695)
        Dim item696 As RadComboBoxItem = Me.__BuildControl__control696()
        __ctrl.Add(item696)
        Dim item697 As RadComboBoxItem = Me.__BuildControl__control697()
        __ctrl.Add(item697)
        Dim item698 As RadComboBoxItem = Me.__BuildControl__control698()
        __ctrl.Add(item698)
        Dim item699 As RadComboBoxItem = Me.__BuildControl__control699()
        __ctrl.Add(item699)
        Dim item700 As RadComboBoxItem = Me.__BuildControl__control700()
        __ctrl.Add(item700)
        Dim item701 As RadComboBoxItem = Me.__BuildControl__control701()
        __ctrl.Add(item701)
        Dim item702 As RadComboBoxItem = Me.__BuildControl__control702()
        __ctrl.Add(item702)
        Dim item703 As RadComboBoxItem = Me.__BuildControl__control703()
        __ctrl.Add(item703)
        Dim item704 As RadComboBoxItem = Me.__BuildControl__control704()
        __ctrl.Add(item704)
        Dim item705 As RadComboBoxItem = Me.__BuildControl__control705()
        __ctrl.Add(item705)
        Dim item706 As RadComboBoxItem = Me.__BuildControl__control706()
        __ctrl.Add(item706)
        Dim item707 As RadComboBoxItem = Me.__BuildControl__control707()
        __ctrl.Add(item707)
        Dim item708 As RadComboBoxItem = Me.__BuildControl__control708()
        __ctrl.Add(item708)
        Dim item709 As RadComboBoxItem = Me.__BuildControl__control709()
        __ctrl.Add(item709)
        Dim item710 As RadComboBoxItem = Me.__BuildControl__control710()
        __ctrl.Add(item710)
        Dim item711 As RadComboBoxItem = Me.__BuildControl__control711()
        __ctrl.Add(item711)
        Dim item712 As RadComboBoxItem = Me.__BuildControl__control712()
        __ctrl.Add(item712)
        Dim item713 As RadComboBoxItem = Me.__BuildControl__control713()
        __ctrl.Add(item713)
        Dim item714 As RadComboBoxItem = Me.__BuildControl__control714()
        __ctrl.Add(item714)
        Dim item715 As RadComboBoxItem = Me.__BuildControl__control715()
        __ctrl.Add(item715)
        Dim item716 As RadComboBoxItem = Me.__BuildControl__control716()
        __ctrl.Add(item716)
        Dim item717 As RadComboBoxItem = Me.__BuildControl__control717()
        __ctrl.Add(item717)
        Dim item718 As RadComboBoxItem = Me.__BuildControl__control718()
        __ctrl.Add(item718)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAG_MinuteRadComboBox() As RadComboBox
        Dim ctrl As New RadComboBox()
        Me.AG_MinuteRadComboBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AG_MinuteRadComboBox"
        ctrl.Skin = "Metro"
        ctrl.Width = New WebControls.Unit(45.0R, WebControls.UnitType.Pixel)
        ctrl.DropDownWidth = New WebControls.Unit(280.0R, WebControls.UnitType.Pixel)
        ctrl.DropDownCssClass = "multipleRowsColumns"
        Me.__BuildControl__control658(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140599, 6200, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control719() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                &nbsp;Minute, and add" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 146799, 89, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAddDaysToExpiryDate() As WebControls.TextBox
        Dim ctrl As New WebControls.TextBox()
        Me.AddDaysToExpiryDate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AddDaysToExpiryDate"
        ctrl.Width = New WebControls.Unit(30.0R, WebControls.UnitType.Pixel)
        ctrl.MaxLength = 255
        ctrl.Text = "90"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 146888, 106, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control720() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                Days to the Expiry Date" & vbCrLf & "                            </div>" & vbCrLf & "                        </div>" & vbCrLf & "                           " & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 146994, 180, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDiv1() As HtmlControls.HtmlGenericControl
        Dim ctrl As New HtmlControls.HtmlGenericControl("div")
        Me.Div1 = ctrl
        ctrl.ID = "Div1"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        Dim literal630 As LiteralControl = Me.__BuildControl__control630()
        Dim enableScheduleCheckBox As WebControls.CheckBox
        Dim literal631 As LiteralControl
        Dim hourComboBox As RadComboBox
        Dim literal657 As LiteralControl
        Dim minuteComboBox As RadComboBox
        Dim literal719 As LiteralControl
        Dim addDaysTextBox As WebControls.TextBox
        Dim literal720 As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal630)
        enableScheduleCheckBox = Me.__BuildControlEnablePasswordResetSchedule()
        parser.AddParsedSubObject(enableScheduleCheckBox)
        literal631 = Me.__BuildControl__control631()
        parser.AddParsedSubObject(literal631)
        hourComboBox = Me.__BuildControlAG_HourRadComboBox()
        parser.AddParsedSubObject(hourComboBox)
        literal657 = Me.__BuildControl__control657()
        parser.AddParsedSubObject(literal657)
        minuteComboBox = Me.__BuildControlAG_MinuteRadComboBox()
        parser.AddParsedSubObject(minuteComboBox)
        literal719 = Me.__BuildControl__control719()
        parser.AddParsedSubObject(literal719)
        addDaysTextBox = Me.__BuildControlAddDaysToExpiryDate()
        parser.AddParsedSubObject(addDaysTextBox)
        literal720 = Me.__BuildControl__control720()
        parser.AddParsedSubObject(literal720)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 137614, 9566, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control721() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                </fieldset>" & vbCrLf & "            </div>" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 147180, 87, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordResetOptionsTab() As RadPageView
        Dim ctrl As New RadPageView()
        Me.PasswordResetOptionsTab = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordResetOptionsTab"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "position: absolute; background-color: White; z-index: 100;")
        Dim literal622 As LiteralControl = Me.__BuildControl__control622()
        Dim alertImage As WebControls.Image
        Dim literal629 As LiteralControl
        Dim div1Control As HtmlControls.HtmlGenericControl
        Dim literal721 As LiteralControl
        Dim label4Control As WebControls.Label
        Dim literal623 As LiteralControl
        Dim scriptsComboBox As RadComboBox
        Dim literal626 As LiteralControl
        Dim label15Control As WebControls.Label
        Dim literal627 As LiteralControl
        Dim privilegedAccountsComboBox As RadComboBox
        Dim literal628 As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal622)
        label4Control = Me.__BuildControlLabel4()
        parser.AddParsedSubObject(label4Control)
        literal623 = Me.__BuildControl__control623()
        parser.AddParsedSubObject(literal623)
        scriptsComboBox = Me.__BuildControlScripts()
        parser.AddParsedSubObject(scriptsComboBox)
        literal626 = Me.__BuildControl__control626()
        parser.AddParsedSubObject(literal626)
        label15Control = Me.__BuildControlLabel15()
        parser.AddParsedSubObject(label15Control)
        literal627 = Me.__BuildControl__control627()
        parser.AddParsedSubObject(literal627)
        privilegedAccountsComboBox = Me.__BuildControlPrivilegedAccounts()
        parser.AddParsedSubObject(privilegedAccountsComboBox)
        literal628 = Me.__BuildControl__control628()
        parser.AddParsedSubObject(literal628)
        alertImage = Me.__BuildControlAlertImage()
        parser.AddParsedSubObject(alertImage)
        literal629 = Me.__BuildControl__control629()
        parser.AddParsedSubObject(literal629)
        div1Control = Me.__BuildControlDiv1()
        parser.AddParsedSubObject(div1Control)
        literal721 = Me.__BuildControl__control721()
        parser.AddParsedSubObject(literal721)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 133663, 13626, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control722() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        <!-- End of Reset Options Tab -->  " & vbCrLf & "        " & vbCrLf & "        <!-- Beginning of Validation Schedule Tab -->" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 147289, 120, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control723() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "           <div id=""PasswordValidationDiv"" style=""padding-left: 12px; padding-right: 7px; padding-top: 5px;"">" & vbCrLf & vbCrLf & "                 <fieldset style=""width: 645px;"">" & vbCrLf & "                    <legend>Heartbeat Validation Options</legend>" & vbCrLf & "                    <div style=""padding: 5px;"">" & vbCrLf & "                        Select the <strong>Password Validation Script</strong> to use for the Heartbeat verification, and what schedule you would like to use to validate the password is correct:<br /><br />" & vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 147539, 516, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control724() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 148100, 30, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control726() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "-- Select Validation Script --"
        ctrl.Font.Italic = True
        ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 148448, 94, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control725(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item726 As RadComboBoxItem = Me.__BuildControl__control726()
        __ctrl.Add(item726)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlValidationScripts() As RadComboBox
        Dim ctrl As New RadComboBox()
        Me.ValidationScripts = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ValidationScripts"
        ctrl.Enabled = True
        ctrl.Skin = "Metro"
        ctrl.Width = New WebControls.Unit(414.0R, WebControls.UnitType.Pixel)
        ctrl.AutoPostBack = True
        ctrl.MaxHeight = New WebControls.Unit(220.0R, WebControls.UnitType.Pixel)
        ctrl.NoWrap = True
        ctrl.CausesValidation = False
        ctrl.Filter = RadComboBoxFilter.Contains
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = False
        Me.__BuildControl__control725(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 148130, 506, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control727() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                           " & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 148636, 101, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlValidatewithPrivAccount() As WebControls.CheckBox
        Dim ctrl As New WebControls.CheckBox()
        Me.ValidatewithPrivAccount = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ValidatewithPrivAccount"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "float: left;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 148737, 102, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control728() As LiteralControl
        Dim ctrl As New LiteralControl("&nbsp;Use the Privileged Account Credential selected on the 'Reset Options' tab to perform the authentication for this validation (only used for Linux accounts if required):" & vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & "                            <strong>Validate Password every day at:</strong>" & vbCrLf & "                            <div style=""padding-top: 3px;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 148839, 390, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control730() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "00"
        ctrl.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 149464, 48, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control731() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "01"
        ctrl.Value = "01"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 149554, 48, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control732() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "02"
        ctrl.Value = "02"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 149644, 48, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control733() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "03"
        ctrl.Value = "03"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 149734, 48, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control734() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "04"
        ctrl.Value = "04"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 149824, 48, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control735() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "05"
        ctrl.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 149914, 48, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control736() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "06"
        ctrl.Value = "06"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 150004, 48, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control737() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "07"
        ctrl.Value = "07"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 150094, 48, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control738() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "08"
        ctrl.Value = "08"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 150184, 48, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control739() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "09"
        ctrl.Value = "09"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 150274, 48, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control740() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "10"
        ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 150364, 48, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control741() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "11"
        ctrl.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 150454, 48, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control742() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "12"
        ctrl.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 150544, 48, False})
        Return ctrl
    End Function

End Class
End Namespace
