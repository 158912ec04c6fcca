Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As Global.System.Web.UI.HtmlControls.HtmlHead
        Dim result As Global.System.Web.UI.HtmlControls.HtmlHead
        Dim head As Global.System.Web.UI.HtmlControls.HtmlHead = New Global.System.Web.UI.HtmlControls.HtmlHead("head")
        Head1 = head
        head.ID = "Head1"
        Dim link As Global.System.Web.UI.HtmlControls.HtmlLink = __BuildControl__control3()
        Dim literal As Global.System.Web.UI.LiteralControl
        Dim title As Global.System.Web.UI.HtmlControls.HtmlTitle
        Dim headLiteral As Global.System.Web.UI.WebControls.Literal
        Dim codeBlock As Global.Telerik.Web.UI.RadCodeBlock
        Dim secondLiteral As Global.System.Web.UI.LiteralControl
        Dim firstCodeBlock As Global.Telerik.Web.UI.RadCodeBlock
        Dim parser As Global.System.Web.UI.IParserAccessor = head
        parser.AddParsedSubObject(link)
        literal = __BuildControl__control4()
        parser.AddParsedSubObject(literal)
        title = __BuildControl__control5()
        parser.AddParsedSubObject(title)
        headLiteral = __BuildControllitHead()
        parser.AddParsedSubObject(headLiteral)
        codeBlock = __BuildControl__control6()
        parser.AddParsedSubObject(codeBlock)
        secondLiteral = __BuildControl__control7()
        parser.AddParsedSubObject(secondLiteral)
        firstCodeBlock = __BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(firstCodeBlock)
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = head
        traceData(1) = Nothing
        traceData(2) = 408
        traceData(3) = 37346
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = head
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 37754
        traceData(3) = 14
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 37800
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
        Dim result As Global.Telerik.Web.UI.RadScriptManager
        Dim manager As Global.Telerik.Web.UI.RadScriptManager = New Global.Telerik.Web.UI.RadScriptManager()
        RadScriptManager1 = manager
        manager.ID = "RadScriptManager1"
        manager.AsyncPostBackTimeout = 3600
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = manager
        traceData(1) = Nothing
        traceData(2) = 37806
        traceData(3) = 119
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = manager
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 37925
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField1VisibilityButton"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField1Password"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control13(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control14()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control15()
        __ctrl.Add(second)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField1VisibilityButton"
        __BuildControl__control13(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField1GeneratePasswordButton"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField1Password"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control17(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control18()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control19()
        __ctrl.Add(second)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField1GeneratePasswordButton"
        __BuildControl__control17(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField2VisibilityButton"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField2Password"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control21(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control22()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control23()
        __ctrl.Add(second)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField2VisibilityButton"
        __BuildControl__control21(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField2GeneratePasswordButton"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField2Password"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control25(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control26()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control27()
        __ctrl.Add(second)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField2GeneratePasswordButton"
        __BuildControl__control25(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField3VisibilityButton"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField3Password"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control29(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control30()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control31()
        __ctrl.Add(second)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField3VisibilityButton"
        __BuildControl__control29(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField3GeneratePasswordButton"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField3Password"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control33(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control34()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control35()
        __ctrl.Add(second)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField3GeneratePasswordButton"
        __BuildControl__control33(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField4VisibilityButton"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField4Password"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control37(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control38()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control39()
        __ctrl.Add(second)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField4VisibilityButton"
        __BuildControl__control37(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField4GeneratePasswordButton"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField4Password"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control41(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control42()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control43()
        __ctrl.Add(second)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField4GeneratePasswordButton"
        __BuildControl__control41(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField5VisibilityButton"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField5Password"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control45(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control46()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control47()
        __ctrl.Add(second)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField5VisibilityButton"
        __BuildControl__control45(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField5GeneratePasswordButton"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField5Password"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control49(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control50()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control51()
        __ctrl.Add(second)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField5GeneratePasswordButton"
        __BuildControl__control49(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField6VisibilityButton"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField6Password"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control53(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control54()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control55()
        __ctrl.Add(second)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField6VisibilityButton"
        __BuildControl__control53(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField6GeneratePasswordButton"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField6Password"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control57(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control58()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control59()
        __ctrl.Add(second)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField6GeneratePasswordButton"
        __BuildControl__control57(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField7VisibilityButton"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField7Password"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control61(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control62()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control63()
        __ctrl.Add(second)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField7VisibilityButton"
        __BuildControl__control61(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField7GeneratePasswordButton"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField7Password"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control65(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control66()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control67()
        __ctrl.Add(second)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField7GeneratePasswordButton"
        __BuildControl__control65(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField8VisibilityButton"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "GenericField8Password"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control69(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control70()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control71()
        __ctrl.Add(second)
    End Sub
End Class
End Namespace
