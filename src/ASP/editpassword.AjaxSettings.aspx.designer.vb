Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    '''<summary>
    '''GenericField8VisibilityButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        __ctrl.AjaxControlID = "GenericField8VisibilityButton"
        __BuildControl__control69(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "GenericField8GeneratePasswordButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "GenericField8Password"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control73(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = __BuildControl__control74()
        __ctrl.Add(__ctrl1)

        __ctrl1 = __BuildControl__control75()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        __ctrl.AjaxControlID = "GenericField8GeneratePasswordButton"
        __BuildControl__control73(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control78() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "GenericField9VisibilityButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "GenericField9Password"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control77(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = __BuildControl__control78()
        __ctrl.Add(__ctrl1)

        __ctrl1 = __BuildControl__control79()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''GenericField9VisibilityButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control76() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        __ctrl.AjaxControlID = "GenericField9VisibilityButton"
        __BuildControl__control77(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control82() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "GenericField9GeneratePasswordButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "GenericField9Password"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control81(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = __BuildControl__control82()
        __ctrl.Add(__ctrl1)

        __ctrl1 = __BuildControl__control83()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        __ctrl.AjaxControlID = "GenericField9GeneratePasswordButton"
        __BuildControl__control81(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control86() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "GenericField10VisibilityButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "GenericField10Password"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control85(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = __BuildControl__control86()
        __ctrl.Add(__ctrl1)

        __ctrl1 = __BuildControl__control87()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''GenericField10VisibilityButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        __ctrl.AjaxControlID = "GenericField10VisibilityButton"
        __BuildControl__control85(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control90() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "GenericField10GeneratePasswordButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "GenericField10Password"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control89(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = __BuildControl__control90()
        __ctrl.Add(__ctrl1)

        __ctrl1 = __BuildControl__control91()
        __ctrl.Add(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        __ctrl.AjaxControlID = "GenericField10GeneratePasswordButton"
        __BuildControl__control89(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control94() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "PasswordPanel"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control93(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = __BuildControl__control94()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''GeneratePasswordButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        __ctrl.AjaxControlID = "GeneratePasswordButton"
        __BuildControl__control93(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control97() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "AddAuditLink"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control98() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "hiddenPasswordField"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control96(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = __BuildControl__control97()
        __ctrl.Add(__ctrl1)

        __ctrl1 = __BuildControl__control98()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''CopyClipboard control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control95() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        __ctrl.AjaxControlID = "CopyClipboard"
        __BuildControl__control96(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control101() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "AddAuditLink"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control102() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "hiddenPasswordField"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control100(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = __BuildControl__control101()
        __ctrl.Add(__ctrl1)

        __ctrl1 = __BuildControl__control102()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''CopyClipboard2 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control99() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        __ctrl.AjaxControlID = "CopyClipboard2"
        __BuildControl__control100(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control105() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "AddAuditLink"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control106() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "hiddenPasswordField"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control104(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = __BuildControl__control105()
        __ctrl.Add(__ctrl1)

        __ctrl1 = __BuildControl__control106()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''CopyClipboard3 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control103() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        __ctrl.AjaxControlID = "CopyClipboard3"
        __BuildControl__control104(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control109() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "AddAuditLink"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control110() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "hiddenPasswordField"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control108(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = __BuildControl__control109()
        __ctrl.Add(__ctrl1)

        __ctrl1 = __BuildControl__control110()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''CopyClipboard4 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control107() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        __ctrl.AjaxControlID = "CopyClipboard4"
        __BuildControl__control108(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control113() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "AddAuditLink"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control114() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "hiddenPasswordField"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control112(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = __BuildControl__control113()
        __ctrl.Add(__ctrl1)

        __ctrl1 = __BuildControl__control114()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''CopyClipboard5 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control111() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        __ctrl.AjaxControlID = "CopyClipboard5"
        __BuildControl__control112(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "AddAuditLink"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "hiddenPasswordField"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control116(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = __BuildControl__control117()
        __ctrl.Add(__ctrl1)

        __ctrl1 = __BuildControl__control118()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''CopyClipboard6 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        __ctrl.AjaxControlID = "CopyClipboard6"
        __BuildControl__control116(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "AddAuditLink"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "hiddenPasswordField"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control120(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = __BuildControl__control121()
        __ctrl.Add(__ctrl1)

        __ctrl1 = __BuildControl__control122()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''CopyClipboard7 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control119() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        __ctrl.AjaxControlID = "CopyClipboard7"
        __BuildControl__control120(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "AddAuditLink"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control126() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "hiddenPasswordField"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control124(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = __BuildControl__control125()
        __ctrl.Add(__ctrl1)

        __ctrl1 = __BuildControl__control126()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''CopyClipboard8 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control123() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        __ctrl.AjaxControlID = "CopyClipboard8"
        __BuildControl__control124(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control129() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "AddAuditLink"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control130() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "hiddenPasswordField"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control128(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = __BuildControl__control129()
        __ctrl.Add(__ctrl1)

        __ctrl1 = __BuildControl__control130()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''CopyClipboard9 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control127() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        __ctrl.AjaxControlID = "CopyClipboard9"
        __BuildControl__control128(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control133() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "AddAuditLink"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "hiddenPasswordField"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control132(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = __BuildControl__control133()
        __ctrl.Add(__ctrl1)

        __ctrl1 = __BuildControl__control134()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''CopyClipboard10 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        __ctrl.AjaxControlID = "CopyClipboard10"
        __BuildControl__control132(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control137() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "AddAuditLink"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "hiddenPasswordField"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control136(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = __BuildControl__control137()
        __ctrl.Add(__ctrl1)

        __ctrl1 = __BuildControl__control138()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''CopyClipboard11 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        __ctrl.AjaxControlID = "CopyClipboard11"
        __BuildControl__control136(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "AddAuditLink"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "hiddenPasswordField"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control140(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = __BuildControl__control141()
        __ctrl.Add(__ctrl1)

        __ctrl1 = __BuildControl__control142()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''CopyClipboard12 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        __ctrl = New Telerik.Web.UI.AjaxSetting

        __ctrl.AjaxControlID = "CopyClipboard12"
        __BuildControl__control140(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Telerik.Web.UI.AjaxUpdatedControl

        __ctrl.ControlID = "ConfirmPassword"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl
    End Function


End Class
End Namespace
