' Builds the hidden and non-rendered input controls of a password editing page, plus the
' whitespace literals that sit between them in the control tree. Each builder creates one control,
' stores it in the page member of the same name, applies the page's style sheet skin, sets its ID
' and hiding, passes it to the page trace hook and returns it without adding it to any parent.
' Text boxes hidden with display: none are still rendered and posted back, while check boxes and
' FieldType text boxes with Visible = False are not rendered at all. The order in which the
' returned controls are added elsewhere decides their layout.
Imports Microsoft.VisualBasic
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' Returns a new literal holding the spaces and line break that separate controls in the page
    ''' markup. It has no parent yet, so it only shows up where the caller adds it.
    ''' DebuggerNonUserCode makes the debugger step over this method.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control878() As LiteralControl
        Dim literal As New LiteralControl("     " & vbCrLf & "    ")
        ' The literal goes to the page trace hook inside an object array whose last element is
        ' True in every literal builder here and False in every control builder.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 165318, 11, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the text box OriginalGenericField9, hidden with an inline CSS rule rather than
    ''' through Visible. It is still rendered as an input element, so its value travels with every
    ''' post even though the browser does not display it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalGenericField9() As TextBox
        Dim control As New TextBox()
        ' The page member is assigned before any property is set, so it already refers to this
        ' instance while the rest of the method configures it.
        OriginalGenericField9 = control
        ' The skin is applied first, so the ID and attributes set on the following lines are laid
        ' over the skin's values and are not replaced by them.
        control.ApplyStyleSheetSkin(Me)
        control.ID = "OriginalGenericField9"
        ' Written through IAttributeAccessor, the style is emitted as a raw attribute on the
        ' rendered tag. Removing display: none here would make the field appear on screen.
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 165329, 92, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control879() As LiteralControl
        Dim literal As New LiteralControl("     " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 165421, 11, True})
        Return literal
    End Function

    ''' <summary>
    ''' OriginalGenericField10 follows the same hidden, still-rendered pattern as
    ''' OriginalGenericField9 and differs only in its ID and the member it fills.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalGenericField10() As TextBox
        Dim control As New TextBox()
        OriginalGenericField10 = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "OriginalGenericField10"
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 165432, 93, False})
        Return control
    End Function

    ''' <summary>
    ''' Another whitespace literal. It differs from the others only in how many spaces come before
    ''' the line break.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control880() As LiteralControl
        Dim literal As New LiteralControl("   " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 165525, 9, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds bottomPositionDivx as an HtmlInputHidden, an HTML server control rather than a web
    ''' control. No skin is applied to it. Its Value is written into a hidden input and read back
    ''' from the form on post.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbottomPositionDivx() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim control As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        bottomPositionDivx = control
        control.ID = "bottomPositionDivx"
        ' The type attribute is set explicitly. HtmlInputHidden already renders as an input of
        ' type hidden, so the rendered type stays the same.
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "hidden")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 165534, 62, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control881() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 165596, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds BadPasswords, hidden like OriginalGenericField9 but with a fixed width. Unit(250.0,
    ''' Pixel) means 250px. While display: none is in force the width has no visible effect. It
    ''' takes hold only if the hiding style is removed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlBadPasswords() As TextBox
        Dim control As New TextBox()
        BadPasswords = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "BadPasswords"
        control.Width = New Unit(250.0R, UnitType.Pixel)
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 165602, 95, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control882() As LiteralControl
        Dim literal As New LiteralControl("  " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 165697, 8, True})
        Return literal
    End Function

    ''' <summary>
    ''' BadPasswordFound repeats the BadPasswords settings. Because it is rendered, client-side
    ''' script can read or set its value before the form posts, even though it is never shown.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlBadPasswordFound() As TextBox
        Dim control As New TextBox()
        BadPasswordFound = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "BadPasswordFound"
        control.Width = New Unit(250.0R, UnitType.Pixel)
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 165705, 99, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control883() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 165804, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' LinkID is another rendered but hidden 250-pixel text box. Its value round-trips with each
    ''' post like the others.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkID() As TextBox
        Dim control As New TextBox()
        LinkID = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "LinkID"
        control.Width = New Unit(250.0R, UnitType.Pixel)
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 165810, 89, False})
        Return control
    End Function

    ''' <summary>
    ''' The whitespace literals carry no state. Changing their text alters only spacing in the
    ''' rendered HTML, never control behaviour.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control884() As LiteralControl
        Dim literal As New LiteralControl("   " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 165899, 9, True})
        Return literal
    End Function

    ''' <summary>
    ''' PasswordVisible is a hidden 250-pixel text box set up exactly like LinkID. Its name does not
    ''' make it visible: display: none still applies.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordVisible() As TextBox
        Dim control As New TextBox()
        PasswordVisible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "PasswordVisible"
        control.Width = New Unit(250.0R, UnitType.Pixel)
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 165908, 98, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control885() As LiteralControl
        Dim literal As New LiteralControl(" " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 166006, 7, True})
        Return literal
    End Function

    ''' <summary>
    ''' UserNameVisible has the same hidden, rendered setup. Whatever it holds is posted with the
    ''' form but is not shown.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUserNameVisible() As TextBox
        Dim control As New TextBox()
        UserNameVisible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "UserNameVisible"
        control.Width = New Unit(250.0R, UnitType.Pixel)
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 166013, 98, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control886() As LiteralControl
        Dim literal As New LiteralControl(" " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 166111, 7, True})
        Return literal
    End Function

    ''' <summary>
    ''' PasswordStrengthVisible completes the set of hidden 250-pixel text boxes. Each one gets the
    ''' skin first and then its ID, width and hiding style, in that order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthVisible() As TextBox
        Dim control As New TextBox()
        PasswordStrengthVisible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "PasswordStrengthVisible"
        control.Width = New Unit(250.0R, UnitType.Pixel)
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 166118, 106, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control887() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 166224, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds GenericField1_Visible, a check box that starts with Visible = False. Unlike the
    ''' display: none text boxes, an invisible server control is not rendered at all. In a normal
    ''' post the browser sends nothing for it, and its Checked state can only be set on the server.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1_Visible() As CheckBox
        Dim control As New CheckBox()
        GenericField1_Visible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField1_Visible"
        ' This sets only the starting state. If server code sets Visible to True before rendering,
        ' the check box renders normally.
        control.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 166230, 74, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control888() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 166304, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' GenericField2_Visible matches GenericField1_Visible: it is skinned, given its ID and left
    ''' unrendered.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2_Visible() As CheckBox
        Dim control As New CheckBox()
        GenericField2_Visible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField2_Visible"
        control.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 166310, 74, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control889() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 166384, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' GenericField3_Visible follows the same unrendered check box pattern.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3_Visible() As CheckBox
        Dim control As New CheckBox()
        GenericField3_Visible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField3_Visible"
        control.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 166390, 74, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control890() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 166464, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' GenericField4_Visible follows the same pattern. Each of these check box builders sets
    ''' Visible after applying the skin, so a skin cannot make the control render.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4_Visible() As CheckBox
        Dim control As New CheckBox()
        GenericField4_Visible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField4_Visible"
        control.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 166470, 74, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control891() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 166544, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' GenericField5_Visible is another check box that is not rendered until server code changes
    ''' Visible.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5_Visible() As CheckBox
        Dim control As New CheckBox()
        GenericField5_Visible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField5_Visible"
        control.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 166550, 74, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control892() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 166624, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' GenericField6_Visible follows the same unrendered check box pattern.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6_Visible() As CheckBox
        Dim control As New CheckBox()
        GenericField6_Visible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField6_Visible"
        control.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 166630, 74, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control893() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 166704, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' GenericField7_Visible follows the same unrendered check box pattern.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7_Visible() As CheckBox
        Dim control As New CheckBox()
        GenericField7_Visible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField7_Visible"
        control.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 166710, 74, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control894() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 166784, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' GenericField8_Visible follows the same unrendered check box pattern.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8_Visible() As CheckBox
        Dim control As New CheckBox()
        GenericField8_Visible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField8_Visible"
        control.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 166790, 74, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control895() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 166864, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' GenericField9_Visible follows the same unrendered check box pattern.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9_Visible() As CheckBox
        Dim control As New CheckBox()
        GenericField9_Visible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField9_Visible"
        control.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 166870, 74, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control896() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 166944, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' GenericField10_Visible is the last check box in this run and is configured the same way as
    ''' the other nine.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10_Visible() As CheckBox
        Dim control As New CheckBox()
        GenericField10_Visible = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField10_Visible"
        control.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 166950, 75, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control897() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 167025, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds GenericField1FieldType, a text box that is not rendered and starts with Text "1". No
    ''' input for it reaches the browser, so a normal post carries no value for it. The text stays
    ''' "1" unless server code assigns another one.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1FieldType() As TextBox
        Dim control As New TextBox()
        GenericField1FieldType = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField1FieldType"
        control.Visible = False
        ' Text is set after the skin and the ID. All four FieldType text boxes built here start
        ' with this same value.
        control.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 167031, 95, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control898() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 167126, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' GenericField2FieldType repeats the GenericField1FieldType setup: it is unrendered and its
    ''' initial text is "1".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2FieldType() As TextBox
        Dim control As New TextBox()
        GenericField2FieldType = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField2FieldType"
        control.Visible = False
        control.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 167132, 95, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control899() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 167227, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' GenericField3FieldType is another unrendered text box whose text starts as "1".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3FieldType() As TextBox
        Dim control As New TextBox()
        GenericField3FieldType = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField3FieldType"
        control.Visible = False
        control.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 167233, 95, False})
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control900() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 167328, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' GenericField4FieldType is the last builder here and is configured the same way as the other
    ''' FieldType text boxes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4FieldType() As TextBox
        Dim control As New TextBox()
        GenericField4FieldType = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GenericField4FieldType"
        control.Visible = False
        control.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 167334, 95, False})
        Return control
    End Function
End Class
End Namespace
