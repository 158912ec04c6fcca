Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    <DebuggerNonUserCode()>
    Private Function __BuildControlStrengthStatus() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.StrengthStatus = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "StrengthStatus"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__BuildControl__control540)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121716, 80, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control541() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</div>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121796, 6, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlStrengthHelpLabel() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.StrengthHelpLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "StrengthHelpLabel"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121802, 61, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control542() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121863, 18, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlBadPasswordLabel() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.BadPasswordLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BadPasswordLabel"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121881, 60, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control543() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121941, 14, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlStrengthStatusDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.StrengthStatusDiv = __ctrl
        __ctrl.ID = "StrengthStatusDiv"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "color: #f08500; float: left; position: relative; width: 630px;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__BuildControl__control539)
        __parser.AddParsedSubObject(__BuildControlStrengthStatus)
        __parser.AddParsedSubObject(__BuildControl__control541)
        __parser.AddParsedSubObject(__BuildControlStrengthHelpLabel)
        __parser.AddParsedSubObject(__BuildControl__control542)
        __parser.AddParsedSubObject(__BuildControlBadPasswordLabel)
        __parser.AddParsedSubObject(__BuildControl__control543)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121542, 419, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control544() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121961, 16, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel
        Me.PasswordPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordPanel"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__BuildControl__control506)
        __parser.AddParsedSubObject(__BuildControlPasswordGeneratorDiv)
        __parser.AddParsedSubObject(__BuildControl__control510)
        __parser.AddParsedSubObject(__BuildControlPasswordDiv)
        __parser.AddParsedSubObject(__BuildControl__control520)
        __parser.AddParsedSubObject(__BuildControlConfirmPasswordDiv)
        __parser.AddParsedSubObject(__BuildControl__control525)
        __parser.AddParsedSubObject(__BuildControlBadPasswordDiv)
        __parser.AddParsedSubObject(__BuildControl__control529)
        __parser.AddParsedSubObject(__BuildControlPasswordStrengthDiv)
        __parser.AddParsedSubObject(__BuildControl__control534)
        __parser.AddParsedSubObject(__BuildControlPasswordComplianceStrengthDiv)
        __parser.AddParsedSubObject(__BuildControl__control538)
        __parser.AddParsedSubObject(__BuildControlStrengthStatusDiv)
        __parser.AddParsedSubObject(__BuildControl__control544)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115884, 6116, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control545() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122000, 16, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlline2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.line2 = __ctrl
        __ctrl.ID = "line2"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "line")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; width: 610px; position: relative; margin-top: 10px; margin-bottom: 15px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122016, 144, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control546() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122160, 16, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control547() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div style=""float: left;"">" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122259, 66, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage1() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        Me.Image1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image1"
        __ctrl.ImageUrl = "~/images/black-upgrade-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("CausesValidation", "false")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -5px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122325, 155, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control548() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122480, 22, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlResetTasksLabel() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.ResetTasksLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ResetTasksLabel"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122502, 59, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control549() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122561, 24, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAddViaDiscoveryImage() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        Me.AddViaDiscoveryImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AddViaDiscoveryImage"
        __ctrl.ImageUrl = "~/images/enabled.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("CausesValidation", "false")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 20px; margin-top: -5px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122585, 180, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control550() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122765, 22, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel9() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label9 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label9"
        __ctrl.Text = "Added via Discovery"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122787, 77, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control551() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122864, 24, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlComplianceMandatoryImage() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        Me.ComplianceMandatoryImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ComplianceMandatoryImage"
        __ctrl.ImageUrl = "~/images/enabled.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("CausesValidation", "false")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 20px; margin-top: -5px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122888, 184, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control552() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123072, 22, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel13() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label13 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label13"
        __ctrl.Text = "Compliance Mandatory"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123094, 79, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control553() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123173, 24, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPreventBadPasswordUseImage() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        Me.PreventBadPasswordUseImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PreventBadPasswordUseImage"
        __ctrl.ImageUrl = "~/images/enabled.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("CausesValidation", "false")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 20px; margin-top: -5px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123197, 186, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control554() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123383, 22, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel3() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label3"
        __ctrl.Text = "Prevent Bad Password"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123405, 78, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control555() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                </div>         " & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123483, 47, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordIconsDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordIconsDiv = __ctrl
        __ctrl.ID = "PasswordIconsDiv"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; position: relative;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__BuildControl__control547)
        __parser.AddParsedSubObject(__BuildControlImage1)
        __parser.AddParsedSubObject(__BuildControl__control548)
        __parser.AddParsedSubObject(__BuildControlResetTasksLabel)
        __parser.AddParsedSubObject(__BuildControl__control549)
        __parser.AddParsedSubObject(__BuildControlAddViaDiscoveryImage)
        __parser.AddParsedSubObject(__BuildControl__control550)
        __parser.AddParsedSubObject(__BuildControlLabel9)
        __parser.AddParsedSubObject(__BuildControl__control551)
        __parser.AddParsedSubObject(__BuildControlComplianceMandatoryImage)
        __parser.AddParsedSubObject(__BuildControl__control552)
        __parser.AddParsedSubObject(__BuildControlLabel13)
        __parser.AddParsedSubObject(__BuildControl__control553)
        __parser.AddParsedSubObject(__BuildControlPreventBadPasswordUseImage)
        __parser.AddParsedSubObject(__BuildControl__control554)
        __parser.AddParsedSubObject(__BuildControlLabel3)
        __parser.AddParsedSubObject(__BuildControl__control555)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122176, 1360, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control556() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            </div>" & vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123536, 38, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbottomPositionDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.bottomPositionDiv = __ctrl
        __ctrl.ID = "bottomPositionDiv"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 1px; float: left; width: 510px; position: relative; margin-top: 10px; margin-bottom: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123574, 155, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control557() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123729, 10, True})
        Return __ctrl
    End Function

End Class
End Namespace
