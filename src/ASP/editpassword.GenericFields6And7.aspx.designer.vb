Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGenericField6PasswordDiv() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.GenericField6PasswordDiv = __ctrl
        __ctrl.ID = "GenericField6PasswordDiv"
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control370()
        Dim __ctrl2 As TextBox
        Dim __ctrl3 As LiteralControl
        Dim __ctrl4 As HtmlGenericControl
        Dim __ctrl5 As LiteralControl
        Dim __ctrl6 As ImageButton
        Dim __ctrl7 As LiteralControl
        Dim __ctrl8 As ImageButton
        Dim __ctrl9 As LiteralControl
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlGenericField6Password()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control371()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControlCopyClipboard8()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control372()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = Me.__BuildControlGenericField6VisibilityButton()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = Me.__BuildControl__control373()
        __parser.AddParsedSubObject(__ctrl7)
        __ctrl8 = Me.__BuildControlGenericField6GeneratePasswordButton()
        __parser.AddParsedSubObject(__ctrl8)
        __ctrl9 = Me.__BuildControl__control374()
        __parser.AddParsedSubObject(__ctrl9)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 89694, 2147, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control375() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 91841, 88, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control376() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 91977, 34, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGenericField6Select() As Telerik.Web.UI.RadComboBox
        Dim __ctrl As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
        Me.GenericField6Select = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField6Select"
        __ctrl.Skin = "Metro"
        __ctrl.CausesValidation = False
        __ctrl.Width = New Unit(414.0R, UnitType.Pixel)
        __ctrl.MaxHeight = New Unit(220.0R, UnitType.Pixel)
        __ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
        __ctrl.AllowCustomText = False
        __ctrl.MarkFirstMatch = False
        __ctrl.OnClientFocus = "OnClientFocus"
        __ctrl.OnClientItemsRequested = "onItemsRequested"
        __ctrl.OnClientDropDownClosing = "onDropDownClosing"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 92011, 455, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control377() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 92466, 30, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGenericField6SelectDiv() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.GenericField6SelectDiv = __ctrl
        __ctrl.ID = "GenericField6SelectDiv"
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control376()
        Dim __ctrl2 As Telerik.Web.UI.RadComboBox
        Dim __ctrl3 As LiteralControl
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlGenericField6Select()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control377()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 91929, 573, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control378() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 92502, 90, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control379() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 92639, 34, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGenericField6Radio() As RadioButtonList
        Dim __ctrl As RadioButtonList = New RadioButtonList()
        Me.GenericField6Radio = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField6Radio"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        __ctrl.RepeatLayout = RepeatLayout.Flow
        __ctrl.Width = New Unit(410.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 92673, 177, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control380() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 92850, 30, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGenericField6RadioDiv() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.GenericField6RadioDiv = __ctrl
        __ctrl.ID = "GenericField6RadioDiv"
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control379()
        Dim __ctrl2 As RadioButtonList
        Dim __ctrl3 As LiteralControl
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlGenericField6Radio()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control380()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 92592, 294, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control381() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 92886, 88, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control382() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93042, 34, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control383(ByVal __ctrl As Telerik.Web.UI.RadDateInput)
        __ctrl.ID = "GenericField6DateDateInput"
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGenericField6Date() As Telerik.Web.UI.RadDatePicker
        Dim __ctrl As Telerik.Web.UI.RadDatePicker = New Telerik.Web.UI.RadDatePicker()
        Me.GenericField6Date = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField6Date"
        CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        __ctrl.Width = New Unit(440.0R, UnitType.Pixel)
        __ctrl.Skin = "Metro"
        Me.__BuildControl__control383(__ctrl.DateInput)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93076, 286, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control384() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93362, 30, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGenericField6DateDiv() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.GenericField6DateDiv = __ctrl
        __ctrl.ID = "GenericField6DateDiv"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 440px;")
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control382()
        Dim __ctrl2 As Telerik.Web.UI.RadDatePicker
        Dim __ctrl3 As LiteralControl
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlGenericField6Date()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control384()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 92974, 424, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control385() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93398, 98, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGenericField6Div() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.GenericField6Div = __ctrl
        __ctrl.ID = "GenericField6Div"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control361()
        Dim __ctrl2 As LiteralControl
        Dim __ctrl3 As HtmlGenericControl
        Dim __ctrl4 As LiteralControl
        Dim __ctrl5 As HtmlGenericControl
        Dim __ctrl6 As LiteralControl
        Dim __ctrl7 As HtmlGenericControl
        Dim __ctrl8 As LiteralControl
        Dim __ctrl9 As Label
        Dim __ctrl10 As HtmlGenericControl
        Dim __ctrl11 As LiteralControl
        Dim __ctrl12 As HtmlGenericControl
        Dim __ctrl13 As LiteralControl
        Dim __ctrl14 As HtmlGenericControl
        Dim __ctrl15 As LiteralControl
        Dim __ctrl16 As HtmlGenericControl
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl9 = Me.__BuildControlGenericField6Label()
        __parser.AddParsedSubObject(__ctrl9)
        __ctrl10 = Me.__BuildControlGenericField6_Required()
        __parser.AddParsedSubObject(__ctrl10)
        __ctrl11 = Me.__BuildControl__control363()
        __parser.AddParsedSubObject(__ctrl11)
        __ctrl12 = Me.__BuildControlGenericField6TextDiv()
        __parser.AddParsedSubObject(__ctrl12)
        __ctrl13 = Me.__BuildControl__control366()
        __parser.AddParsedSubObject(__ctrl13)
        __ctrl14 = Me.__BuildControlGenericField6FreeTextDiv()
        __parser.AddParsedSubObject(__ctrl14)
        __ctrl15 = Me.__BuildControl__control369()
        __parser.AddParsedSubObject(__ctrl15)
        __ctrl16 = Me.__BuildControlGenericField6PasswordDiv()
        __parser.AddParsedSubObject(__ctrl16)
        __ctrl2 = Me.__BuildControl__control375()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControlGenericField6SelectDiv()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControl__control378()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControlGenericField6RadioDiv()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = Me.__BuildControl__control381()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = Me.__BuildControlGenericField6DateDiv()
        __parser.AddParsedSubObject(__ctrl7)
        __ctrl8 = Me.__BuildControl__control385()
        __parser.AddParsedSubObject(__ctrl8)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 88403, 5099, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control386() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93502, 16, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control387() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top; width: 140px;"">" & vbCrLf & "                            <div style=""width: 140px;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93589, 272, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGenericField7Label() As Label
        Dim __ctrl As Label = New Label()
        Me.GenericField7Label = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField7Label"
        __ctrl.Text = "Generic Field 7"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93861, 85, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control388() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94017, 1, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGenericField7_Required() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        Me.GenericField7_Required = __ctrl
        __ctrl.ID = "GenericField7_Required"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control388()
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93946, 79, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control389() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94025, 175, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control390() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94246, 34, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGenericField7() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.GenericField7 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField7"
        __ctrl.Width = New Unit(410.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94280, 75, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control391() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94355, 30, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGenericField7TextDiv() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.GenericField7TextDiv = __ctrl
        __ctrl.ID = "GenericField7TextDiv"
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control390()
        Dim __ctrl2 As TextBox
        Dim __ctrl3 As LiteralControl
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlGenericField7()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control391()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94200, 191, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control392() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94391, 86, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control393() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94527, 34, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGenericField7FreeText() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.GenericField7FreeText = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField7FreeText"
        __ctrl.Width = New Unit(408.0R, UnitType.Pixel)
        __ctrl.Height = New Unit(75.0R, UnitType.Pixel)
        __ctrl.TextMode = TextBoxMode.MultiLine
        __ctrl.Rows = 5
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94561, 127, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control394() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94688, 30, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGenericField7FreeTextDiv() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.GenericField7FreeTextDiv = __ctrl
        __ctrl.ID = "GenericField7FreeTextDiv"
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control393()
        Dim __ctrl2 As TextBox
        Dim __ctrl3 As LiteralControl
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlGenericField7FreeText()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control394()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94477, 247, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control395() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94724, 85, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control396() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 290px;"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94859, 240, True})
        Return __ctrl
    End Function

End Class
End Namespace
