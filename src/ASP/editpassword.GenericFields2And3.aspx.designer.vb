Imports System.Web

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    '''<summary>
    '''__BuildControlGenericField2PasswordDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField2PasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField2PasswordDiv = ctrl
        ctrl.ID = "GenericField2PasswordDiv"
        
        Dim __ctrl As System.Web.UI.Control

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        __ctrl = __BuildControl__control266()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControlGenericField2Password()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControl__control267()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControlCopyClipboard4()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControl__control268()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControlGenericField2VisibilityButton()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControl__control269()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControlGenericField2GeneratePasswordButton()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControl__control270()
        __parser.AddParsedSubObject(__ctrl)
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 69234, 2147, false)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control271() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Select List Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 71381, 88, true)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control272() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 71517, 34, true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField2Select control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField2Select() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenericField2Select = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2Select"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = false
        ctrl.Width = New System.Web.UI.WebControls.Unit(414, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        ctrl.AllowCustomText = false
        ctrl.MarkFirstMatch = false
        ctrl.OnClientFocus = "OnClientFocus"
        ctrl.OnClientItemsRequested = "onItemsRequested"
        ctrl.OnClientDropDownClosing = "onDropDownClosing"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 71551, 455, false)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control273() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 72006, 30, true)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField2SelectDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField2SelectDiv = ctrl
        ctrl.ID = "GenericField2SelectDiv"
        
        Dim __ctrl As System.Web.UI.Control

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        __ctrl = __BuildControl__control272()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControlGenericField2Select()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControl__control273()
        __parser.AddParsedSubObject(__ctrl)
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 71469, 573, false)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control274() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Radio Buttons Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 72042, 90, true)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control275() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 72179, 34, true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField2Radio control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField2Radio() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.GenericField2Radio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2Radio"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.RepeatLayout = Global.System.Web.UI.WebControls.RepeatLayout.Flow
        ctrl.Width = New System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 72213, 177, false)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control276() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 72390, 30, true)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField2RadioDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField2RadioDiv = ctrl
        ctrl.ID = "GenericField2RadioDiv"
        
        Dim __ctrl As System.Web.UI.Control

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        __ctrl = __BuildControl__control275()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControlGenericField2Radio()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControl__control276()
        __parser.AddParsedSubObject(__ctrl)
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 72132, 294, false)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control277() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Date Picker Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 72426, 88, true)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control278() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 72582, 34, true)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control279(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)
        __ctrl.ID = "GenericField2DateDateInput"
    End Sub

    '''<summary>
    '''__BuildControlGenericField2Date control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField2Date() As Global.Telerik.Web.UI.RadDatePicker
        Dim ctrl As Global.Telerik.Web.UI.RadDatePicker
        ctrl = New Global.Telerik.Web.UI.RadDatePicker()
        Me.GenericField2Date = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2Date"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ctrl.Width = New System.Web.UI.WebControls.Unit(440, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Skin = "Metro"
        Me.__BuildControl__control279(ctrl.DateInput)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 72616, 286, false)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control280() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 72902, 30, true)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField2DateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField2DateDiv = ctrl
        ctrl.ID = "GenericField2DateDiv"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 440px;")
        
        Dim __ctrl As System.Web.UI.Control

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control278()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControlGenericField2Date()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControl__control280()
        __parser.AddParsedSubObject(__ctrl)
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 72514, 424, false)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control281() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 72938, 98, true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField2Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField2Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField2Div = ctrl
        ctrl.ID = "GenericField2Div"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
        
        Dim __ctrl As System.Web.UI.Control

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control257()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControlGenericField2Label()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControlGenericField2_Required()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControl__control259()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControlGenericField2TextDiv()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControl__control262()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControlGenericField2FreeTextDiv()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControl__control265()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControlGenericField2PasswordDiv()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControl__control271()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControlGenericField2SelectDiv()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControl__control274()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControlGenericField2RadioDiv()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControl__control277()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControlGenericField2DateDiv()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControl__control281()
        __parser.AddParsedSubObject(__ctrl)
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 67943, 5099, false)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control282() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 73042, 16, true)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control283() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <td style=""vertical-align: top; width: 140px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <div style=""width: 140px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 73129, 272, true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField3Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField3Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label()
        Me.GenericField3Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3Label"
        ctrl.Text = "Generic Field 3"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 73401, 85, false)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control284() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        
        ctrl.Text = "*"
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 73557, 1, true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField3_Required control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField3_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.GenericField3_Required = ctrl
        ctrl.ID = "GenericField3_Required"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "requiredField")
        
        Dim __ctrl As System.Web.UI.Control

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control284()
        __parser.AddParsedSubObject(__ctrl)
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 73486, 79, false)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control285() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        
        ctrl.Text = "</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Text Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 73565, 175, true)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control286() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 73786, 34, true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField3() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3"
        ctrl.Width = New System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 73820, 75, false)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control287() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 73895, 30, true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField3TextDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField3TextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField3TextDiv = ctrl
        ctrl.ID = "GenericField3TextDiv"
        
        Dim __ctrl As System.Web.UI.Control

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control286()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControlGenericField3()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControl__control287()
        __parser.AddParsedSubObject(__ctrl)
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 73740, 191, false)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control288() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Free Text Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 73931, 86, true)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control289() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 74067, 34, true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField3FreeText control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField3FreeText() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField3FreeText = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3FreeText"
        ctrl.Width = New System.Web.UI.WebControls.Unit(408, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New System.Web.UI.WebControls.Unit(75, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        ctrl.Rows = 5
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 74101, 127, false)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control290() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 74228, 30, true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField3FreeTextDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField3FreeTextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField3FreeTextDiv = ctrl
        ctrl.ID = "GenericField3FreeTextDiv"
        
        Dim __ctrl As System.Web.UI.Control

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control289()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControlGenericField3FreeText()
        __parser.AddParsedSubObject(__ctrl)
        
        __ctrl = Me.__BuildControl__control290()
        __parser.AddParsedSubObject(__ctrl)
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 74017, 247, false)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control291() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Password Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 74264, 85, true)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control292() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <td style=""width: 290px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "
        
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 74399, 240, true)
        Return ctrl
    End Function

End Class
End Namespace
