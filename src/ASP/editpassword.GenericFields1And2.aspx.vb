' Builds part of the password edit page's control tree. It covers the radio and date inputs that
' finish the first generic field, the wrapper div that gathers the whole first field, and the
' start of the second field: its label, required marker, text, free-text and password inputs, plus
' the copy, visibility and generate buttons beside the password. Each builder creates a control,
' stores it in the matching page field, sets its properties and returns it. Container builders
' call their child builders in markup order and add each result through
' IParserAccessor.AddParsedSubObject. Literal fragments sit between the children and carry the
' whitespace and the raw table tags, so the calls must keep their order or the HTML nests wrongly.
Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this builder by default. All builders below
    ''' carry it, so breakpoints are needed to stop inside them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1Radio() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        ' The page field gets the instance before any property is set, so page code that reads
        ' GenericField1Radio sees the same object that goes into the tree.
        Me.GenericField1Radio = ctrl

        ' ApplyStyleSheetSkin runs first, so the property values set after it replace any matching
        ' values from the page's stylesheet theme skin.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1Radio"
        ' Horizontal direction with Flow layout puts the items on one line inside a span instead
        ' of table cells.
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.RepeatLayout = Global.System.Web.UI.WebControls.RepeatLayout.Flow
        ' The R suffix makes 410 a Double, as the Unit constructor expects; the unit is pixels.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Each built control goes to the page inspector trace hook just before it is returned.
        ' Element controls in this file pass False as the last argument and literals pass True.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 67086, 177, False)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control250() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' This whitespace literal keeps the line break and indentation that follow the radio list
        ' inside its div.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67263, 30, True)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1RadioDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' A div that has both an ID and a page field can be reached as a server control, unlike
        ' the raw div tags held in the literals.
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField1RadioDiv = ctrl

        ctrl.ID = "GenericField1RadioDiv"

        Dim c0 As Global.System.Web.UI.LiteralControl
        Dim c1 As Global.System.Web.UI.WebControls.RadioButtonList
        Dim c2 As Global.System.Web.UI.LiteralControl

        Dim parser As Global.System.Web.UI.IParserAccessor
        ' The div acts as its own parser accessor, and each AddParsedSubObject call appends a
        ' child in call order. Rendering follows that order: leading literal, radio list, trailing
        ' literal.
        parser = ctrl

        ' The leading whitespace literal comes from __BuildControl__control249 and must be added
        ' before the radio list.
        c0 = Me.__BuildControl__control249()
        parser.AddParsedSubObject(c0)

        c1 = Me.__BuildControlGenericField1Radio()
        parser.AddParsedSubObject(c1)

        c2 = Me.__BuildControl__control250()
        parser.AddParsedSubObject(c2)

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 67005, 294, False)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control251() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' The HTML comment inside this literal is sent to the browser as part of the page text; it
        ' does not mark server-side code.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67299, 88, True)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control252() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67455, 34, True)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control253(ByVal __ctrl As Telerik.Web.UI.RadDateInput)

        ' This only sets the ID of the picker's nested date input. The input object belongs to the
        ' picker and is passed in, not created here.
        __ctrl.ID = "GenericField1DateDateInput"

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1Date() As Global.Telerik.Web.UI.RadDatePicker

        Dim ctrl As Global.Telerik.Web.UI.RadDatePicker

        ctrl = New Global.Telerik.Web.UI.RadDatePicker

        Me.GenericField1Date = ctrl

        ' As with the other skinned controls, the skin applies before the explicit width, style
        ' and Skin values, so those values win.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1Date"
        ctrl.Attributes("Style") = "vertical-align: middle;"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(440R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Metro is one of the skin names built into the Telerik control library.
        ctrl.Skin = "Metro"
        ' ctrl.DateInput is the picker's own child, so configuring it in place keeps the picker's
        ' reference to it. It runs after the picker's ID is set, and the trace call follows.
        Me.__BuildControl__control253(ctrl.DateInput)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 67489, 286, False)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control254() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67775, 30, True)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1DateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField1DateDiv = ctrl

        ctrl.ID = "GenericField1DateDiv"
        ' The wrapper's 440px width matches the picker's 440px width.
        ctrl.Attributes("style") = "width: 440px;"

        Dim c0 As Global.System.Web.UI.LiteralControl
        Dim c1 As Global.Telerik.Web.UI.RadDatePicker
        Dim c2 As Global.System.Web.UI.LiteralControl

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        ' The same three-part order as the radio div: leading whitespace, the date picker,
        ' trailing whitespace.
        c0 = Me.__BuildControl__control252()
        parser.AddParsedSubObject(c0)

        c1 = Me.__BuildControlGenericField1Date()
        parser.AddParsedSubObject(c1)

        c2 = Me.__BuildControl__control254()
        parser.AddParsedSubObject(c2)

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 67387, 424, False)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control255() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' This literal closes the cell, row and table around the first field's inputs. It must be
        ' the last child of GenericField1Div so the closing tags follow every input div.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67811, 98, True)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ' GenericField1Div wraps the whole first field: label, required marker and every input
        ' variant. Page code holding this field can reach the block as one unit.
        Me.GenericField1Div = ctrl

        ctrl.ID = "GenericField1Div"
        ' The 5px bottom padding separates the first field's block from the second.
        ctrl.Attributes("style") = "padding-bottom: 5px;"

        Dim c0 As Global.System.Web.UI.LiteralControl
        Dim c1 As Global.System.Web.UI.WebControls.Label
        Dim c2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim c3 As Global.System.Web.UI.LiteralControl
        Dim c4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim c5 As Global.System.Web.UI.LiteralControl
        Dim c6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim c7 As Global.System.Web.UI.LiteralControl
        Dim c8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim c9 As Global.System.Web.UI.LiteralControl
        Dim c10 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim c11 As Global.System.Web.UI.LiteralControl
        Dim c12 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim c13 As Global.System.Web.UI.LiteralControl
        Dim c14 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim c15 As Global.System.Web.UI.LiteralControl

        ' Sixteen children, c0 to c15, are added in this exact order. Each input-variant div is
        ' separated from the next by a literal.
        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        ' The first literal and the label start the block. The later literals hold the HTML
        ' comments and whitespace between the text, free-text, password, select, radio and date
        ' divs.
        c0 = Me.__BuildControl__control231()
        parser.AddParsedSubObject(c0)

        c1 = Me.__BuildControlGenericField1Label()
        parser.AddParsedSubObject(c1)

        c2 = Me.__BuildControlGenericField1_Required()
        parser.AddParsedSubObject(c2)

        c3 = Me.__BuildControl__control233()
        parser.AddParsedSubObject(c3)

        c4 = Me.__BuildControlGenericField1TextDiv()
        parser.AddParsedSubObject(c4)

        c5 = Me.__BuildControl__control236()
        parser.AddParsedSubObject(c5)

        c6 = Me.__BuildControlGenericField1FreeTextDiv()
        parser.AddParsedSubObject(c6)

        c7 = Me.__BuildControl__control239()
        parser.AddParsedSubObject(c7)

        c8 = Me.__BuildControlGenericField1PasswordDiv()
        parser.AddParsedSubObject(c8)

        c9 = Me.__BuildControl__control245()
        parser.AddParsedSubObject(c9)

        c10 = Me.__BuildControlGenericField1SelectDiv()
        parser.AddParsedSubObject(c10)

        c11 = Me.__BuildControl__control248()
        parser.AddParsedSubObject(c11)

        ' The radio and date divs are built by the methods above. The closing literal from
        ' __BuildControl__control255 comes last.
        c12 = Me.__BuildControlGenericField1RadioDiv()
        parser.AddParsedSubObject(c12)

        c13 = Me.__BuildControl__control251()
        parser.AddParsedSubObject(c13)

        c14 = Me.__BuildControlGenericField1DateDiv()
        parser.AddParsedSubObject(c14)

        c15 = Me.__BuildControl__control255()
        parser.AddParsedSubObject(c15)

        ' The whole first-field block is registered with the trace hook once all sixteen children
        ' are attached.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 62816, 5099, False)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control256() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' This whitespace sits between the end of the first field's block and the start of the
        ' second field's markup.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "            " & vbCrLf & "            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67915, 28, True)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control257() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' This opens the second field's layout: a 645px borderless table whose first cell is fixed
        ' at 140px and holds a 140px div for the label. The matching div and cell closing tags
        ' come in the literal from __BuildControl__control259.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top; width: 140px;"">" & vbCrLf & "                            <div style=""width: 140px;"">" & vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 68014, 272, True)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2Label() As Global.System.Web.UI.WebControls.Label

        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        ' Like every named control here, the label is stored in its page field before
        ' configuration.
        Me.GenericField2Label = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2Label"
        ' This Text value is what renders unless page code assigns another label text later.
        ctrl.Text = "Generic Field 2"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 68286, 85, False)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control258() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' The single asterisk is the only child of the required-marker span.
        __ctrl = New System.Web.UI.LiteralControl("*")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 68442, 1, True)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' A span rather than a div keeps the asterisk on the same line as the label.
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        Me.GenericField2_Required = ctrl

        ctrl.ID = "GenericField2_Required"
        ' The requiredField class is set as a raw attribute because HtmlGenericControl has no
        ' CssClass property.
        ctrl.Attributes("class") = "requiredField"

        Dim c0 As Global.System.Web.UI.LiteralControl

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        c0 = Me.__BuildControl__control258()
        parser.AddParsedSubObject(c0)

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 68371, 79, False)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control259() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' This literal closes the label div and its cell, then opens the second cell, which holds
        ' the input variants. The text field variant comes first.
        __ctrl = New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 68450, 175, True)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control260() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 68671, 34, True)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2() As Global.System.Web.UI.WebControls.TextBox

        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        ' GenericField2 is the plain single-line text input for the second field.
        Me.GenericField2 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2"
        ' The 410px width matches the first field's radio list and the password box.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 68705, 75, False)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control261() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 68780, 30, True)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2TextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ' As with the first field, each input variant has its own named div. Rendering order is
        ' leading whitespace, TextBox, trailing whitespace.
        Me.GenericField2TextDiv = ctrl

        ctrl.ID = "GenericField2TextDiv"

        Dim c0 As Global.System.Web.UI.LiteralControl
        Dim c1 As Global.System.Web.UI.WebControls.TextBox
        Dim c2 As Global.System.Web.UI.LiteralControl

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        c0 = Me.__BuildControl__control260()
        parser.AddParsedSubObject(c0)

        c1 = Me.__BuildControlGenericField2()
        parser.AddParsedSubObject(c1)

        c2 = Me.__BuildControl__control261()
        parser.AddParsedSubObject(c2)

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 68625, 191, False)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control262() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' This literal separates the text variant from the free-text variant and carries an HTML
        ' comment naming the next block.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 68816, 86, True)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control263() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 68952, 34, True)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2FreeText() As Global.System.Web.UI.WebControls.TextBox

        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField2FreeText = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2FreeText"
        ' The 408px width is 2px narrower than the single-line inputs. Height is fixed at 75px.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(408R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(75R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' MultiLine mode renders a textarea, and Rows = 5 becomes its rows attribute. Where CSS
        ' height applies, the 75px height decides the shown size.
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        ctrl.Rows = 5
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 68986, 127, False)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control264() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 69113, 30, True)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2FreeTextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField2FreeTextDiv = ctrl

        ctrl.ID = "GenericField2FreeTextDiv"

        Dim c0 As Global.System.Web.UI.LiteralControl
        Dim c1 As Global.System.Web.UI.WebControls.TextBox
        Dim c2 As Global.System.Web.UI.LiteralControl

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        ' The free-text div follows the same three-child pattern: whitespace, textarea,
        ' whitespace.
        c0 = Me.__BuildControl__control263()
        parser.AddParsedSubObject(c0)

        c1 = Me.__BuildControlGenericField2FreeText()
        parser.AddParsedSubObject(c1)

        c2 = Me.__BuildControl__control264()
        parser.AddParsedSubObject(c2)

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 68902, 247, False)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control265() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' This literal ends the free-text variant and labels the password variant that follows.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 69149, 85, True)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control266() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' This opens a borderless table for the password row. The first cell is 290px wide and
        ' holds the password box; the second cell holds the icon buttons.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 290px;"">" & vbCrLf & "                                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 69284, 240, True)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2Password() As Global.System.Web.UI.WebControls.TextBox

        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField2Password = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2Password"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' In Password mode the TextBox does not write its Text back into the rendered value
        ' attribute, so a value set from code is not shown to the browser after a postback.
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        ' The floatLeft class is a CSS class name from the page's styles.
        ctrl.CssClass = "floatLeft"
        ' Autocomplete is turned off twice, through AutoCompleteType and through a raw attribute,
        ' so autocomplete="off" appears in the rendered input.
        ctrl.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        ctrl.Attributes("autocomplete") = "off"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 69524, 171, False)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control267() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' This closes the password cell and opens a nested borderless table. Its top-aligned cells
        ' each hold one icon: copy, visibility toggle, then generate.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 69695, 372, True)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCopyClipboard4() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' The copy icon is a plain div with custom attributes, not a button, so clicking it does
        ' not cause a postback.
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.CopyClipboard4 = ctrl

        ctrl.Attributes("class") = "multiple"
        ctrl.ID = "CopyClipboard4"
        ' passwordvalue and clipValue start as empty strings. The attributes still render, with
        ' empty values.
        ctrl.Attributes("passwordvalue") = ""
        ctrl.Attributes("title") = "Copy to clipboard"
        ctrl.Attributes("clipValue") = ""
        ' The commandargument value has two segments separated by the ¿ character. The first
        ' segment is the ID of the password TextBox built above, GenericField2Password.
        ctrl.Attributes("commandargument") = "GenericField2Password¿Filler_So_Split_Works_In_Clipboard.min.js"
        ' The 4px left and 2px top margins match the visibility button's margins in the next cell.
        ctrl.Attributes("style") = "margin-left: 4px; margin-top: 2px;"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 70067, 244, False)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control268() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' This literal closes the copy icon's cell and opens the cell for the visibility button.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 70311, 188, True)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2VisibilityButton() As Global.System.Web.UI.WebControls.ImageButton

        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton

        ctrl = New Global.System.Web.UI.WebControls.ImageButton

        ' The visibility button is stored in GenericField2VisibilityButton so the page can handle
        ' its click.
        Me.GenericField2VisibilityButton = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2VisibilityButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ' TabIndex is a Short property, so the literal 101 is converted with CType. The generate
        ' button uses the same 101, so between the two, tab order falls back to document order.
        ctrl.TabIndex = CType(101, Short)
        ' With CausesValidation False, a click posts back without running the page's validators,
        ' so empty required fields do not block it.
        ctrl.CausesValidation = False
        ctrl.Attributes("Style") = "margin-top: 2px; margin-left: 4px;"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 70499, 229, False)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control269() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' A non-breaking space follows the visibility button before its cell closes, which keeps a
        ' gap before the generate button's cell.
        __ctrl = New System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 70728, 140, True)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2GeneratePasswordButton() As Global.System.Web.UI.WebControls.ImageButton

        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton

        ctrl = New Global.System.Web.UI.WebControls.ImageButton

        Me.GenericField2GeneratePasswordButton = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ' The generate button is the third icon in the nested table. Its page field lets the page
        ' react to its click.
        ctrl.ID = "GenericField2GeneratePasswordButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ToolTip = "Click to generate a new password"
        ctrl.TabIndex = CType(101, Short)
        ' As with the visibility button, validation is skipped on click so a half-filled form can
        ' still post back.
        ctrl.CausesValidation = False
        ctrl.Attributes("Style") = "margin-left: 5px;"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 70868, 225, False)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control270() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' This literal closes everything the password row opened: the last icon cell, the nested
        ' icon table, the outer second cell, its row and the table from
        ' __BuildControl__control266. It must follow the generate button.
        __ctrl = New System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 71093, 282, True)

        Return __ctrl
    End Function

End Class
End Namespace
