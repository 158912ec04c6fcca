Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    '''<summary>
    '''Control __BuildControl__control228.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control228() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <div style=""float: left;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62637, 50, True})

        Return __ctrl
    End Function
    '''<summary>
    '''Description control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDescription() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.Description = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "Description"

        ctrl.Width = New System.Web.UI.WebControls.Unit(410, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxLength = 255

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 62687, 89, False})

        Return ctrl
    End Function
    '''<summary>
    '''Control __BuildControl__control229.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control229() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62776, 20, True})

        Return __ctrl
    End Function
    '''<summary>
    '''DescriptionDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDescriptionDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.DescriptionDiv = ctrl

        ctrl.ID = "DescriptionDiv"

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__BuildControl__control226())
        __parser.AddParsedSubObject(__BuildControlLabel10())
        __parser.AddParsedSubObject(__BuildControlDescription_Required())
        __parser.AddParsedSubObject(__BuildControl__control228())
        __parser.AddParsedSubObject(__BuildControlDescription())
        __parser.AddParsedSubObject(__BuildControl__control229())

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 62370, 432, False})

        Return ctrl
    End Function
    '''<summary>
    '''Control __BuildControl__control230.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control230() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62802, 14, True})

        Return __ctrl
    End Function
    '''<summary>
    '''Control __BuildControl__control231.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control231() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <td style=""vertical-align: top; width: 140px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <div style=""width: 140px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62887, 272, True})

        Return __ctrl
    End Function
    '''<summary>
    '''GenericField1Label control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.GenericField1Label = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "GenericField1Label"
        ctrl.Text = "Generic Field 1"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63159, 85, False})

        Return ctrl
    End Function
    '''<summary>
    '''Control __BuildControl__control232.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control232() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("*")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63315, 1, True})

        Return __ctrl
    End Function
    '''<summary>
    '''GenericField1_Required control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        Me.GenericField1_Required = ctrl

        ctrl.ID = "GenericField1_Required"

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__BuildControl__control232())

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63244, 79, False})

        Return ctrl
    End Function
    '''<summary>
    '''Control __BuildControl__control233.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control233() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Text Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63323, 175, True})

        Return __ctrl
    End Function
    '''<summary>
    '''Control __BuildControl__control234.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control234() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63544, 34, True})

        Return __ctrl
    End Function
    '''<summary>
    '''GenericField1 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField1 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "GenericField1"

        ctrl.Width = New System.Web.UI.WebControls.Unit(410, System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63578, 75, False})

        Return ctrl
    End Function
    '''<summary>
    '''Control __BuildControl__control235.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control235() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63653, 30, True})

        Return __ctrl
    End Function
    '''<summary>
    '''GenericField1TextDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1TextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField1TextDiv = ctrl

        ctrl.ID = "GenericField1TextDiv"

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__BuildControl__control234())
        __parser.AddParsedSubObject(__BuildControlGenericField1())
        __parser.AddParsedSubObject(__BuildControl__control235())

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63498, 191, False})

        Return ctrl
    End Function
    '''<summary>
    '''Control __BuildControl__control236.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control236() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Free Text Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63689, 86, True})

        Return __ctrl
    End Function
    '''<summary>
    '''Control __BuildControl__control237.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control237() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63825, 34, True})

        Return __ctrl
    End Function
    '''<summary>
    '''GenericField1FreeText control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1FreeText() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField1FreeText = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "GenericField1FreeText"

        ctrl.Width = New System.Web.UI.WebControls.Unit(408, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New System.Web.UI.WebControls.Unit(75, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        ctrl.Rows = 5

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63859, 127, False})

        Return ctrl
    End Function
    '''<summary>
    '''Control __BuildControl__control238.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control238() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63986, 30, True})

        Return __ctrl
    End Function
    '''<summary>
    '''GenericField1FreeTextDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1FreeTextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField1FreeTextDiv = ctrl

        ctrl.ID = "GenericField1FreeTextDiv"

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__BuildControl__control237())
        __parser.AddParsedSubObject(__BuildControlGenericField1FreeText())
        __parser.AddParsedSubObject(__BuildControl__control238())

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63775, 247, False})

        Return ctrl
    End Function
    '''<summary>
    '''Control __BuildControl__control239.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control239() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Password Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64022, 85, True})

        Return __ctrl
    End Function
    '''<summary>
    '''Control __BuildControl__control240.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control240() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <td style=""width: 290px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64157, 240, True})

        Return __ctrl
    End Function
    '''<summary>
    '''GenericField1Password control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1Password() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField1Password = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "GenericField1Password"

        ctrl.Width = New System.Web.UI.WebControls.Unit(410, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
        ctrl.CssClass = "floatLeft"
        ctrl.AutoCompleteType = System.Web.UI.WebControls.AutoCompleteType.Disabled

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 64397, 171, False})

        Return ctrl
    End Function
    '''<summary>
    '''Control __BuildControl__control241.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control241() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td valign=""top"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64568, 372, True})

        Return __ctrl
    End Function
    '''<summary>
    '''CopyClipboard3 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCopyClipboard3() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.CopyClipboard3 = ctrl

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "multiple")

        ctrl.ID = "CopyClipboard3"

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("passwordvalue", "")

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Copy to clipboard")

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("clipValue", "")

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("commandargument", "GenericField1Password¿Filler_So_Split_Works_In_Clipboard.min.js")

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 64940, 244, False})

        Return ctrl
    End Function
    '''<summary>
    '''Control __BuildControl__control242.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control242() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td valign=""top"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65184, 188, True})

        Return __ctrl
    End Function
    '''<summary>
    '''GenericField1VisibilityButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1VisibilityButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton
        ctrl = New Global.System.Web.UI.WebControls.ImageButton

        Me.GenericField1VisibilityButton = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "GenericField1VisibilityButton"

        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ctrl.TabIndex = CType(101, Short)
        ctrl.CausesValidation = False

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 65372, 229, False})

        Return ctrl
    End Function
    '''<summary>
    '''Control __BuildControl__control243.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control243() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td valign=""top"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65601, 140, True})

        Return __ctrl
    End Function
    '''<summary>
    '''GenericField1GeneratePasswordButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1GeneratePasswordButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton
        ctrl = New Global.System.Web.UI.WebControls.ImageButton

        Me.GenericField1GeneratePasswordButton = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "GenericField1GeneratePasswordButton"

        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ToolTip = "Click to generate a new password"
        ctrl.TabIndex = CType(101, Short)
        ctrl.CausesValidation = False

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 65741, 225, False})

        Return ctrl
    End Function
    '''<summary>
    '''Control __BuildControl__control244.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control244() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65966, 282, True})

        Return __ctrl
    End Function
    '''<summary>
    '''GenericField1PasswordDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1PasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField1PasswordDiv = ctrl

        ctrl.ID = "GenericField1PasswordDiv"

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__BuildControl__control240())
        __parser.AddParsedSubObject(__BuildControlGenericField1Password())
        __parser.AddParsedSubObject(__BuildControl__control241())
        __parser.AddParsedSubObject(__BuildControlCopyClipboard3())
        __parser.AddParsedSubObject(__BuildControl__control242())
        __parser.AddParsedSubObject(__BuildControlGenericField1VisibilityButton())
        __parser.AddParsedSubObject(__BuildControl__control243())
        __parser.AddParsedSubObject(__BuildControlGenericField1GeneratePasswordButton())
        __parser.AddParsedSubObject(__BuildControl__control244())

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 64107, 2147, False})

        Return ctrl
    End Function
    '''<summary>
    '''Control __BuildControl__control245.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control245() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Select List Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66254, 88, True})

        Return __ctrl
    End Function
    '''<summary>
    '''Control __BuildControl__control246.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control246() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66390, 34, True})

        Return __ctrl
    End Function
    '''<summary>
    '''GenericField1Select control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1Select() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.GenericField1Select = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "GenericField1Select"

        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New System.Web.UI.WebControls.Unit(414, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = False
        ctrl.OnClientFocus = "OnClientFocus"
        ctrl.OnClientItemsRequested = "onItemsRequested"
        ctrl.OnClientDropDownClosing = "onDropDownClosing"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 66424, 455, False})

        Return ctrl
    End Function
    '''<summary>
    '''Control __BuildControl__control247.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control247() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66879, 30, True})

        Return __ctrl
    End Function
    '''<summary>
    '''GenericField1SelectDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1SelectDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField1SelectDiv = ctrl

        ctrl.ID = "GenericField1SelectDiv"

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__BuildControl__control246())
        __parser.AddParsedSubObject(__BuildControlGenericField1Select())
        __parser.AddParsedSubObject(__BuildControl__control247())

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 66342, 573, False})

        Return ctrl
    End Function
    '''<summary>
    '''Control __BuildControl__control248.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control248() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Radio Buttons Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66915, 90, True})

        Return __ctrl
    End Function
    '''<summary>
    '''Control __BuildControl__control249.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control249() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67052, 34, True})

        Return __ctrl
    End Function

End Class
End Namespace
