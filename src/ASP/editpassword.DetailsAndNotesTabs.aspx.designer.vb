Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    '''<summary>
    '''Build Control PasswordDetailsPage.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordDetailsPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.PasswordDetailsPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordDetailsPage"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control190()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlTitleDiv()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control196()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlPasswordResetDiv()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control202()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlAccountTypeDiv()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control208()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlDomainHostDiv()
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control219()
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUserNameDiv()
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control225()
        __parser.AddParsedSubObject(__ctrl11)
        Dim __ctrl12 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlDescriptionDiv()
        __parser.AddParsedSubObject(__ctrl12)
        Dim __ctrl13 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control230()
        __parser.AddParsedSubObject(__ctrl13)
        Dim __ctrl14 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGenericField1Div()
        __parser.AddParsedSubObject(__ctrl14)
        Dim __ctrl15 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control256()
        __parser.AddParsedSubObject(__ctrl15)
        Dim __ctrl16 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGenericField2Div()
        __parser.AddParsedSubObject(__ctrl16)
        Dim __ctrl17 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control282()
        __parser.AddParsedSubObject(__ctrl17)
        Dim __ctrl18 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGenericField3Div()
        __parser.AddParsedSubObject(__ctrl18)
        Dim __ctrl19 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control308()
        __parser.AddParsedSubObject(__ctrl19)
        Dim __ctrl20 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGenericField4Div()
        __parser.AddParsedSubObject(__ctrl20)
        Dim __ctrl21 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control334()
        __parser.AddParsedSubObject(__ctrl21)
        Dim __ctrl22 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGenericField5Div()
        __parser.AddParsedSubObject(__ctrl22)
        Dim __ctrl23 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control360()
        __parser.AddParsedSubObject(__ctrl23)
        Dim __ctrl24 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGenericField6Div()
        __parser.AddParsedSubObject(__ctrl24)
        Dim __ctrl25 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control386()
        __parser.AddParsedSubObject(__ctrl25)
        Dim __ctrl26 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGenericField7Div()
        __parser.AddParsedSubObject(__ctrl26)
        Dim __ctrl27 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control412()
        __parser.AddParsedSubObject(__ctrl27)
        Dim __ctrl28 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGenericField8Div()
        __parser.AddParsedSubObject(__ctrl28)
        Dim __ctrl29 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control438()
        __parser.AddParsedSubObject(__ctrl29)
        Dim __ctrl30 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGenericField9Div()
        __parser.AddParsedSubObject(__ctrl30)
        Dim __ctrl31 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control464()
        __parser.AddParsedSubObject(__ctrl31)
        Dim __ctrl32 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGenericField10Div()
        __parser.AddParsedSubObject(__ctrl32)
        Dim __ctrl33 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control490()
        __parser.AddParsedSubObject(__ctrl33)
        Dim __ctrl34 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlURLDiv()
        __parser.AddParsedSubObject(__ctrl34)
        Dim __ctrl35 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control496()
        __parser.AddParsedSubObject(__ctrl35)
        Dim __ctrl36 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlExpiryDateDiv()
        __parser.AddParsedSubObject(__ctrl36)
        Dim __ctrl37 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control503()
        __parser.AddParsedSubObject(__ctrl37)
        Dim __ctrl38 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlExpiryDateUpdateLabel()
        __parser.AddParsedSubObject(__ctrl38)
        Dim __ctrl39 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control504()
        __parser.AddParsedSubObject(__ctrl39)
        Dim __ctrl40 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlline1()
        __parser.AddParsedSubObject(__ctrl40)
        Dim __ctrl41 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control505()
        __parser.AddParsedSubObject(__ctrl41)
        Dim __ctrl42 As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlPasswordPanel()
        __parser.AddParsedSubObject(__ctrl42)
        Dim __ctrl43 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control545()
        __parser.AddParsedSubObject(__ctrl43)
        Dim __ctrl44 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlline2()
        __parser.AddParsedSubObject(__ctrl44)
        Dim __ctrl45 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control546()
        __parser.AddParsedSubObject(__ctrl45)
        Dim __ctrl46 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlPasswordIconsDiv()
        __parser.AddParsedSubObject(__ctrl46)
        Dim __ctrl47 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control556()
        __parser.AddParsedSubObject(__ctrl47)
        Dim __ctrl48 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlbottomPositionDiv()
        __parser.AddParsedSubObject(__ctrl48)
        Dim __ctrl49 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control557()
        __parser.AddParsedSubObject(__ctrl49)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56583, 67178, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control558.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control558() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(ControlChars.NewLine & ControlChars.NewLine & "        <!-- End of Password Details Tab -->" & ControlChars.NewLine & ControlChars.NewLine & "        <!-- Beginning of Notes Tab (need background White and style settings so ajaxToolkit:PasswordStrength doesn't show cross tab. Also setting height above in javascript)-->" & ControlChars.NewLine & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123761, 239, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control559.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control559() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(ControlChars.NewLine & "            <div id=""NotesOuterDiv"" style=""padding-left: 12px; padding-right: 7px; float: left;"">" & ControlChars.NewLine & ControlChars.NewLine & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124118, 119, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control560.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control560() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(ControlChars.NewLine & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124297, 26, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control562.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control562() As Global.Telerik.Web.UI.EditorCssFile
        Dim __ctrl As Global.Telerik.Web.UI.EditorCssFile = New Global.Telerik.Web.UI.EditorCssFile()
        __ctrl.Value = "~/App_Themes/EditorContentArea.css"
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control561.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control561(ByVal __ctrl As Global.Telerik.Web.UI.EditorCssFileCollection)
        Dim EditorCssFile1 As Global.Telerik.Web.UI.EditorCssFile = Me.__BuildControl__control562()
        __ctrl.Add(EditorCssFile1)
    End Sub

    '''<summary>
    '''Build Control RadEditor1.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadEditor1() As Global.Telerik.Web.UI.RadEditor
        Dim __ctrl As Global.Telerik.Web.UI.RadEditor = New Global.Telerik.Web.UI.RadEditor()
        Me.RadEditor1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadEditor1"
        __ctrl.Skin = "Metro"
        __ctrl.ToolsFile = "~/App_Data/RadEditorToolbarSmall.xml"
        __ctrl.ToolbarMode = Global.Telerik.Web.UI.EditorToolbarMode.ShowOnFocus
        __ctrl.EditModes = Global.Telerik.Web.UI.EditModes.Design
        __ctrl.EnableResize = False
        __ctrl.Width = New System.Web.UI.WebControls.Unit(670.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.NewLineMode = CType(4, Global.Telerik.Web.UI.EditorNewLineModes)
        __ctrl.StripFormattingOnPaste = CType(128, Global.Telerik.Web.UI.EditorStripFormattingOptions)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute;")
        Me.__BuildControl__control561(__ctrl.CssFiles)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124323, 558, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control563.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control563() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(ControlChars.NewLine & ControlChars.NewLine & "                    <div style=""float: left; width: 225px;"">(Maximum length of 8000 characters)</div>" & ControlChars.NewLine & "                    <div style=""float: left;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124881, 153, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control564.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control564() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("* Required Field")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125097, 16, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control Notes_Required.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlNotes_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.Notes_Required = __ctrl
        __ctrl.ID = "Notes_Required"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control564()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125034, 86, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control565.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control565() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</div>" & ControlChars.NewLine & "                    " & ControlChars.NewLine & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125120, 46, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control NotesDiv.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlNotesDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.NotesDiv = __ctrl
        __ctrl.ID = "NotesDiv"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 7px;")
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control560()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadEditor = Me.__BuildControlRadEditor1()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control563()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlNotes_Required()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control565()
        __parser.AddParsedSubObject(__ctrl5)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124237, 935, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control566.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control566() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(ControlChars.NewLine & ControlChars.NewLine & "            </div>" & ControlChars.NewLine & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125172, 32, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control NotesPage.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlNotesPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.NotesPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NotesPage"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; background-color: White; z-index: 100;")
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control559()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlNotesDiv()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control566()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124000, 1226, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control567.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control567() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(ControlChars.NewLine & ControlChars.NewLine & "        <!-- End of Notes Tab -->  " & ControlChars.NewLine & ControlChars.NewLine & "        <!-- Beginning of Security Tab (need background White and style settings so ajaxToolkit:PasswordStrength doesn't show cross tab. Also setting height above in javascript)-->" & ControlChars.NewLine & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125226, 233, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control568.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control568() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(ControlChars.NewLine & "             <div id=""SecurityDiv"" style=""padding-left: 12px; padding-right: 7px; padding-top: 5px;"">" & ControlChars.NewLine & ControlChars.NewLine & "                <fieldset style=""width: 645px;"">" & ControlChars.NewLine & "                    <legend>Password Security Settings</legend>" & ControlChars.NewLine & "                    <div style=""padding: 5px;"">" & ControlChars.NewLine & "                        <table style=""border: 0px; padding: 0px;"">" & ControlChars.NewLine & "                         <tr>" & ControlChars.NewLine & "                             <td>Password Requires Check Out</td>" & ControlChars.NewLine & "                             <td>&nbsp;&nbsp;</td>" & ControlChars.NewLine & "                             <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125580, 522, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control RequiresCheckOut.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiresCheckOut() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.RequiresCheckOut = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiresCheckOut"
        __ctrl.AutoPostBack = False
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "float: left;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126102, 95, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control569.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control569() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</td>" & ControlChars.NewLine & "                         </tr>" & ControlChars.NewLine & "                         <tr>" & ControlChars.NewLine & "                             <td>Change Password On Check In</td>" & ControlChars.NewLine & "                             <td>&nbsp;&nbsp;</td>" & ControlChars.NewLine & "                             <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126197, 222, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control ChangeOnCheckin.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlChangeOnCheckin() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.ChangeOnCheckin = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ChangeOnCheckin"
        __ctrl.AutoPostBack = False
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "float: left;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126419, 94, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control570.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control570() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</td>" & ControlChars.NewLine & "                         </tr>" & ControlChars.NewLine & "                         <tr>" & ControlChars.NewLine & "                             <td style=""vertical-align: top;"">Check In Automatically</td>" & ControlChars.NewLine & "                             <td>&nbsp;&nbsp;</td>" & ControlChars.NewLine & "                             <td style=""vertical-align: top;"">" & ControlChars.NewLine & "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126513, 310, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control572.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control572() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "00"
        __ctrl.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127058, 48, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control573.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control573() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "01"
        __ctrl.Value = "01"
        __ctrl.Selected = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127152, 64, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control574.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control574() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "02"
        __ctrl.Value = "02"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127262, 48, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control575.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control575() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "03"
        __ctrl.Value = "03"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127356, 48, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control576.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control576() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "04"
        __ctrl.Value = "04"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127450, 48, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control577.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control577() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "05"
        __ctrl.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127544, 48, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control578.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control578() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "06"
        __ctrl.Value = "06"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127638, 48, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control579.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control579() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "07"
        __ctrl.Value = "07"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127732, 48, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control580.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control580() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "08"
        __ctrl.Value = "08"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127826, 48, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control581.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control581() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "09"
        __ctrl.Value = "09"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127920, 48, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Build Control __control582.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control582() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "10"
        __ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 128014, 48, False})
        Return __ctrl
    End Function

End Class
End Namespace
