' Builds the server control tree for the fifth generic field block of the password edit page, and
' finishes the outer div of the fourth block. Each builder creates one control, stores it in the
' matching field of this partial class, sets its properties and returns it. Container builders
' call their child builders and append each result through IParserAccessor.AddParsedSubObject, so
' the order of those calls is the order the markup renders in. Literal controls carry raw HTML
' that opens tags in one literal and closes them in a later one, so the table layout is only well
' formed when controls are appended between the literals exactly as here. The fifth field has
' several editors, each wrapped in its own server-side div: a plain text box, a multiline box, a
' masked password box with copy, reveal and generate controls, and a filtering combo box.
Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    '''<summary>
    '''__BuildControlGenericField4Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField4Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the fourth field's outer div and fills it with that field's label, required
        ' marker and editor wrappers. Every child comes from another builder method of this class,
        ' and the append order below is the render order.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' The div is stored in GenericField4Div before anything else, so page code can reach the
        ' container through that field. Each call creates a fresh instance and replaces whatever
        ' the field held before.
        Me.GenericField4Div = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl = Me.GenericField4Div
        __ctrl.ID = "GenericField4Div"
        ' This is written as a raw attribute and reaches the browser unchanged, giving the whole
        ' field block 5px of space below it.
        __ctrl.Attributes("style") = "padding-bottom: 5px;"
        
        ' In this method, literal controls alternate with server controls, from the first child to
        ' the last. Adding a new editor therefore means adding both the control and a literal
        ' around it, or the surrounding whitespace and markup shift.
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control309
        
        ' The cast lets the builder add children the same way markup parsing does.
        ' AddParsedSubObject appends each object as a child control of the div.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(__ctrl1)
        
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Label
        ' The label and the required-marker span are appended back to back with no literal between
        ' them, so they render next to each other.
        __ctrl2 = Me.__BuildControlGenericField4Label
        __parser.AddParsedSubObject(__ctrl2)
        
        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl3 = Me.__BuildControlGenericField4_Required
        __parser.AddParsedSubObject(__ctrl3)
        
        Dim __ctrl4 As Global.System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control311
        __parser.AddParsedSubObject(__ctrl4)
        
        Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' The editor wrappers follow in a fixed sequence, with a literal between each pair: text,
        ' free text, password, select, radio, then date.
        __ctrl5 = Me.__BuildControlGenericField4TextDiv
        __parser.AddParsedSubObject(__ctrl5)
        
        Dim __ctrl6 As Global.System.Web.UI.LiteralControl
        __ctrl6 = Me.__BuildControl__control314
        __parser.AddParsedSubObject(__ctrl6)
        
        Dim __ctrl7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl7 = Me.__BuildControlGenericField4FreeTextDiv
        __parser.AddParsedSubObject(__ctrl7)
        
        Dim __ctrl8 As Global.System.Web.UI.LiteralControl
        __ctrl8 = Me.__BuildControl__control317
        __parser.AddParsedSubObject(__ctrl8)
        
        Dim __ctrl9 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl9 = Me.__BuildControlGenericField4PasswordDiv
        __parser.AddParsedSubObject(__ctrl9)
        
        Dim __ctrl10 As Global.System.Web.UI.LiteralControl
        __ctrl10 = Me.__BuildControl__control323
        __parser.AddParsedSubObject(__ctrl10)
        
        Dim __ctrl11 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl11 = Me.__BuildControlGenericField4SelectDiv
        __parser.AddParsedSubObject(__ctrl11)
        
        Dim __ctrl12 As Global.System.Web.UI.LiteralControl
        __ctrl12 = Me.__BuildControl__control326
        __parser.AddParsedSubObject(__ctrl12)
        
        Dim __ctrl13 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl13 = Me.__BuildControlGenericField4RadioDiv
        __parser.AddParsedSubObject(__ctrl13)
        
        Dim __ctrl14 As Global.System.Web.UI.LiteralControl
        __ctrl14 = Me.__BuildControl__control329
        __parser.AddParsedSubObject(__ctrl14)
        
        Dim __ctrl15 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl15 = Me.__BuildControlGenericField4DateDiv
        __parser.AddParsedSubObject(__ctrl15)
        
        Dim __ctrl16 As Global.System.Web.UI.LiteralControl
        __ctrl16 = Me.__BuildControl__control333
        __parser.AddParsedSubObject(__ctrl16)
        
        ' The array holds the control, Nothing, two integers and a Boolean. In this class the
        ' Boolean is False for every non-literal control and True for every literal one, and the
        ' integers differ from call to call.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78173, 5099, False})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control334 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control334() As Global.System.Web.UI.LiteralControl
        ' The result is two CR LF pairs (ChrW(13) & ChrW(10)) followed by indentation. It adds
        ' whitespace to the output but no markup.
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 83272, 16, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control335 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control335() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Opens a 645px borderless table, a row, a 140px top-aligned cell and a 140px div, and
        ' leaves all four open. Control337 later closes the div and the cell, so these two
        ' literals must stay paired around the label and the required marker.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    <tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                        <td style=""vertical-align: top; width: 140px;"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                            <div style=""width: 140px;"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 83359, 272, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlGenericField5Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5Label() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        ' The label is assigned to GenericField5Label before it is configured, so page code can
        ' change its text or visibility after construction.
        Me.GenericField5Label = New Global.System.Web.UI.WebControls.Label
        __ctrl = Me.GenericField5Label
        ' The page's stylesheet skin is applied before ID and Text are set. Because of that order,
        ' the values assigned below win over any skin value for the same property.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField5Label"
        ' The caption is fixed here. Any label text that differs at run time has to be assigned
        ' through the GenericField5Label field.
        __ctrl.Text = "Generic Field 5"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 83631, 85, False})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control336 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control336() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' The single asterisk is the whole visible content of the required marker built by
        ' __BuildControlGenericField5_Required.
        __ctrl = New Global.System.Web.UI.LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 83787, 1, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlGenericField5_Required control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' This is a server-side span rather than a Label, so it renders as a bare span tag
        ' carrying its ID and the class set below. Page code can show or hide it through
        ' GenericField5_Required.
        Me.GenericField5_Required = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        __ctrl = Me.GenericField5_Required
        __ctrl.ID = "GenericField5_Required"
        ' The requiredField CSS class is the marker's only styling, so how the asterisk looks
        ' depends entirely on that rule.
        __ctrl.Attributes("class") = "requiredField"
        
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        
        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        ' The only child is the asterisk literal from control336. The span has no other content.
        __ctrl2 = Me.__BuildControl__control336
        __parser.AddParsedSubObject(__ctrl2)
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 83716, 79, False})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control337 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control337() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the 140px div and the label cell opened in control335, then opens the top-aligned
        ' cell that holds all of the editor wrappers that follow. The HTML comment is sent to the
        ' browser as part of the page text.
        __ctrl = New Global.System.Web.UI.LiteralControl("</div>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                        </td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                        <td style=""vertical-align: top;"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                            <!-- Text Field -->" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 83795, 175, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control338 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control338() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Whitespace only; it opens the text wrapper ahead of the text box.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 84016, 34, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlGenericField5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        ' GenericField5 is the plain single-line editor for this field, reached by page code
        ' through this field.
        Me.GenericField5 = New Global.System.Web.UI.WebControls.TextBox
        __ctrl = Me.GenericField5
        ' The skin is applied before ID and Width, for the same reason as on the label: the values
        ' set here take precedence.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField5"
        ' The width is 410 pixels, and the password box uses the same value. The multiline box
        ' uses 408 and the combo box 414, so the editors line up only roughly.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(410.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 84050, 75, False})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control339 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control339() As Global.System.Web.UI.LiteralControl
        ' Whitespace only; it closes the text wrapper's content after the text box.
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 84125, 30, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlGenericField5TextDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5TextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' The wrapper has no attributes besides its ID. Setting GenericField5TextDiv.Visible to
        ' False drops the wrapper and the text box inside it from the rendered output.
        Me.GenericField5TextDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl = Me.GenericField5TextDiv
        __ctrl.ID = "GenericField5TextDiv"
        
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        
        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        ' The wrapper's children are whitespace, the text box, then whitespace. The free-text and
        ' select wrappers use the same three-part pattern.
        __ctrl2 = Me.__BuildControl__control338
        __parser.AddParsedSubObject(__ctrl2)
        
        Dim __ctrl3 As Global.System.Web.UI.WebControls.TextBox
        __ctrl3 = Me.__BuildControlGenericField5
        __parser.AddParsedSubObject(__ctrl3)
        
        Dim __ctrl4 As Global.System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control339
        __parser.AddParsedSubObject(__ctrl4)
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 83970, 191, False})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control340 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control340() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Two line breaks and an HTML comment that marks the start of the free-text section in the
        ' page source.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                            <!-- Free Text Field -->" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 84161, 86, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control341 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control341() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Whitespace only; it opens the free-text wrapper ahead of the multiline box.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 84297, 34, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlGenericField5FreeText control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5FreeText() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        ' GenericField5FreeText is the multiline editor, reached through this field.
        Me.GenericField5FreeText = New Global.System.Web.UI.WebControls.TextBox
        __ctrl = Me.GenericField5FreeText
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField5FreeText"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(408.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(75.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' MultiLine mode renders a textarea instead of an input. Width and Height (408 by 75
        ' pixels) become its inline size, and Rows = 5 becomes its rows attribute; both a height
        ' and a row count are given.
        __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Rows = 5
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 84331, 127, False})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control342 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control342() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Trailing whitespace for the free-text wrapper.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 84458, 30, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlGenericField5FreeTextDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5FreeTextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' The free-text wrapper, which page code can show or hide as a whole through
        ' GenericField5FreeTextDiv.
        Me.GenericField5FreeTextDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl = Me.GenericField5FreeTextDiv
        __ctrl.ID = "GenericField5FreeTextDiv"
        
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        
        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control341
        __parser.AddParsedSubObject(__ctrl2)
        
        Dim __ctrl3 As Global.System.Web.UI.WebControls.TextBox
        ' As in the text wrapper, the editor sits between two whitespace literals.
        __ctrl3 = Me.__BuildControlGenericField5FreeText
        __parser.AddParsedSubObject(__ctrl3)
        
        Dim __ctrl4 As Global.System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control342
        __parser.AddParsedSubObject(__ctrl4)
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 84247, 247, False})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control343 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control343() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Two line breaks and an HTML comment that marks the start of the password section.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                            <!-- Password Field -->" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 84494, 85, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control344 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control344() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Opens a borderless table, a row and a 290px cell for the password box. Control345 closes
        ' that cell and opens the button sub-table, and control348 closes everything that is still
        ' open.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                    <tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                        <td style=""width: 290px;"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 84629, 240, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlGenericField5Password control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5Password() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        ' GenericField5Password is the masked editor, reached through this field.
        Me.GenericField5Password = New Global.System.Web.UI.WebControls.TextBox
        __ctrl = Me.GenericField5Password
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField5Password"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(410.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' Password mode renders an input of type password. ASP.NET does not write a password box's
        ' Text back into the rendered value, so a value assigned on the server will not appear in
        ' the box after the next render.
        __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
        ' The floatLeft class is the only CSS class on the box. The buttons beside it sit in a
        ' separate table cell, not beside it in the same flow.
        __ctrl.CssClass = "floatLeft"
        ' AutoCompleteType.Disabled and the explicit autocomplete="off" attribute both ask the
        ' browser not to offer or store entries for this box.
        __ctrl.AutoCompleteType = System.Web.UI.WebControls.AutoCompleteType.Disabled
        __ctrl.Attributes("autocomplete") = "off"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 84869, 171, False})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control345 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control345() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the password cell and opens a second cell containing a nested borderless table.
        ' The nested table's first top-aligned cell receives the copy div.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                        </td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                        <td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                <tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                    <td valign=""top"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 85040, 372, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlCopyClipboard7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCopyClipboard7() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' This is a plain div, not a button, and HtmlGenericControl raises no server click event.
        ' Any reaction to a click has to come from client-side code that uses its class and
        ' attributes.
        Me.CopyClipboard7 = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl = Me.CopyClipboard7
        __ctrl.Attributes("class") = "multiple"
        __ctrl.ID = "CopyClipboard7"
        ' passwordvalue and clipValue start empty and are rendered as custom attributes. Page code
        ' can set them through CopyClipboard7.Attributes before the page renders.
        __ctrl.Attributes("passwordvalue") = ""
        __ctrl.Attributes("title") = "Copy to clipboard"
        __ctrl.Attributes("clipValue") = ""
        ' The value is two segments joined by "¿", and the first segment is the server ID given to
        ' the password box above. Renaming GenericField5Password means changing this string as
        ' well.
        __ctrl.Attributes("commandargument") = "GenericField5Password¿Filler_So_Split_Works_In_Clipboard.min.js"
        ' The margins are 4px left and 2px top. The reveal button uses the same pair of values, so
        ' the two controls line up in their cells.
        __ctrl.Attributes("style") = "margin-left: 4px; margin-top: 2px;"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 85412, 244, False})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control346 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control346() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the copy cell and opens the top-aligned cell for the reveal button.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                    </td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                    <td valign=""top"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 85656, 188, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlGenericField5VisibilityButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5VisibilityButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton
        ' GenericField5VisibilityButton is an image button, so a click posts the form back and
        ' raises its server click event.
        Me.GenericField5VisibilityButton = New Global.System.Web.UI.WebControls.ImageButton
        __ctrl = Me.GenericField5VisibilityButton
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField5VisibilityButton"
        __ctrl.ImageUrl = "~/images/zoomin.png"
        __ctrl.ToolTip = "Click to toggle password visibility"
        ' Both image buttons take tab index 101. Browsers move through equal tabindex values in
        ' document order, so the reveal button is reached before the generate button.
        __ctrl.TabIndex = CType(101, Short)
        ' CausesValidation is False, so clicking posts back without running the page's validators.
        ' The visibility can therefore be toggled even when other required fields are still empty.
        __ctrl.CausesValidation = False
        ' The key is written as "Style" and goes out as a raw attribute. Its 2px top and 4px left
        ' margins match the copy div's margins.
        __ctrl.Attributes("Style") = "margin-top: 2px; margin-left: 4px;"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 85844, 229, False})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control347 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control347() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' The &nbsp; keeps a visible gap after the reveal button and stops the cell from
        ' collapsing if the button is hidden.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;</td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                    <td valign=""top"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 86073, 140, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlGenericField5GeneratePasswordButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5GeneratePasswordButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton
        ' GenericField5GeneratePasswordButton is the second image button in the sub-table and
        ' shares the reveal button's tab index and validation setting.
        Me.GenericField5GeneratePasswordButton = New Global.System.Web.UI.WebControls.ImageButton
        __ctrl = Me.GenericField5GeneratePasswordButton
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField5GeneratePasswordButton"
        __ctrl.ImageUrl = "~/images/generatepassword.png"
        __ctrl.ToolTip = "Click to generate a new password"
        __ctrl.TabIndex = CType(101, Short)
        ' As with the reveal button, the postback skips page validation, so a password can be
        ' generated before the rest of the form is valid.
        __ctrl.CausesValidation = False
        ' Only a 5px left margin is set. Unlike the reveal button there is no top offset, so the
        ' two images can sit at slightly different heights.
        __ctrl.Attributes("Style") = "margin-left: 5px;"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 86213, 225, False})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control348 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control348() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the generate cell, then the inner row and table, the password cell, and the outer
        ' row and table. These six closing tags balance the tags opened in control344 and
        ' control345, so the password section must keep all of these literals.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;</td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                                </tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                            </table>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                        </td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                    </tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                </table>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 86438, 282, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlGenericField5PasswordDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5PasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' The password wrapper holds the full section. Its children are opening markup, the
        ' password box, a cell break, the copy div, a cell break, the reveal button, a cell break,
        ' the generate button, and the closing markup.
        Me.GenericField5PasswordDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl = Me.GenericField5PasswordDiv
        __ctrl.ID = "GenericField5PasswordDiv"
        
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        
        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control344
        __parser.AddParsedSubObject(__ctrl2)
        
        Dim __ctrl3 As Global.System.Web.UI.WebControls.TextBox
        __ctrl3 = Me.__BuildControlGenericField5Password
        __parser.AddParsedSubObject(__ctrl3)
        
        Dim __ctrl4 As Global.System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control345
        __parser.AddParsedSubObject(__ctrl4)
        
        Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl5 = Me.__BuildControlCopyClipboard7
        __parser.AddParsedSubObject(__ctrl5)
        
        Dim __ctrl6 As Global.System.Web.UI.LiteralControl
        __ctrl6 = Me.__BuildControl__control346
        __parser.AddParsedSubObject(__ctrl6)
        
        Dim __ctrl7 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl7 = Me.__BuildControlGenericField5VisibilityButton
        __parser.AddParsedSubObject(__ctrl7)
        
        Dim __ctrl8 As Global.System.Web.UI.LiteralControl
        __ctrl8 = Me.__BuildControl__control347
        __parser.AddParsedSubObject(__ctrl8)
        
        Dim __ctrl9 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl9 = Me.__BuildControlGenericField5GeneratePasswordButton
        __parser.AddParsedSubObject(__ctrl9)
        
        Dim __ctrl10 As Global.System.Web.UI.LiteralControl
        __ctrl10 = Me.__BuildControl__control348
        __parser.AddParsedSubObject(__ctrl10)
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 84579, 2147, False})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control349 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control349() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Two line breaks and an HTML comment that marks the start of the select-list section.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                            <!-- Select List Field -->" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 86726, 88, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control350 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control350() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Whitespace only; it opens the select wrapper ahead of the combo box.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 86862, 34, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlGenericField5Select control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5Select() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        ' GenericField5Select is a RadComboBox rather than a standard DropDownList, reached
        ' through this field.
        Me.GenericField5Select = New Global.Telerik.Web.UI.RadComboBox
        __ctrl = Me.GenericField5Select
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField5Select"
        ' The stylesheet skin is applied first, then the combo box's own Skin property is set to
        ' "Metro".
        __ctrl.Skin = "Metro"
        __ctrl.CausesValidation = False
        __ctrl.Width = New System.Web.UI.WebControls.Unit(414.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' The width of 414 pixels is the widest of the five editors. MaxHeight caps the open
        ' dropdown list at 220 pixels.
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' The Contains filter matches typed text anywhere in an item's text, not only at its
        ' start. AllowCustomText = False keeps the box from accepting text that is not in the
        ' list, and MarkFirstMatch = False turns off automatic highlighting of the first match.
        __ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        __ctrl.AllowCustomText = False
        __ctrl.MarkFirstMatch = False
        ' The three client handlers are given as JavaScript function names that are resolved in
        ' the browser. Renaming one of those script functions means changing the matching string
        ' here.
        __ctrl.OnClientFocus = "OnClientFocus"
        __ctrl.OnClientItemsRequested = "onItemsRequested"
        __ctrl.OnClientDropDownClosing = "onDropDownClosing"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 86896, 455, False})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control351 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control351() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Trailing whitespace for the select wrapper.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 87351, 30, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlGenericField5SelectDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5SelectDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' The select wrapper, which page code can show or hide as a whole through
        ' GenericField5SelectDiv.
        Me.GenericField5SelectDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl = Me.GenericField5SelectDiv
        __ctrl.ID = "GenericField5SelectDiv"
        
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        
        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control350
        __parser.AddParsedSubObject(__ctrl2)
        
        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBox
        ' The combo box sits between two whitespace literals, the same pattern as the text and
        ' free-text wrappers.
        __ctrl3 = Me.__BuildControlGenericField5Select
        __parser.AddParsedSubObject(__ctrl3)
        
        Dim __ctrl4 As Global.System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control351
        __parser.AddParsedSubObject(__ctrl4)
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 86814, 573, False})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control352 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control352() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Two line breaks and an HTML comment that marks the start of the radio-button section.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                            <!-- Radio Buttons Field -->" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 87387, 90, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control353 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control353() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' A line break followed by 32 spaces of indentation; it adds whitespace only.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 87524, 34, True})
        Return __ctrl
        
    End Function
    
End Class
End Namespace
