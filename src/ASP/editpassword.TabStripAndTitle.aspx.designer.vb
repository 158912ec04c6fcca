Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control185() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset Options"
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55882, 70, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control186() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Heartbeat Options"
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55970, 74, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control187() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Browser Form Fields"
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56062, 76, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control180(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim tab1 As Global.Telerik.Web.UI.RadTab = __BuildControl__control181()
        __ctrl.Add(tab1)
        Dim tab2 As Global.Telerik.Web.UI.RadTab = __BuildControl__control182()
        __ctrl.Add(tab2)
        Dim tab3 As Global.Telerik.Web.UI.RadTab = __BuildControl__control183()
        __ctrl.Add(tab3)
        Dim tab4 As Global.Telerik.Web.UI.RadTab = __BuildControl__control184()
        __ctrl.Add(tab4)
        Dim tab5 As Global.Telerik.Web.UI.RadTab = __BuildControl__control185()
        __ctrl.Add(tab5)
        Dim tab6 As Global.Telerik.Web.UI.RadTab = __BuildControl__control186()
        __ctrl.Add(tab6)
        Dim tab7 As Global.Telerik.Web.UI.RadTab = __BuildControl__control187()
        __ctrl.Add(tab7)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRadTabStrip1() As Global.Telerik.Web.UI.RadTabStrip
        Dim __ctrl As New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStrip1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadTabStrip1"
        __ctrl.Orientation = Global.Telerik.Web.UI.TabStripOrientation.HorizontalTop
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(706.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.SelectedIndex = 0
        __ctrl.MultiPageID = "RadMultiPage1"
        __ctrl.Skin = "Metro"
        __ctrl.ScrollChildren = True
        __ctrl.ScrollButtonsPosition = Global.Telerik.Web.UI.TabStripScrollButtonsPosition.Right
        __ctrl.CausesValidation = False
        __BuildControl__control180(__ctrl.Tabs)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55311, 880, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control188() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56191, 116, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control189() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(" <!--Float left is required here so the Multipage is of correct height -->" & vbCrLf & vbCrLf & "        <!-- Beginning of Password Details Tab -->" & vbCrLf & "        " & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56435, 148, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control190() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "            <div style=""padding-left: 15px; padding-right: 15px; padding-top: 15px; padding-bottom: 0px;"">" & vbCrLf & "                " & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56644, 140, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control191() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 140px;"">" & vbCrLf & "                        <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56840, 208, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLabel7() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As New Global.System.Web.UI.WebControls.Label()
        Me.Label7 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label7"
        __ctrl.Text = "Title"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57048, 63, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control192() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl("<span class=""requiredField"">*</span></div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""width: 418px;"">" & vbCrLf & "                        <div style=""float: left; width: 275px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57111, 183, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlTitle_Field() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.Title_Field = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Title_Field"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 255
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57294, 89, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control193() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td>" & vbCrLf & vbTab & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57383, 82, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control194() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "copypermalink")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 0px; margin-top: 2px;")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Copy Password Permalink to the Clipboard")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57465, 140, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control195() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57605, 94, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlTitleDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.TitleDiv = __ctrl
        __ctrl.ID = "TitleDiv"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim literal1 As Global.System.Web.UI.LiteralControl = __BuildControl__control191()
        Dim titleLabel As Global.System.Web.UI.WebControls.Label
        Dim literal2 As Global.System.Web.UI.LiteralControl
        Dim titleBox As Global.System.Web.UI.WebControls.TextBox
        Dim literal3 As Global.System.Web.UI.LiteralControl
        Dim permalinkDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim literal4 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(literal1)
        titleLabel = __BuildControlLabel7()
        __parser.AddParsedSubObject(titleLabel)
        literal2 = __BuildControl__control192()
        __parser.AddParsedSubObject(literal2)
        titleBox = __BuildControlTitle_Field()
        __parser.AddParsedSubObject(titleBox)
        literal3 = __BuildControl__control193()
        __parser.AddParsedSubObject(literal3)
        permalinkDiv = __BuildControl__control194()
        __parser.AddParsedSubObject(permalinkDiv)
        literal4 = __BuildControl__control195()
        __parser.AddParsedSubObject(literal4)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56784, 921, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control196() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57705, 14, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control197() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57783, 58, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLabel5() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As New Global.System.Web.UI.WebControls.Label()
        Me.Label5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label5"
        __ctrl.Text = "Managed Account"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57841, 73, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control198() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57914, 24, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPasswordResetEnabled() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.PasswordResetEnabled = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordResetEnabled"
        __ctrl.AutoPostBack = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57938, 77, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control199() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(" Enabled for Resets&nbsp;&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58015, 31, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlHeartbeatEnabled() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.HeartbeatEnabled = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HeartbeatEnabled"
        __ctrl.AutoPostBack = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58046, 73, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control200() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(" Enabled for Heartbeat&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58119, 28, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPasswordResetHelp() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As New Global.System.Web.UI.WebControls.Image()
        Me.PasswordResetHelp = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordResetHelp"
        __ctrl.ImageUrl = "~/images/viewguide.png"
        __ctrl.ToolTip = ""
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58147, 112, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control201() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58259, 14, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPasswordResetDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordResetDiv = __ctrl
        __ctrl.ID = "PasswordResetDiv"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim literal1 As Global.System.Web.UI.LiteralControl = __BuildControl__control197()
        Dim accountLabel As Global.System.Web.UI.WebControls.Label
        Dim literal2 As Global.System.Web.UI.LiteralControl
        Dim resetCheckBox As Global.System.Web.UI.WebControls.CheckBox
        Dim literal3 As Global.System.Web.UI.LiteralControl
        Dim heartbeatCheckBox As Global.System.Web.UI.WebControls.CheckBox
        Dim literal4 As Global.System.Web.UI.LiteralControl
        Dim helpImage As Global.System.Web.UI.WebControls.Image
        Dim literal5 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(literal1)
        accountLabel = __BuildControlLabel5()
        __parser.AddParsedSubObject(accountLabel)
        literal2 = __BuildControl__control198()
        __parser.AddParsedSubObject(literal2)
        resetCheckBox = __BuildControlPasswordResetEnabled()
        __parser.AddParsedSubObject(resetCheckBox)
        literal3 = __BuildControl__control199()
        __parser.AddParsedSubObject(literal3)
        heartbeatCheckBox = __BuildControlHeartbeatEnabled()
        __parser.AddParsedSubObject(heartbeatCheckBox)
        literal4 = __BuildControl__control200()
        __parser.AddParsedSubObject(literal4)
        helpImage = __BuildControlPasswordResetHelp()
        __parser.AddParsedSubObject(helpImage)
        literal5 = __BuildControl__control201()
        __parser.AddParsedSubObject(literal5)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57719, 560, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control202() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58279, 16, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control203() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58357, 58, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLabel14() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As New Global.System.Web.UI.WebControls.Label()
        Me.Label14 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label14"
        __ctrl.Text = "Account Type"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58415, 71, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control204() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58555, 1, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlAccountType_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.AccountType_Required = __ctrl
        __ctrl.ID = "AccountType_Required"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim literal1 As Global.System.Web.UI.LiteralControl = __BuildControl__control204()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(literal1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58486, 77, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control205() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                <div style=""float: left;"">" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58563, 72, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlNodeImage() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As New Global.System.Web.UI.WebControls.Image()
        Me.NodeImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NodeImage"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58635, 82, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control206() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58717, 22, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlImageComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBox()
        Me.ImageComboBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ImageComboBox"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(414.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CausesValidation = False
        __ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        __ctrl.AllowCustomText = False
        __ctrl.MarkFirstMatch = False
        __ctrl.OnClientFocus = "OnClientFocus"
        __ctrl.OnClientItemsRequested = "onItemsRequested"
        __ctrl.OnClientDropDownClosing = "onDropDownClosing"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58739, 366, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control207() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                 </div>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59105, 39, True})
        Return __ctrl
    End Function
End Class
End Namespace
