Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField9Radio() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As System.Web.UI.WebControls.RadioButtonList

        ctrl = New System.Web.UI.WebControls.RadioButtonList
        Me.GenericField9Radio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9Radio"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.RepeatLayout = System.Web.UI.WebControls.RepeatLayout.Flow
        ctrl.Width = New System.Web.UI.WebControls.Unit(410.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108020, 177, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control458() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108197, 30, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField9RadioDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor

        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField9RadioDiv = ctrl
        ctrl.ID = "GenericField9RadioDiv"
        __parser = ctrl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = __BuildControl__control457
        __parser.AddParsedSubObject(__ctrl)

        Dim __ctrl1 As System.Web.UI.WebControls.RadioButtonList

        __ctrl1 = Me.__BuildControlGenericField9Radio
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.LiteralControl

        __ctrl2 = __BuildControl__control458
        __parser.AddParsedSubObject(__ctrl2)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107939, 294, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control459() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Date Picker Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108233, 88, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control460() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108389, 34, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control461(ByVal __ctrl As Telerik.Web.UI.RadDateInput)
        __ctrl.ID = "GenericField9DateDateInput"
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField9Date() As Telerik.Web.UI.RadDatePicker
        Dim ctrl As Telerik.Web.UI.RadDatePicker

        ctrl = New Telerik.Web.UI.RadDatePicker

        Me.GenericField9Date = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9Date"
        ctrl.Attributes("Style") = "vertical-align: middle;"
        ctrl.Width = New System.Web.UI.WebControls.Unit(440.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Skin = "Metro"
        __BuildControl__control461(ctrl.DateInput)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108423, 286, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control462() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108709, 30, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField9DateDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor

        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField9DateDiv = ctrl
        ctrl.ID = "GenericField9DateDiv"
        ctrl.Attributes("style") = "width: 440px;"
        __parser = ctrl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = __BuildControl__control460
        __parser.AddParsedSubObject(__ctrl)

        Dim __ctrl1 As Telerik.Web.UI.RadDatePicker

        __ctrl1 = Me.__BuildControlGenericField9Date
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.LiteralControl

        __ctrl2 = __BuildControl__control462
        __parser.AddParsedSubObject(__ctrl2)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108321, 424, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control463() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108745, 98, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField9Div() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor

        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField9Div = ctrl
        ctrl.ID = "GenericField9Div"
        ctrl.Attributes("style") = "padding-bottom: 5px;"
        __parser = ctrl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = __BuildControl__control439
        __parser.AddParsedSubObject(__ctrl)

        Dim __ctrl1 As System.Web.UI.WebControls.Label

        __ctrl1 = Me.__BuildControlGenericField9Label
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl2 = Me.__BuildControlGenericField9_Required
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl

        __ctrl3 = __BuildControl__control441
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl4 = Me.__BuildControlGenericField9TextDiv
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl

        __ctrl5 = __BuildControl__control444
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl6 = Me.__BuildControlGenericField9FreeTextDiv
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl

        __ctrl7 = __BuildControl__control447
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl8 = Me.__BuildControlGenericField9PasswordDiv
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.LiteralControl

        __ctrl9 = __BuildControl__control453
        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl10 = Me.__BuildControlGenericField9SelectDiv
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.LiteralControl

        __ctrl11 = __BuildControl__control456
        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl12 = Me.__BuildControlGenericField9RadioDiv
        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As System.Web.UI.LiteralControl

        __ctrl13 = __BuildControl__control459
        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl14 = Me.__BuildControlGenericField9DateDiv
        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As System.Web.UI.LiteralControl

        __ctrl15 = __BuildControl__control463
        __parser.AddParsedSubObject(__ctrl15)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103749, 5100, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control464() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108849, 16, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control465() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <td style=""vertical-align: top; width: 140px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                            <div style=""width: 140px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108937, 272, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField10Label() As System.Web.UI.WebControls.Label
        Dim ctrl As System.Web.UI.WebControls.Label

        ctrl = New System.Web.UI.WebControls.Label
        Me.GenericField10Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10Label"
        ctrl.Text = "Generic Field 10"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109209, 87, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control466() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl
        ctrl.Text = "*"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109368, 1, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField10_Required() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor

        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.GenericField10_Required = ctrl
        ctrl.ID = "GenericField10_Required"
        ctrl.Attributes("class") = "requiredField"
        __parser = ctrl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = __BuildControl__control466
        __parser.AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109296, 80, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control467() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl
        ctrl.Text = "</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                        <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Text Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109376, 175, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control468() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109598, 34, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField10() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox
        Me.GenericField10 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10"
        ctrl.Width = New System.Web.UI.WebControls.Unit(410.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109632, 76, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control469() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109708, 30, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField10TextDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor

        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField10TextDiv = ctrl
        ctrl.ID = "GenericField10TextDiv"
        __parser = ctrl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = __BuildControl__control468
        __parser.AddParsedSubObject(__ctrl)

        Dim __ctrl1 As System.Web.UI.WebControls.TextBox

        __ctrl1 = Me.__BuildControlGenericField10
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.LiteralControl

        __ctrl2 = __BuildControl__control469
        __parser.AddParsedSubObject(__ctrl2)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109551, 193, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control470() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Free Text Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109744, 86, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control471() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109881, 34, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField10FreeText() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox
        Me.GenericField10FreeText = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10FreeText"
        ctrl.Width = New System.Web.UI.WebControls.Unit(408.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New System.Web.UI.WebControls.Unit(75.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        ctrl.Rows = 5
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109915, 128, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control472() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110043, 30, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField10FreeTextDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor

        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField10FreeTextDiv = ctrl
        ctrl.ID = "GenericField10FreeTextDiv"
        __parser = ctrl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = __BuildControl__control471
        __parser.AddParsedSubObject(__ctrl)

        Dim __ctrl1 As System.Web.UI.WebControls.TextBox

        __ctrl1 = Me.__BuildControlGenericField10FreeText
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.LiteralControl

        __ctrl2 = __BuildControl__control472
        __parser.AddParsedSubObject(__ctrl2)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109830, 249, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control473() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Password Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110079, 85, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control474() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <td style=""width: 290px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                            "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110215, 240, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField10Password() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox
        Me.GenericField10Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10Password"
        ctrl.Width = New System.Web.UI.WebControls.Unit(410.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
        ctrl.CssClass = "floatLeft"
        ctrl.AutoCompleteType = System.Web.UI.WebControls.AutoCompleteType.Disabled
        ctrl.Attributes("autocomplete") = "off"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110455, 172, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control475() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                        <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td valign=""top"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                        "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110627, 372, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCopyClipboard12() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.CopyClipboard12 = ctrl
        ctrl.Attributes("class") = "multiple"
        ctrl.ID = "CopyClipboard12"
        ctrl.Attributes("passwordvalue") = ""
        ctrl.Attributes("title") = "Copy to clipboard"
        ctrl.Attributes("clipValue") = ""
        ctrl.Attributes("commandargument") = "GenericField10Password¿Filler_So_Split_Works_In_Clipboard.min.js"
        ctrl.Attributes("style") = "margin-left: 4px; margin-top: 2px;"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110999, 246, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control476() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                    <td valign=""top"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111245, 188, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField10VisibilityButton() As System.Web.UI.WebControls.ImageButton
        Dim ctrl As System.Web.UI.WebControls.ImageButton

        ctrl = New System.Web.UI.WebControls.ImageButton
        Me.GenericField10VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10VisibilityButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ctrl.TabIndex = CType(101, Short)
        ctrl.CausesValidation = False
        ctrl.Attributes("Style") = "margin-top: 2px; margin-left: 4px;"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111433, 230, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control477() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl
        ctrl.Text = "&nbsp;</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td valign=""top"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                        "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111663, 140, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField10GeneratePasswordButton() As System.Web.UI.WebControls.ImageButton
        Dim ctrl As System.Web.UI.WebControls.ImageButton

        ctrl = New System.Web.UI.WebControls.ImageButton
        Me.GenericField10GeneratePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10GeneratePasswordButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ToolTip = "Click to generate a new password"
        ctrl.TabIndex = CType(101, Short)
        ctrl.CausesValidation = False
        ctrl.Attributes("Style") = "margin-left: 5px;"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111803, 226, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control478() As System.Web.UI.LiteralControl

        Dim ctrl As System.Web.UI.LiteralControl

        ctrl = New System.Web.UI.LiteralControl
        ctrl.Text = "&nbsp;</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                            "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112029, 282, True})
        Return ctrl
    End Function

End Class
End Namespace
