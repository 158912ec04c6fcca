Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    <DebuggerNonUserCode>
    Private Function __BuildControl__control901() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 167429
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField5FieldType() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField5FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5FieldType"
        ctrl.Visible = False
        ctrl.Text = "1"
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 167435
        traceData(3) = 95
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control902() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 167530
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField6FieldType() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField6FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6FieldType"
        ctrl.Visible = False
        ctrl.Text = "1"
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 167536
        traceData(3) = 95
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control903() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 167631
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField7FieldType() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField7FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7FieldType"
        ctrl.Visible = False
        ctrl.Text = "1"
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 167637
        traceData(3) = 95
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control904() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 167732
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField8FieldType() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField8FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8FieldType"
        ctrl.Visible = False
        ctrl.Text = "1"
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 167738
        traceData(3) = 95
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control905() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 167833
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField9FieldType() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField9FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9FieldType"
        ctrl.Visible = False
        ctrl.Text = "1"
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 167839
        traceData(3) = 95
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control906() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 167934
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField10FieldType() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField10FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10FieldType"
        ctrl.Visible = False
        ctrl.Text = "1"
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 167940
        traceData(3) = 96
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control907() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 168036
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField1PasswordGeneratorID() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField1PasswordGeneratorID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1PasswordGeneratorID"
        ctrl.Visible = False
        ctrl.Text = ""
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 168042
        traceData(3) = 104
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control908() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 168146
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField2PasswordGeneratorID() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField2PasswordGeneratorID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2PasswordGeneratorID"
        ctrl.Visible = False
        ctrl.Text = ""
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 168152
        traceData(3) = 104
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control909() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 168256
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField3PasswordGeneratorID() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField3PasswordGeneratorID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3PasswordGeneratorID"
        ctrl.Visible = False
        ctrl.Text = ""
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 168262
        traceData(3) = 104
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control910() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 168366
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField4PasswordGeneratorID() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField4PasswordGeneratorID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4PasswordGeneratorID"
        ctrl.Visible = False
        ctrl.Text = ""
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 168372
        traceData(3) = 104
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control911() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 168476
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField5PasswordGeneratorID() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField5PasswordGeneratorID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5PasswordGeneratorID"
        ctrl.Visible = False
        ctrl.Text = ""
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 168482
        traceData(3) = 104
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control912() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 168586
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField6PasswordGeneratorID() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField6PasswordGeneratorID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6PasswordGeneratorID"
        ctrl.Visible = False
        ctrl.Text = ""
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 168592
        traceData(3) = 104
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control913() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 168696
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField7PasswordGeneratorID() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField7PasswordGeneratorID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7PasswordGeneratorID"
        ctrl.Visible = False
        ctrl.Text = ""
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 168702
        traceData(3) = 104
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control914() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 168806
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField8PasswordGeneratorID() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField8PasswordGeneratorID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8PasswordGeneratorID"
        ctrl.Visible = False
        ctrl.Text = ""
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 168812
        traceData(3) = 104
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control915() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 168916
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField9PasswordGeneratorID() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField9PasswordGeneratorID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9PasswordGeneratorID"
        ctrl.Visible = False
        ctrl.Text = ""
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 168922
        traceData(3) = 104
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control916() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 169026
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField10PasswordGeneratorID() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField10PasswordGeneratorID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10PasswordGeneratorID"
        ctrl.Visible = False
        ctrl.Text = ""
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 169032
        traceData(3) = 105
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control917() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 169137
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlOriginalWebUser_ID() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        OriginalWebUser_ID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OriginalWebUser_ID"
        ctrl.Visible = False
        ctrl.Text = ""
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 169143
        traceData(3) = 90
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control918() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 169233
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlOriginalWebPassword_ID() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        OriginalWebPassword_ID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OriginalWebPassword_ID"
        ctrl.Visible = False
        ctrl.Text = ""
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 169239
        traceData(3) = 94
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control919() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 169333
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPrivilegedAccountID() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        PrivilegedAccountID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PrivilegedAccountID"
        ctrl.Visible = False
        ctrl.Text = ""
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 169339
        traceData(3) = 91
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control920() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 169430
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlUserHasPermissionsToPrivilegedAccountCredential() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        UserHasPermissionsToPrivilegedAccountCredential = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserHasPermissionsToPrivilegedAccountCredential"
        ctrl.Visible = False
        ctrl.Text = ""
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 169436
        traceData(3) = 119
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control921() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 169555
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPermalink() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        Permalink = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Permalink"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 169561
        traceData(3) = 80
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control922() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "    <!-- Required as an IE11 fix when only two passwords fields are visible on the screen -->" & vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 169641
        traceData(3) = 103
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlIE11PasswordFieldFix() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        IE11PasswordFieldFix = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IE11PasswordFieldFix"
        Dim textBox As TextBox = ctrl
        Dim width As Unit = New Unit(300.0R, UnitType.Pixel)
        textBox.Width = width
        ctrl.TextMode = TextBoxMode.Password
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 169744
        traceData(3) = 125
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control923() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(" " & vbCrLf & "    <!-- End Hidden Fields -->" & vbCrLf & "        " & vbCrLf & "    ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 169869
        traceData(3) = 49
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlTitle_RequiredFieldValidator() As RequiredFieldValidator
        Dim result As RequiredFieldValidator
        Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
        Title_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Title_RequiredFieldValidator"
        ctrl.ControlToValidate = "Title_Field"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Title is a required field"
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 169918
        traceData(3) = 194
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function
End Class
End Namespace
