Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    '''<summary>
    '''Control __BuildControl__control146.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control146() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()

        __ctrl.ControlID = "BadPasswordImage"

        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control147.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control147() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()

        __ctrl.ControlID = "StrengthStatus"

        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control144.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control144(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control145

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl2 = Me.__BuildControl__control146

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl3 = Me.__BuildControl__control147

        __ctrl.Add(__ctrl3)

    End Sub

    '''<summary>
    '''Control __BuildControl__control143.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control143() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()

        __ctrl.AjaxControlID = "Password"

        Me.__BuildControl__control144(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control150.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control150() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()

        __ctrl.ControlID = "SaveProgressImage"

        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control151.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control151() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()

        __ctrl.ControlID = "SaveButton"

        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control149.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control149(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control150

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl2 = Me.__BuildControl__control151

        __ctrl.Add(__ctrl2)

    End Sub

    '''<summary>
    '''Control __BuildControl__control148.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control148() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()

        __ctrl.AjaxControlID = "SaveButton"

        Me.__BuildControl__control149(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control154.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control154() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()

        __ctrl.ControlID = "SaveProgressImage"

        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control155.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control155() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()

        __ctrl.ControlID = "SaveButton2"

        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control153.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control153(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control154

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl2 = Me.__BuildControl__control155

        __ctrl.Add(__ctrl2)

    End Sub

    '''<summary>
    '''Control __BuildControl__control152.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control152() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()

        __ctrl.AjaxControlID = "SaveButton2"

        Me.__BuildControl__control153(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control158.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control158() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()

        __ctrl.ControlID = "CancelButton"

        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control157.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control157(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control158

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''Control __BuildControl__control156.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control156() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()

        __ctrl.AjaxControlID = "CancelButton"

        Me.__BuildControl__control157(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control161.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control161() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()

        __ctrl.ControlID = "bottomPositionDivx"

        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control160.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control160(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control161

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''Control __BuildControl__control159.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control159() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()

        __ctrl.AjaxControlID = "ImageComboBox"

        Me.__BuildControl__control160(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control164.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control164() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()

        __ctrl.ControlID = "ValidationScripts"

        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control165.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control165() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()

        __ctrl.ControlID = "Val_HourRadComboBox"

        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control166.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control166() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()

        __ctrl.ControlID = "Val_MinuteRadComboBox"

        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control163.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control163(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control164

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl2 = Me.__BuildControl__control165

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl3 = Me.__BuildControl__control166

        __ctrl.Add(__ctrl3)

    End Sub

    '''<summary>
    '''Control __BuildControl__control162.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control162() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()

        __ctrl.AjaxControlID = "ValidationScripts"

        Me.__BuildControl__control163(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control169.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control169() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()

        __ctrl.ControlID = "Scripts"

        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control168.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control168(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control169

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''Control __BuildControl__control167.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control167() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()

        __ctrl.AjaxControlID = "Scripts"

        Me.__BuildControl__control168(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control172.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control172() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()

        __ctrl.ControlID = "ResetNotification"

        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control171.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control171(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control172

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''Control __BuildControl__control170.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control170() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()

        __ctrl.AjaxControlID = "PasswordResetEnabled"

        Me.__BuildControl__control171(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control11.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control11(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl1 = Me.__BuildControl__control12

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl2 = Me.__BuildControl__control16

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl3 = Me.__BuildControl__control20

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl4 = Me.__BuildControl__control24

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl5 = Me.__BuildControl__control28

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl6 = Me.__BuildControl__control32

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl7 = Me.__BuildControl__control36

        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl8 = Me.__BuildControl__control40

        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl9 = Me.__BuildControl__control44

        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl10 = Me.__BuildControl__control48

        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl11 = Me.__BuildControl__control52

        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl12 = Me.__BuildControl__control56

        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl13 = Me.__BuildControl__control60

        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl14 = Me.__BuildControl__control64

        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl15 = Me.__BuildControl__control68

        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl16 = Me.__BuildControl__control72

        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl17 = Me.__BuildControl__control76

        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl18 = Me.__BuildControl__control80

        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl19 = Me.__BuildControl__control84

        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl20 = Me.__BuildControl__control88

        __ctrl.Add(__ctrl20)

        Dim __ctrl21 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl21 = Me.__BuildControl__control92

        __ctrl.Add(__ctrl21)

        Dim __ctrl22 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl22 = Me.__BuildControl__control95

        __ctrl.Add(__ctrl22)

        Dim __ctrl23 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl23 = Me.__BuildControl__control99

        __ctrl.Add(__ctrl23)

        Dim __ctrl24 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl24 = Me.__BuildControl__control103

        __ctrl.Add(__ctrl24)

        Dim __ctrl25 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl25 = Me.__BuildControl__control107

        __ctrl.Add(__ctrl25)

        Dim __ctrl26 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl26 = Me.__BuildControl__control111

        __ctrl.Add(__ctrl26)

        Dim __ctrl27 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl27 = Me.__BuildControl__control115

        __ctrl.Add(__ctrl27)

        Dim __ctrl28 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl28 = Me.__BuildControl__control119

        __ctrl.Add(__ctrl28)

        Dim __ctrl29 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl29 = Me.__BuildControl__control123

        __ctrl.Add(__ctrl29)

        Dim __ctrl30 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl30 = Me.__BuildControl__control127

        __ctrl.Add(__ctrl30)

        Dim __ctrl31 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl31 = Me.__BuildControl__control131

        __ctrl.Add(__ctrl31)

        Dim __ctrl32 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl32 = Me.__BuildControl__control135

        __ctrl.Add(__ctrl32)

        Dim __ctrl33 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl33 = Me.__BuildControl__control139

        __ctrl.Add(__ctrl33)

        Dim __ctrl34 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl34 = Me.__BuildControl__control143

        __ctrl.Add(__ctrl34)

        Dim __ctrl35 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl35 = Me.__BuildControl__control148

        __ctrl.Add(__ctrl35)

        Dim __ctrl36 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl36 = Me.__BuildControl__control152

        __ctrl.Add(__ctrl36)

        Dim __ctrl37 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl37 = Me.__BuildControl__control156

        __ctrl.Add(__ctrl37)

        Dim __ctrl38 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl38 = Me.__BuildControl__control159

        __ctrl.Add(__ctrl38)

        Dim __ctrl39 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl39 = Me.__BuildControl__control162

        __ctrl.Add(__ctrl39)

        Dim __ctrl40 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl40 = Me.__BuildControl__control167

        __ctrl.Add(__ctrl40)

        Dim __ctrl41 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl41 = Me.__BuildControl__control170

        __ctrl.Add(__ctrl41)

    End Sub

    '''<summary>
    '''Control RadAjaxManager1.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager

        Me.RadAjaxManager1 = New Global.Telerik.Web.UI.RadAjaxManager()

        Me.RadAjaxManager1.ApplyStyleSheetSkin(Me)

        Me.RadAjaxManager1.ID = "RadAjaxManager1"

        CType(Me.RadAjaxManager1, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")

        Me.__BuildControl__control11(Me.RadAjaxManager1.AjaxSettings)

        Me.__PageInspector_SetTraceData(Me.RadAjaxManager1, Nothing, &H942B, &H3F0C, False)
        Return Me.RadAjaxManager1

    End Function

    '''<summary>
    '''Control __BuildControl__control173.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control173() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     <div id=""outerPageContainer"" class=""outerPageContainer"" styl" & _
            "e=""overflow: auto !important;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, &HD337, &H6E, True)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control174.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control174() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <div id=""innerPageContainer"" class=""innerPageContainer"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            <div id=""paddingContainer"" class=""paddingContainer"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            <div class=""title"">")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, &HD3FB, &HA7, True)
        Return __ctrl

    End Function

    '''<summary>
    '''Control Image2.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image

        Me.Image2 = New Global.System.Web.UI.WebControls.Image()

        Me.Image2.ApplyStyleSheetSkin(Me)

        Me.Image2.ID = "Image2"

        Me.Image2.ImageUrl = "~/images/nav-osc.png"

        Me.Image2.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline

        Me.__PageInspector_SetTraceData(Me.Image2, Nothing, &HD4A2, &H5E, False)
        Return Me.Image2

    End Function

    '''<summary>
    '''Control __BuildControl__control175.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control175() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, &HD500, &H6, True)
        Return __ctrl

    End Function

    '''<summary>
    '''Control TitleLabel.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTitleLabel() As Global.System.Web.UI.WebControls.Label

        Me.TitleLabel = New Global.System.Web.UI.WebControls.Label()

        Me.TitleLabel.ApplyStyleSheetSkin(Me)

        Me.TitleLabel.ID = "TitleLabel"

        Me.TitleLabel.Text = "Edit Password"

        Me.__PageInspector_SetTraceData(Me.TitleLabel, Nothing, &HD506, &H4B, False)
        Return Me.TitleLabel

    End Function

    '''<summary>
    '''Control __BuildControl__control176.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control176() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</div> " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            <div class=""line"" style=""width: 200px;""></div>  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, &HD551, &H51, True)
        Return __ctrl

    End Function

    '''<summary>
    '''Control DescriptionText.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDescriptionText() As Global.System.Web.UI.WebControls.Label

        Me.DescriptionText = New Global.System.Web.UI.WebControls.Label()

        Me.DescriptionText.ApplyStyleSheetSkin(Me)

        Me.DescriptionText.ID = "DescriptionText"

        Me.DescriptionText.Text = "Please edit the password below, stored within the "

        Me.__PageInspector_SetTraceData(Me.DescriptionText, Nothing, &HD60E, &H75, False)
        Return Me.DescriptionText

    End Function

    '''<summary>
    '''Control TreePath.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTreePath() As Global.System.Web.UI.WebControls.Label

        Me.TreePath = New Global.System.Web.UI.WebControls.Label()

        Me.TreePath.ApplyStyleSheetSkin(Me)

        Me.TreePath.ID = "TreePath"

        Me.TreePath.Text = ""

        Me.__PageInspector_SetTraceData(Me.TreePath, Nothing, &HD6EB, &H3C, False)
        Return Me.TreePath

    End Function

    '''<summary>
    '''Control RadCodeBlock2.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadCodeBlock2() As Global.Telerik.Web.UI.RadCodeBlock

        Me.RadCodeBlock2 = New Global.Telerik.Web.UI.RadCodeBlock()

        Me.RadCodeBlock2.ID = "RadCodeBlock2"

        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = Me.__BuildControlDescriptionText()

        CType(Me.RadCodeBlock2, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Dim __ctrl1 As System.Web.UI.WebControls.Label

        __ctrl1 = Me.__BuildControlTreePath()

        CType(Me.RadCodeBlock2, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)

        Me.RadCodeBlock2.SetRenderMethodDelegate(AddressOf Me.__RenderRadCodeBlock2)

        Me.__PageInspector_SetTraceData(Me.RadCodeBlock2, Nothing, &HD5A2, &H1C8, False)
        Return Me.RadCodeBlock2

    End Function

    Private Sub __RenderRadCodeBlock2(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)

        Me.__PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/shared/editpassword.aspx", &HD5DA, &H34, True)
        __w.Write("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            <div id=""titleText"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")
        Me.__PageInspector_EndRenderTracing(__w)

        parameterContainer.Controls(0).RenderControl(__w)

        Me.__PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/shared/editpassword.aspx", &HD683, &H1B, True)
        __w.Write("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <strong>'")
        Me.__PageInspector_EndRenderTracing(__w)
        Me.__PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/shared/editpassword.aspx", &HD69E, &H2F, False)
        __w.Write(Server.HtmlEncode(CStr(Session("PasswordList"))))
        Me.__PageInspector_EndRenderTracing(__w)
        Me.__PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/shared/editpassword.aspx", &HD6CD, &H1E, True)
        __w.Write("'</strong> Password List&nbsp;")
        Me.__PageInspector_EndRenderTracing(__w)

        parameterContainer.Controls(1).RenderControl(__w)

        Me.__PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/shared/editpassword.aspx", &HD727, &H2C, True)
        __w.Write(".<br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")
        Me.__PageInspector_EndRenderTracing(__w)

    End Sub

    '''<summary>
    '''Control __BuildControl__control177.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control177() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, &HD76A, &HC, True)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control178.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control178() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, &HD7AE, &HA, True)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control179.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control179() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, &HD800, &HF, True)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control181.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control181() As Global.Telerik.Web.UI.RadTab

        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Password Details"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, &HD929, &H39, False)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control182.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control182() As Global.Telerik.Web.UI.RadTab

        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Notes"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, &HD974, &H2E, False)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control183.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control183() As Global.Telerik.Web.UI.RadTab

        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Security"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, &HD9B4, &H31, False)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control184.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control184() As Global.Telerik.Web.UI.RadTab

        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Active Directory Actions"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, &HD9F7, &H41, False)
        Return __ctrl

    End Function

End Class
End Namespace
