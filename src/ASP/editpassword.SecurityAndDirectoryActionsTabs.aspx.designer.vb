Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    '''<summary>
    '''__BuildControl__control614 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control614() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                </fieldset>" & vbCrLf & vbCrLf & "                 " & vbCrLf & "            </div>" & vbCrLf & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 132239, 80, True)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlSecurityPage control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSecurityPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView
        ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.SecurityPage = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SecurityPage"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; background-color: White; z-index: 100;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        Dim __ctrl As Global.System.Web.UI.Control

        __ctrl = Me.__BuildControl__control568()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlRequiresCheckOut()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control569()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlChangeOnCheckin()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control570()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlCheckInHour()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control596()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlCheckInMin()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control610()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlAllowExport()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control611()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlSecurityTabAdminAlert()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control614()
        __parser.AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 125459, 6882, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control615 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control615() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        <!-- End of Security Tab -->  " & vbCrLf & vbCrLf & "       <!-- Beginning of Active Directory Actions Tab -->" & vbCrLf & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 132341, 113, True)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control616 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control616() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            <div id=""ADActionsDIV"" style=""padding-left: 12px; padding-right: 7px; padding-top: 10px; width: 600px;"">" & vbCrLf & "                                " & vbCrLf & "                    You can perform any one of the following Active Directory Actions when you click on the 'Save' button. These actions will occur regardless of whether you change the password for this account or not.<br /><br />" & vbCrLf & vbCrLf & "                    ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 132575, 408, True)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlUnlockAccountCheckbox control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUnlockAccountCheckbox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.UnlockAccountCheckbox = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UnlockAccountCheckbox"
        ctrl.Checked = False

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 132983, 74, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control617 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control617() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(" Unlock this account if locked<br />" & vbCrLf & "                    ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 133057, 58, True)

        Return ctrl
    End Function

    '''<summary>
    '''ChangePasswordFirstLoginCheckbox control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlChangePasswordFirstLoginCheckbox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.ChangePasswordFirstLoginCheckbox = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ChangePasswordFirstLoginCheckbox"
        ctrl.Checked = False

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 133115, 85, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control618 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control618() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(" User must change password at next logon<br />" & vbCrLf & "                    ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 133200, 68, True)

        Return ctrl
    End Function

    '''<summary>
    '''DisableAccountCheckbox control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDisableAccountCheckbox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.DisableAccountCheckbox = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DisableAccountCheckbox"
        ctrl.Checked = False

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 133268, 75, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control619 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control619() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(" Disable this account<br />" & vbCrLf & "                    ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 133343, 49, True)

        Return ctrl
    End Function

    '''<summary>
    '''EnableAccountCheckbox control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlEnableAccountCheckbox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.EnableAccountCheckbox = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EnableAccountCheckbox"
        ctrl.Checked = False

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 133392, 74, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control620 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control620() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(" Enable this account<br />" & vbCrLf & "            </div>" & vbCrLf & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 133466, 56, True)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlADActionsTab control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlADActionsTab() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView
        ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.ADActionsTab = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ADActionsTab"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; background-color: White; z-index: 100;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        Dim __ctrl As Global.System.Web.UI.Control

        __ctrl = Me.__BuildControl__control616()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlUnlockAccountCheckbox()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control617()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlChangePasswordFirstLoginCheckbox()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control618()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlDisableAccountCheckbox()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control619()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlEnableAccountCheckbox()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control620()
        __parser.AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 132454, 1090, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control621 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control621() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        <!-- End of Active Directory Actions Tab -->  " & vbCrLf & vbCrLf & "        <!-- Beginning of Reset Options Tab -->" & vbCrLf & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 133544, 119, True)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control622 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control622() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            <div id=""PasswordResetOptionsDiv"" style=""padding-left: 12px; padding-right: 7px; padding-top: 5px;"">" & vbCrLf & vbCrLf & "                <fieldset style=""width: 645px;"">" & vbCrLf & "                    <legend>Password Reset Script and Privileged Account Credentials</legend>" & vbCrLf & "                    <div style=""padding: 5px;"">" & vbCrLf & "                        Please select the appropriate Password Reset Script, and Privileged Account Credential, in order to perform the password reset." & vbCrLf & "                        <br /><br />" & vbCrLf & "                         <table>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""height: 25px; width: 150px;"">")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 133795, 643, True)

        Return ctrl
    End Function

    '''<summary>
    '''Label4 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel4() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label4 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label4"
        ctrl.Text = "Password Reset Script"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 134438, 79, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control623 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control623() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""height: 25px;"">" & vbCrLf & "                                    ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 134517, 137, True)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control625 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control625() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "-- Select Password Reset Script --"
        ctrl.Font.Italic = True
        ctrl.Value = "0"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 135011, 98, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control624 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control624(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control625()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''Scripts control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlScripts() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.Scripts = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Scripts"
        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(415.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBack = True
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CausesValidation = False
        ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(415.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.NoWrap = True
        ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = False
        ctrl.DataTextField = "Description"

        Me.__BuildControl__control624(ctrl.Items)

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 134654, 565, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control626 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control626() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                             <tr>" & vbCrLf & "                                <td style=""height: 25px; width: 150px;"">")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 135219, 183, True)

        Return ctrl
    End Function

    '''<summary>
    '''Label15 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel15() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label15 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label15"
        ctrl.Text = "Privileged Account"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 135402, 77, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control627 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control627() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""height: 25px;"">" & vbCrLf & "                                    ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 135479, 137, True)

        Return ctrl
    End Function

    '''<summary>
    '''PrivilegedAccounts control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPrivilegedAccounts() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.PrivilegedAccounts = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PrivilegedAccounts"
        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(415.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(415.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.NoWrap = True

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 135616, 195, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control628 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control628() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                        " & vbCrLf & "                        <br />" & vbCrLf & "                        <div class=""roundbox"">              " & vbCrLf & "                            <div class=""boxcontenttext"">" & vbCrLf & "                                <table style=""border: 0px; padding: 6px 10px 6px 10px;"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""vertical-align: top;"">")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 135811, 493, True)

        Return ctrl
    End Function

    '''<summary>
    '''AlertImage control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAlertImage() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.AlertImage = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AlertImage"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 136304, 103, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control629 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control629() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                        <td style=""vertical-align: top;width: 5px;"">&nbsp;-&nbsp;</td>" & vbCrLf & "                                        <td style=""vertical-align: top; color: #000000;"">Not all Reset Scripts require a Privileged Account. See KB Article in menu Help -> User Manual.</td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""vertical-align: top;""></td>" & vbCrLf & "                                        <td style=""vertical-align: top;width: 5px;"">&nbsp;-&nbsp;</td>" & vbCrLf & "                                        <td style=""vertical-align: top; color: #000000;"">Active Directory Accounts do not require you to select a Reset Script.</td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            </div>" & vbCrLf & "                        </div>                        " & vbCrLf & "                    </div>" & vbCrLf & "                </fieldset>" & vbCrLf & "                               " & vbCrLf & "                <fieldset style=""width: 645px; margin-top: 10px;"">" & vbCrLf & "                    <legend>Password Reset Schedule</legend>" & vbCrLf & "                    <div style=""padding: 5px;"">" & vbCrLf & "                        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 136407, 1207, True)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control630 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control630() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 137670, 30, True)

        Return ctrl
    End Function

    '''<summary>
    '''EnablePasswordResetSchedule control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlEnablePasswordResetSchedule() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.EnablePasswordResetSchedule = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EnablePasswordResetSchedule"
        ctrl.AutoPostBack = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "float: left;")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 137700, 106, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control631 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control631() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;When this Password expires, Auto-Generate a new one and perform any reset tasks at the time of:" & vbCrLf & "                        <div>" & vbCrLf & "                            <div style=""padding-left: 27px; padding-top: 3px;"">" & vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 137806, 247, True)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control633 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control633() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "00"
        ctrl.Value = "00"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 138287, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control634 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control634() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "01"
        ctrl.Value = "01"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 138377, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control635 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control635() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "02"
        ctrl.Value = "02"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 138467, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control636 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control636() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "03"
        ctrl.Value = "03"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 138557, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control637 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control637() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "04"
        ctrl.Value = "04"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 138647, 48, False)

        Return ctrl
    End Function

End Class
End Namespace
