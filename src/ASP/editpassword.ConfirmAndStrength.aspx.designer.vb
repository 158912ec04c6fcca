Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Me.PasswordDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl = Me.PasswordDiv

        Me.PasswordDiv.ID = "PasswordDiv"
        Me.PasswordDiv.Attributes("style") = "height: 30px;"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control511

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.Label

        __ctrl2 = Me.__BuildControlLabel17

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl3 = Me.__BuildControlPassword_Required

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.LiteralControl

        __ctrl4 = Me.__BuildControl__control513

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.WebControls.TextBox

        __ctrl5 = Me.__BuildControlPassword

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As System.Web.UI.LiteralControl

        __ctrl6 = Me.__BuildControl__control514

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl7 = Me.__BuildControlCopyClipboard

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As System.Web.UI.LiteralControl

        __ctrl8 = Me.__BuildControl__control515

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.WebControls.ImageButton

        __ctrl9 = Me.__BuildControlVisibilityButton

        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As System.Web.UI.LiteralControl

        __ctrl10 = Me.__BuildControl__control516

        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.WebControls.ImageButton

        __ctrl11 = Me.__BuildControlGeneratePasswordButton

        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As System.Web.UI.LiteralControl

        __ctrl12 = Me.__BuildControl__control517

        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As System.Web.UI.WebControls.ImageButton

        __ctrl13 = Me.__BuildControlSpellButton

        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As System.Web.UI.LiteralControl

        __ctrl14 = Me.__BuildControl__control518

        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As System.Web.UI.WebControls.ImageButton

        __ctrl15 = Me.__BuildControlCheckPasswordButton

        __parser.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As System.Web.UI.LiteralControl

        __ctrl16 = Me.__BuildControl__control519

        __parser.AddParsedSubObject(__ctrl16)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 116558, 2392, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control520() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 118950, 16, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control521() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                <div style=""float: left; width: 140px;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119032, 58, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel20() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        Me.Label20 = New Global.System.Web.UI.WebControls.Label

        __ctrl = Me.Label20

        Me.Label20.ApplyStyleSheetSkin(Me)
        Me.Label20.ID = "Label20"
        Me.Label20.Text = "Confirm Password"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119090, 75, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control522() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("*")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119238, 1, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlConfirmPassword_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Me.ConfirmPassword_Required = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        __ctrl = Me.ConfirmPassword_Required

        Me.ConfirmPassword_Required.ID = "ConfirmPassword_Required"
        Me.ConfirmPassword_Required.Attributes("class") = "requiredField"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control522

        __parser.AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119165, 81, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control523() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</div>" & ChrW(13) & ChrW(10) & "                <div style=""float: left;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119246, 50, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlConfirmPassword() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        Me.ConfirmPassword = New Global.System.Web.UI.WebControls.TextBox

        __ctrl = Me.ConfirmPassword

        Me.ConfirmPassword.ApplyStyleSheetSkin(Me)
        Me.ConfirmPassword.ID = "ConfirmPassword"
        Me.ConfirmPassword.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        Me.ConfirmPassword.Width = New Global.System.Web.UI.WebControls.Unit(410.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.ConfirmPassword.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        Me.ConfirmPassword.Attributes("autocomplete") = "off"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119296, 144, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control524() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</div>" & ChrW(13) & ChrW(10) & "            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119440, 20, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlConfirmPasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Me.ConfirmPasswordDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl = Me.ConfirmPasswordDiv

        Me.ConfirmPasswordDiv.ID = "ConfirmPasswordDiv"
        Me.ConfirmPasswordDiv.Attributes("style") = "height: 30px;"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control521

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.Label

        __ctrl2 = Me.__BuildControlLabel20

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl3 = Me.__BuildControlConfirmPassword_Required

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.LiteralControl

        __ctrl4 = Me.__BuildControl__control523

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.WebControls.TextBox

        __ctrl5 = Me.__BuildControlConfirmPassword

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As System.Web.UI.LiteralControl

        __ctrl6 = Me.__BuildControl__control524

        __parser.AddParsedSubObject(__ctrl6)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 118966, 500, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control525() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119466, 16, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control526() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                <div style=""float: left; width: 140px; height: 27px;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119586, 72, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel2() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        Me.Label2 = New Global.System.Web.UI.WebControls.Label

        __ctrl = Me.Label2

        Me.Label2.ApplyStyleSheetSkin(Me)
        Me.Label2.ID = "Label2"
        Me.Label2.Text = "Password Strength"
        Me.Label2.Height = New Global.System.Web.UI.WebControls.Unit(27.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119658, 87, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control527() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</div>" & ChrW(13) & ChrW(10) & "                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119745, 24, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlBadPasswordImage() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        Me.BadPasswordImage = New Global.System.Web.UI.WebControls.Image

        __ctrl = Me.BadPasswordImage

        Me.BadPasswordImage.ApplyStyleSheetSkin(Me)
        Me.BadPasswordImage.ID = "BadPasswordImage"
        Me.BadPasswordImage.ImageUrl = "/images/spacer.gif"
        Me.BadPasswordImage.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        Me.BadPasswordImage.Attributes("CausesValidation") = "false"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119769, 128, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control528() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119897, 14, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlBadPasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Me.BadPasswordDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl = Me.BadPasswordDiv

        Me.BadPasswordDiv.ID = "BadPasswordDiv"
        Me.BadPasswordDiv.Attributes("style") = "height: 27px; width: 270px; display: none; float: left;"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control526

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.Label

        __ctrl2 = Me.__BuildControlLabel2

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl

        __ctrl3 = Me.__BuildControl__control527

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.WebControls.Image

        __ctrl4 = Me.__BuildControlBadPasswordImage

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl

        __ctrl5 = Me.__BuildControl__control528

        __parser.AddParsedSubObject(__ctrl5)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119482, 435, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control529() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "            " & ChrW(13) & ChrW(10) & "            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119917, 28, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control530() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                <div style=""float: left; width: 140px; height: 27px;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120052, 72, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel1() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        Me.Label1 = New Global.System.Web.UI.WebControls.Label

        __ctrl = Me.Label1

        Me.Label1.ApplyStyleSheetSkin(Me)
        Me.Label1.ID = "Label1"
        Me.Label1.Text = "Password Strength"
        Me.Label1.Height = New Global.System.Web.UI.WebControls.Unit(27.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120124, 87, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control531() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</div>" & ChrW(13) & ChrW(10) & "                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120211, 24, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMainPasswordStrengthImage() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        Me.MainPasswordStrengthImage = New Global.System.Web.UI.WebControls.Image

        __ctrl = Me.MainPasswordStrengthImage

        Me.MainPasswordStrengthImage.ApplyStyleSheetSkin(Me)
        Me.MainPasswordStrengthImage.ID = "MainPasswordStrengthImage"
        Me.MainPasswordStrengthImage.ImageUrl = "~/images/pstrength0_l.png"
        Me.MainPasswordStrengthImage.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        Me.MainPasswordStrengthImage.Attributes("CausesValidation") = "false"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120235, 143, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control532() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120378, 18, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordStrength() As Global.AjaxControlToolkit.PasswordStrength
        Dim __ctrl As Global.AjaxControlToolkit.PasswordStrength

        Me.PasswordStrength = New Global.AjaxControlToolkit.PasswordStrength

        __ctrl = Me.PasswordStrength

        Me.PasswordStrength.ApplyStyleSheetSkin(Me)
        Me.PasswordStrength.ID = "PasswordStrength"
        Me.PasswordStrength.BehaviorID = "myPSBID"
        Me.PasswordStrength.DisplayPosition = Global.AjaxControlToolkit.DisplayPosition.AboveLeft
        Me.PasswordStrength.StrengthIndicatorType = Global.AjaxControlToolkit.StrengthIndicatorTypes.Text
        Me.PasswordStrength.HelpStatusLabelID = "StrengthHelpLabel"
        Me.PasswordStrength.PrefixText = New String(ChrW(160), 23)
        Me.PasswordStrength.TargetControlID = "Password"
        Me.PasswordStrength.TextStrengthDescriptionStyles = "passwordStrength1;passwordStrength2;passwordStrength3;passwordStrength4;passwordSt" & "rength5"
        Me.PasswordStrength.TextStrengthDescriptions = ";;;;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120396, 547, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control533() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120943, 14, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordStrengthDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Me.PasswordStrengthDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl = Me.PasswordStrengthDiv

        Me.PasswordStrengthDiv.ID = "PasswordStrengthDiv"
        Me.PasswordStrengthDiv.Attributes("style") = "height: 27px; width: 270px; z-index: 10; float: left;"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control530

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.Label

        __ctrl2 = Me.__BuildControlLabel1

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl

        __ctrl3 = Me.__BuildControl__control531

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.WebControls.Image

        __ctrl4 = Me.__BuildControlMainPasswordStrengthImage

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl

        __ctrl5 = Me.__BuildControl__control532

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As AjaxControlToolkit.PasswordStrength

        __ctrl6 = Me.__BuildControlPasswordStrength

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl

        __ctrl7 = Me.__BuildControl__control533

        __parser.AddParsedSubObject(__ctrl7)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119945, 1018, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control534() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("            " & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120963, 28, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control535() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                <div style=""float: left; width: 130px; height: 27px;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121102, 72, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel12() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        Me.Label12 = New Global.System.Web.UI.WebControls.Label

        __ctrl = Me.Label12

        Me.Label12.ApplyStyleSheetSkin(Me)
        Me.Label12.ID = "Label12"
        Me.Label12.Text = "Compliance Strength"
        Me.Label12.Height = New Global.System.Web.UI.WebControls.Unit(27.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121174, 90, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control536() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</div>" & ChrW(13) & ChrW(10) & "                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121264, 24, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordComplianceStrengthImage() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        Me.PasswordComplianceStrengthImage = New Global.System.Web.UI.WebControls.Image

        __ctrl = Me.PasswordComplianceStrengthImage

        Me.PasswordComplianceStrengthImage.ApplyStyleSheetSkin(Me)
        Me.PasswordComplianceStrengthImage.ID = "PasswordComplianceStrengthImage"
        Me.PasswordComplianceStrengthImage.ImageUrl = "~/images/pstrength3_l.png"
        Me.PasswordComplianceStrengthImage.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        Me.PasswordComplianceStrengthImage.Attributes("CausesValidation") = "false"
        Me.PasswordComplianceStrengthImage.Attributes("style") = "float: left;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121288, 171, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control537() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("                         " & ChrW(13) & ChrW(10) & "            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121459, 39, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordComplianceStrengthDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Me.PasswordComplianceStrengthDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl = Me.PasswordComplianceStrengthDiv

        Me.PasswordComplianceStrengthDiv.ID = "PasswordComplianceStrengthDiv"
        Me.PasswordComplianceStrengthDiv.Attributes("style") = "height: 27px; float: left; padding-right: 20px;"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control535

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.Label

        __ctrl2 = Me.__BuildControlLabel12

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl

        __ctrl3 = Me.__BuildControl__control536

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.WebControls.Image

        __ctrl4 = Me.__BuildControlPasswordComplianceStrengthImage

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl

        __ctrl5 = Me.__BuildControl__control537

        __parser.AddParsedSubObject(__ctrl5)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120991, 513, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control538() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("   " & ChrW(13) & ChrW(10) & "                   " & ChrW(13) & ChrW(10) & "            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121504, 38, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control539() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                <div style=""color: #f08500; float: left;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121656, 60, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control540() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("Strength Status:&nbsp;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121762, 22, True})

        Return __ctrl

    End Function

End Class
End Namespace
