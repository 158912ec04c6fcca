Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8Div() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        GenericField8Div = ctrl
        ctrl.ID = "GenericField8Div"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
        Dim literal As LiteralControl = __BuildControl__control413()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        parser.AddParsedSubObject(__BuildControlGenericField8Label())
        parser.AddParsedSubObject(__BuildControlGenericField8_Required())
        parser.AddParsedSubObject(__BuildControl__control415())
        parser.AddParsedSubObject(__BuildControlGenericField8TextDiv())
        parser.AddParsedSubObject(__BuildControl__control418())
        parser.AddParsedSubObject(__BuildControlGenericField8FreeTextDiv())
        parser.AddParsedSubObject(__BuildControl__control421())
        parser.AddParsedSubObject(__BuildControlGenericField8PasswordDiv())
        parser.AddParsedSubObject(__BuildControl__control427())
        parser.AddParsedSubObject(__BuildControlGenericField8SelectDiv())
        parser.AddParsedSubObject(__BuildControl__control430())
        parser.AddParsedSubObject(__BuildControlGenericField8RadioDiv())
        parser.AddParsedSubObject(__BuildControl__control433())
        parser.AddParsedSubObject(__BuildControlGenericField8DateDiv())
        parser.AddParsedSubObject(__BuildControl__control437())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 98633, 5100, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control438() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103733, 16, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control439() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top; width: 140px;"">" & vbCrLf & "                            <div style=""width: 140px;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103820, 272, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Label() As Label
        Dim ctrl As New Label()
        GenericField9Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9Label"
        ctrl.Text = "Generic Field 9"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104092, 85, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control440() As LiteralControl
        Dim ctrl As New LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104248, 1, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9_Required() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("span")
        GenericField9_Required = ctrl
        ctrl.ID = "GenericField9_Required"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim literal As LiteralControl = __BuildControl__control440()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104177, 79, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control441() As LiteralControl
        Dim ctrl As New LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104256, 175, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control442() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104477, 34, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9() As TextBox
        Dim ctrl As New TextBox()
        GenericField9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9"
        ctrl.Width = New Unit(410.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104511, 75, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control443() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104586, 30, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9TextDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        GenericField9TextDiv = ctrl
        ctrl.ID = "GenericField9TextDiv"
        Dim literal As LiteralControl = __BuildControl__control442()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        parser.AddParsedSubObject(__BuildControlGenericField9())
        parser.AddParsedSubObject(__BuildControl__control443())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104431, 191, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control444() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104622, 86, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control445() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104758, 34, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9FreeText() As TextBox
        Dim ctrl As New TextBox()
        GenericField9FreeText = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9FreeText"
        ctrl.Width = New Unit(408.0R, UnitType.Pixel)
        ctrl.Height = New Unit(75.0R, UnitType.Pixel)
        ctrl.TextMode = TextBoxMode.MultiLine
        ctrl.Rows = 5
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104792, 127, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control446() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104919, 30, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9FreeTextDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        GenericField9FreeTextDiv = ctrl
        ctrl.ID = "GenericField9FreeTextDiv"
        Dim literal As LiteralControl = __BuildControl__control445()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        parser.AddParsedSubObject(__BuildControlGenericField9FreeText())
        parser.AddParsedSubObject(__BuildControl__control446())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104708, 247, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control447() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104955, 85, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control448() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 290px;"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105090, 240, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Password() As TextBox
        Dim ctrl As New TextBox()
        GenericField9Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9Password"
        ctrl.Width = New Unit(410.0R, UnitType.Pixel)
        ctrl.TextMode = TextBoxMode.Password
        ctrl.CssClass = "floatLeft"
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105330, 171, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control449() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105501, 372, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard11() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        CopyClipboard11 = ctrl
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "multiple")
        ctrl.ID = "CopyClipboard11"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("passwordvalue", "")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("clipValue", "")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("commandargument", "GenericField9Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105873, 245, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control450() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106118, 188, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9VisibilityButton() As ImageButton
        Dim ctrl As New ImageButton()
        GenericField9VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9VisibilityButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ctrl.TabIndex = 101
        ctrl.CausesValidation = False
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106306, 229, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control451() As LiteralControl
        Dim ctrl As New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106535, 140, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9GeneratePasswordButton() As ImageButton
        Dim ctrl As New ImageButton()
        GenericField9GeneratePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9GeneratePasswordButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ToolTip = "Click to generate a new password"
        ctrl.TabIndex = 101
        ctrl.CausesValidation = False
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106675, 225, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control452() As LiteralControl
        Dim ctrl As New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106900, 282, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9PasswordDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        GenericField9PasswordDiv = ctrl
        ctrl.ID = "GenericField9PasswordDiv"
        Dim literal As LiteralControl = __BuildControl__control448()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        parser.AddParsedSubObject(__BuildControlGenericField9Password())
        parser.AddParsedSubObject(__BuildControl__control449())
        parser.AddParsedSubObject(__BuildControlCopyClipboard11())
        parser.AddParsedSubObject(__BuildControl__control450())
        parser.AddParsedSubObject(__BuildControlGenericField9VisibilityButton())
        parser.AddParsedSubObject(__BuildControl__control451())
        parser.AddParsedSubObject(__BuildControlGenericField9GeneratePasswordButton())
        parser.AddParsedSubObject(__BuildControl__control452())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105040, 2148, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control453() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107188, 88, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control454() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107324, 34, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Select() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        GenericField9Select = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9Select"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Unit(414.0R, UnitType.Pixel)
        ctrl.MaxHeight = New Unit(220.0R, UnitType.Pixel)
        ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = False
        ctrl.OnClientFocus = "OnClientFocus"
        ctrl.OnClientItemsRequested = "onItemsRequested"
        ctrl.OnClientDropDownClosing = "onDropDownClosing"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107358, 455, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control455() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107813, 30, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9SelectDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        GenericField9SelectDiv = ctrl
        ctrl.ID = "GenericField9SelectDiv"
        Dim literal As LiteralControl = __BuildControl__control454()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        parser.AddParsedSubObject(__BuildControlGenericField9Select())
        parser.AddParsedSubObject(__BuildControl__control455())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107276, 573, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control456() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107849, 90, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control457() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107986, 34, True})
        Return ctrl
    End Function

End Class
End Namespace
