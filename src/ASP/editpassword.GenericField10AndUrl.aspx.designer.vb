Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    '''<summary>
    '''__BuildControlGenericField10PasswordDiv builds the control GenericField10PasswordDiv.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField10PasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Me.GenericField10PasswordDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ctrl = Me.GenericField10PasswordDiv
        ctrl.ID = "GenericField10PasswordDiv"
        Dim __ctrl As System.Web.UI.Control
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control474()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlGenericField10Password()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control475()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlCopyClipboard12()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control476()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlGenericField10VisibilityButton()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control477()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlGenericField10GeneratePasswordButton()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control478()
        __parser.AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110164, 2153, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control479() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & _
            vbCrLf & "                            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112317, 88, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control480() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & "                                "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112454, 34, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField10Select builds the control GenericField10Select.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField10Select() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        Me.GenericField10Select = New Global.Telerik.Web.UI.RadComboBox
        ctrl = Me.GenericField10Select
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10Select"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(414, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = True
        ctrl.OnClientFocus = "OnClientFocus"
        ctrl.OnClientItemsRequested = "onItemsRequested"
        ctrl.OnClientDropDownClosing = "onDropDownClosing"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112488, 437, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control481() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & "                            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112925, 30, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField10SelectDiv builds the control GenericField10SelectDiv.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField10SelectDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Me.GenericField10SelectDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ctrl = Me.GenericField10SelectDiv
        ctrl.ID = "GenericField10SelectDiv"
        Dim __ctrl As System.Web.UI.Control
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control480()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlGenericField10Select()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control481()
        __parser.AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112405, 556, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control482() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & _
            vbCrLf & "                            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112961, 90, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control483() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & "                                "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113099, 34, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField10Radio builds the control GenericField10Radio.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField10Radio() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        Me.GenericField10Radio = New Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = Me.GenericField10Radio
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10Radio"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.RepeatLayout = Global.System.Web.UI.WebControls.RepeatLayout.Flow
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113133, 178, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control484() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & "                            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113311, 30, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField10RadioDiv builds the control GenericField10RadioDiv.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField10RadioDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Me.GenericField10RadioDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ctrl = Me.GenericField10RadioDiv
        ctrl.ID = "GenericField10RadioDiv"
        Dim __ctrl As System.Web.UI.Control
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control483()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlGenericField10Radio()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control484()
        __parser.AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113051, 296, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control485() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & _
            vbCrLf & "                            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113347, 88, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control486() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & "                                "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113504, 34, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control487 sets up the date input of GenericField10Date.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control487(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)

        __ctrl.ID = "GenericField10DateDateInput"

    End Sub

    '''<summary>
    '''__BuildControlGenericField10Date builds the control GenericField10Date.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField10Date() As Global.Telerik.Web.UI.RadDatePicker
        Dim ctrl As Global.Telerik.Web.UI.RadDatePicker
        Me.GenericField10Date = New Global.Telerik.Web.UI.RadDatePicker
        ctrl = Me.GenericField10Date
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10Date"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(440, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Skin = "Metro"
        Me.__BuildControl__control487(ctrl.DateInput)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113538, 288, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control488() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & "                            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113826, 30, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField10DateDiv builds the control GenericField10DateDiv.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField10DateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Me.GenericField10DateDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ctrl = Me.GenericField10DateDiv
        ctrl.ID = "GenericField10DateDiv"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 440px;")
        Dim __ctrl As System.Web.UI.Control
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control486()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlGenericField10Date()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control488()
        __parser.AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113435, 427, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control489() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & "                        </td>" & _
            vbCrLf & "                    </tr>" & _
            vbCrLf & "                </table>" & _
            vbCrLf & "            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113862, 98, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField10Div builds the control GenericField10Div.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField10Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Me.GenericField10Div = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ctrl = Me.GenericField10Div
        ctrl.ID = "GenericField10Div"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
        Dim __ctrl As System.Web.UI.Control
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control465()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlGenericField10Label()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlGenericField10_Required()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control467()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlGenericField10TextDiv()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control470()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlGenericField10FreeTextDiv()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control473()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlGenericField10PasswordDiv()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control479()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlGenericField10SelectDiv()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control482()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlGenericField10RadioDiv()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control485()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlGenericField10DateDiv()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control489()
        __parser.AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108865, 5101, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control490() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl

        ctrl.Text = "       " & vbCrLf & vbCrLf & "            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113966, 23, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control491() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & "                <div style=""float: left; width: 140px;"">"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114043, 58, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLabel16 builds the control Label16.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel16() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        Me.Label16 = New Global.System.Web.UI.WebControls.Label
        ctrl = Me.Label16
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label16"
        ctrl.Text = "URL"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114101, 62, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control492() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl

        ctrl.Text = "*"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114224, 1, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlURL_Required builds the control URL_Required.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlURL_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Me.URL_Required = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        ctrl = Me.URL_Required
        ctrl.ID = "URL_Required"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim __ctrl As System.Web.UI.Control
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control492()
        __parser.AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114163, 69, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control493() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl

        ctrl.Text = "</div>" & _
            vbCrLf & "                <div style=""float: left;"">"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114232, 50, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlURL builds the control URL.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlURL() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        Me.URL = New Global.System.Web.UI.WebControls.TextBox
        ctrl = Me.URL
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URL"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxLength = 1000

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114282, 82, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control494() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl

        ctrl.Text = "</div>" & _
            vbCrLf & "                "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114364, 24, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLaunchURLImage builds the control LaunchURLImage.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLaunchURLImage() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton
        Me.LaunchURLImage = New Global.System.Web.UI.WebControls.ImageButton
        ctrl = Me.LaunchURLImage
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LaunchURLImage"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "/images/black-internet-16.png"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle; margin-left: 5px;")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114388, 179, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control495() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & "            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114567, 14, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlURLDiv builds the control URLDiv.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlURLDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Me.URLDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ctrl = Me.URLDiv
        ctrl.ID = "URLDiv"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim __ctrl As System.Web.UI.Control
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control491()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlLabel16()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlURL_Required()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control493()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlURL()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control494()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlLaunchURLImage()
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control495()
        __parser.AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113989, 598, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control496() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & vbCrLf & "            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114587, 16, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control497() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & "                <div style=""float: left; width: 140px;"">"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114664, 58, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLabel18 builds the control Label18.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel18() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        Me.Label18 = New Global.System.Web.UI.WebControls.Label
        ctrl = Me.Label18
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label18"
        ctrl.Text = "Expiry Date"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114722, 70, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control498() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl

        ctrl.Text = "*"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114860, 1, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlExpiryDate_Required builds the control ExpiryDate_Required.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlExpiryDate_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Me.ExpiryDate_Required = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        ctrl = Me.ExpiryDate_Required
        ctrl.ID = "ExpiryDate_Required"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim __ctrl As System.Web.UI.Control
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control498()
        __parser.AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114792, 76, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control499() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl

        ctrl.Text = "</div>" & _
            vbCrLf & "                <div style=""float: left; width: 440px;"">"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114868, 64, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control500 sets up the date input DateInput1.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control500(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)

        __ctrl.ID = "DateInput1"

    End Sub

End Class
End Namespace
