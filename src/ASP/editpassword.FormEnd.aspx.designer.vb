Option Strict On
Option Explicit On

Namespace ASP
'''<summary>
'''passwords_shared_editpassword_aspx class.
'''</summary>
'''<remarks>
'''Auto-generated class.
'''</remarks>
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlValidationSummary1() As Global.System.Web.UI.WebControls.ValidationSummary
        Dim result As Global.System.Web.UI.WebControls.ValidationSummary
        Dim ctrl As New Global.System.Web.UI.WebControls.ValidationSummary()
        ValidationSummary1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ValidationSummary1"
        ctrl.ShowMessageBox = True
        ctrl.ShowSummary = False
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 174547
        traceData(3) = 106
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control945() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 174653
        traceData(3) = 8
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhiddenPasswordField() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim result As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        hiddenPasswordField = ctrl
        ctrl.ID = "hiddenPasswordField"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 174661
        traceData(3) = 63
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control946() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 174724
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhidingClass() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim result As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        hidingClass = ctrl
        ctrl.ID = "hidingClass"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 174730
        traceData(3) = 55
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control947() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 174785
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlSaveButton2() As Global.System.Web.UI.WebControls.Button
        Dim result As Global.System.Web.UI.WebControls.Button
        Dim ctrl As New Global.System.Web.UI.WebControls.Button()
        SaveButton2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveButton2"
        ctrl.CausesValidation = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 174791
        traceData(3) = 105
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control948() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 174896
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlAddAuditLink() As Global.System.Web.UI.WebControls.LinkButton
        Dim result As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As New Global.System.Web.UI.WebControls.LinkButton()
        AddAuditLink = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AddAuditLink"
        ctrl.CausesValidation = False
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 174902
        traceData(3) = 91
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control949() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "     " & vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 174993
        traceData(3) = 15
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function
End Class
End Namespace
