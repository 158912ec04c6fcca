Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    '''<summary>
    '''__BuildControl__control782 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control782() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "26"
        ctrl.Value = "26"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 154577, 48, False})

        __BuildControl__control782 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control783 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control783() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "27"
        ctrl.Value = "27"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 154675, 48, False})

        __BuildControl__control783 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control784 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control784() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "28"
        ctrl.Value = "28"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 154773, 48, False})

        __BuildControl__control784 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control785 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control785() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "29"
        ctrl.Value = "29"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 154871, 48, False})

        __BuildControl__control785 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control786 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control786() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "30"
        ctrl.Value = "30"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 154969, 48, False})

        __BuildControl__control786 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control787 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control787() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "31"
        ctrl.Value = "31"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 155067, 48, False})

        __BuildControl__control787 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control788 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control788() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "32"
        ctrl.Value = "32"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 155165, 48, False})

        __BuildControl__control788 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control789 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control789() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "33"
        ctrl.Value = "33"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 155263, 48, False})

        __BuildControl__control789 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control790 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control790() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "34"
        ctrl.Value = "34"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 155361, 48, False})

        __BuildControl__control790 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control791 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control791() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "35"
        ctrl.Value = "35"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 155459, 48, False})

        __BuildControl__control791 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control792 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control792() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "36"
        ctrl.Value = "36"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 155557, 48, False})

        __BuildControl__control792 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control793 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control793() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "37"
        ctrl.Value = "37"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 155655, 48, False})

        __BuildControl__control793 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control794 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control794() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "38"
        ctrl.Value = "38"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 155753, 48, False})

        __BuildControl__control794 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control795 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control795() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "39"
        ctrl.Value = "39"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 155851, 48, False})

        __BuildControl__control795 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control796 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control796() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "40"
        ctrl.Value = "40"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 155949, 48, False})

        __BuildControl__control796 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control797 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control797() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "41"
        ctrl.Value = "41"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 156047, 48, False})

        __BuildControl__control797 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control798 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control798() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "42"
        ctrl.Value = "42"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 156145, 48, False})

        __BuildControl__control798 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control799 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control799() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "43"
        ctrl.Value = "43"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 156243, 48, False})

        __BuildControl__control799 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control800 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control800() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "44"
        ctrl.Value = "44"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 156341, 48, False})

        __BuildControl__control800 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control801 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control801() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "45"
        ctrl.Value = "45"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 156439, 48, False})

        __BuildControl__control801 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control802 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control802() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "46"
        ctrl.Value = "46"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 156537, 48, False})

        __BuildControl__control802 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control803 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control803() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "47"
        ctrl.Value = "47"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 156635, 48, False})

        __BuildControl__control803 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control804 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control804() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "48"
        ctrl.Value = "48"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 156733, 48, False})

        __BuildControl__control804 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control805 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control805() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "49"
        ctrl.Value = "49"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 156831, 48, False})

        __BuildControl__control805 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control806 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control806() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "50"
        ctrl.Value = "50"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 156929, 48, False})

        __BuildControl__control806 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control807 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control807() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "51"
        ctrl.Value = "51"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 157027, 48, False})

        __BuildControl__control807 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control808 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control808() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "52"
        ctrl.Value = "52"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 157125, 48, False})

        __BuildControl__control808 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control809 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control809() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "53"
        ctrl.Value = "53"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 157223, 48, False})

        __BuildControl__control809 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control810 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control810() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "54"
        ctrl.Value = "54"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 157321, 48, False})

        __BuildControl__control810 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control811 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control811() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "55"
        ctrl.Value = "55"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 157419, 48, False})

        __BuildControl__control811 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control812 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control812() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "56"
        ctrl.Value = "56"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 157517, 48, False})

        __BuildControl__control812 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control813 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control813() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "57"
        ctrl.Value = "57"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 157615, 48, False})

        __BuildControl__control813 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control814 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control814() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "58"
        ctrl.Value = "58"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 157713, 48, False})

        __BuildControl__control814 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control815 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control815() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "59"
        ctrl.Value = "59"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 157811, 48, False})

        __BuildControl__control815 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control755 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control755(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl23 As Telerik.Web.UI.RadComboBoxItem
        __ctrl23 = Me.__BuildControl__control756()
        __ctrl.Add(__ctrl23)

        Dim __ctrl24 As Telerik.Web.UI.RadComboBoxItem
        __ctrl24 = Me.__BuildControl__control757()
        __ctrl.Add(__ctrl24)

        Dim __ctrl25 As Telerik.Web.UI.RadComboBoxItem
        __ctrl25 = Me.__BuildControl__control758()
        __ctrl.Add(__ctrl25)

        Dim __ctrl26 As Telerik.Web.UI.RadComboBoxItem
        __ctrl26 = Me.__BuildControl__control759()
        __ctrl.Add(__ctrl26)

        Dim __ctrl27 As Telerik.Web.UI.RadComboBoxItem
        __ctrl27 = Me.__BuildControl__control760()
        __ctrl.Add(__ctrl27)

        Dim __ctrl28 As Telerik.Web.UI.RadComboBoxItem
        __ctrl28 = Me.__BuildControl__control761()
        __ctrl.Add(__ctrl28)

        Dim __ctrl29 As Telerik.Web.UI.RadComboBoxItem
        __ctrl29 = Me.__BuildControl__control762()
        __ctrl.Add(__ctrl29)

        Dim __ctrl30 As Telerik.Web.UI.RadComboBoxItem
        __ctrl30 = Me.__BuildControl__control763()
        __ctrl.Add(__ctrl30)

        Dim __ctrl31 As Telerik.Web.UI.RadComboBoxItem
        __ctrl31 = Me.__BuildControl__control764()
        __ctrl.Add(__ctrl31)

        Dim __ctrl32 As Telerik.Web.UI.RadComboBoxItem
        __ctrl32 = Me.__BuildControl__control765()
        __ctrl.Add(__ctrl32)

        Dim __ctrl33 As Telerik.Web.UI.RadComboBoxItem
        __ctrl33 = Me.__BuildControl__control766()
        __ctrl.Add(__ctrl33)

        Dim __ctrl34 As Telerik.Web.UI.RadComboBoxItem
        __ctrl34 = Me.__BuildControl__control767()
        __ctrl.Add(__ctrl34)

        Dim __ctrl35 As Telerik.Web.UI.RadComboBoxItem
        __ctrl35 = Me.__BuildControl__control768()
        __ctrl.Add(__ctrl35)

        Dim __ctrl36 As Telerik.Web.UI.RadComboBoxItem
        __ctrl36 = Me.__BuildControl__control769()
        __ctrl.Add(__ctrl36)

        Dim __ctrl37 As Telerik.Web.UI.RadComboBoxItem
        __ctrl37 = Me.__BuildControl__control770()
        __ctrl.Add(__ctrl37)

        Dim __ctrl38 As Telerik.Web.UI.RadComboBoxItem
        __ctrl38 = Me.__BuildControl__control771()
        __ctrl.Add(__ctrl38)

        Dim __ctrl39 As Telerik.Web.UI.RadComboBoxItem
        __ctrl39 = Me.__BuildControl__control772()
        __ctrl.Add(__ctrl39)

        Dim __ctrl40 As Telerik.Web.UI.RadComboBoxItem
        __ctrl40 = Me.__BuildControl__control773()
        __ctrl.Add(__ctrl40)

        Dim __ctrl41 As Telerik.Web.UI.RadComboBoxItem
        __ctrl41 = Me.__BuildControl__control774()
        __ctrl.Add(__ctrl41)

        Dim __ctrl42 As Telerik.Web.UI.RadComboBoxItem
        __ctrl42 = Me.__BuildControl__control775()
        __ctrl.Add(__ctrl42)

        Dim __ctrl43 As Telerik.Web.UI.RadComboBoxItem
        __ctrl43 = Me.__BuildControl__control776()
        __ctrl.Add(__ctrl43)

        Dim __ctrl44 As Telerik.Web.UI.RadComboBoxItem
        __ctrl44 = Me.__BuildControl__control777()
        __ctrl.Add(__ctrl44)

        Dim __ctrl45 As Telerik.Web.UI.RadComboBoxItem
        __ctrl45 = Me.__BuildControl__control778()
        __ctrl.Add(__ctrl45)

        Dim __ctrl46 As Telerik.Web.UI.RadComboBoxItem
        __ctrl46 = Me.__BuildControl__control779()
        __ctrl.Add(__ctrl46)

        Dim __ctrl47 As Telerik.Web.UI.RadComboBoxItem
        __ctrl47 = Me.__BuildControl__control780()
        __ctrl.Add(__ctrl47)

        Dim __ctrl48 As Telerik.Web.UI.RadComboBoxItem
        __ctrl48 = Me.__BuildControl__control781()
        __ctrl.Add(__ctrl48)

        Dim __ctrl49 As Telerik.Web.UI.RadComboBoxItem
        __ctrl49 = Me.__BuildControl__control782()
        __ctrl.Add(__ctrl49)

        Dim __ctrl50 As Telerik.Web.UI.RadComboBoxItem
        __ctrl50 = Me.__BuildControl__control783()
        __ctrl.Add(__ctrl50)

        Dim __ctrl51 As Telerik.Web.UI.RadComboBoxItem
        __ctrl51 = Me.__BuildControl__control784()
        __ctrl.Add(__ctrl51)

        Dim __ctrl52 As Telerik.Web.UI.RadComboBoxItem
        __ctrl52 = Me.__BuildControl__control785()
        __ctrl.Add(__ctrl52)

        Dim __ctrl53 As Telerik.Web.UI.RadComboBoxItem
        __ctrl53 = Me.__BuildControl__control786()
        __ctrl.Add(__ctrl53)

        Dim __ctrl54 As Telerik.Web.UI.RadComboBoxItem
        __ctrl54 = Me.__BuildControl__control787()
        __ctrl.Add(__ctrl54)

        Dim __ctrl55 As Telerik.Web.UI.RadComboBoxItem
        __ctrl55 = Me.__BuildControl__control788()
        __ctrl.Add(__ctrl55)

        Dim __ctrl56 As Telerik.Web.UI.RadComboBoxItem
        __ctrl56 = Me.__BuildControl__control789()
        __ctrl.Add(__ctrl56)

        Dim __ctrl57 As Telerik.Web.UI.RadComboBoxItem
        __ctrl57 = Me.__BuildControl__control790()
        __ctrl.Add(__ctrl57)

        Dim __ctrl58 As Telerik.Web.UI.RadComboBoxItem
        __ctrl58 = Me.__BuildControl__control791()
        __ctrl.Add(__ctrl58)

        Dim __ctrl59 As Telerik.Web.UI.RadComboBoxItem
        __ctrl59 = Me.__BuildControl__control792()
        __ctrl.Add(__ctrl59)

        Dim __ctrl60 As Telerik.Web.UI.RadComboBoxItem
        __ctrl60 = Me.__BuildControl__control793()
        __ctrl.Add(__ctrl60)

        Dim __ctrl61 As Telerik.Web.UI.RadComboBoxItem
        __ctrl61 = Me.__BuildControl__control794()
        __ctrl.Add(__ctrl61)

        Dim __ctrl62 As Telerik.Web.UI.RadComboBoxItem
        __ctrl62 = Me.__BuildControl__control795()
        __ctrl.Add(__ctrl62)

        Dim __ctrl63 As Telerik.Web.UI.RadComboBoxItem
        __ctrl63 = Me.__BuildControl__control796()
        __ctrl.Add(__ctrl63)

        Dim __ctrl64 As Telerik.Web.UI.RadComboBoxItem
        __ctrl64 = Me.__BuildControl__control797()
        __ctrl.Add(__ctrl64)

        Dim __ctrl65 As Telerik.Web.UI.RadComboBoxItem
        __ctrl65 = Me.__BuildControl__control798()
        __ctrl.Add(__ctrl65)

        Dim __ctrl66 As Telerik.Web.UI.RadComboBoxItem
        __ctrl66 = Me.__BuildControl__control799()
        __ctrl.Add(__ctrl66)

        Dim __ctrl67 As Telerik.Web.UI.RadComboBoxItem
        __ctrl67 = Me.__BuildControl__control800()
        __ctrl.Add(__ctrl67)

        Dim __ctrl68 As Telerik.Web.UI.RadComboBoxItem
        __ctrl68 = Me.__BuildControl__control801()
        __ctrl.Add(__ctrl68)

        Dim __ctrl69 As Telerik.Web.UI.RadComboBoxItem
        __ctrl69 = Me.__BuildControl__control802()
        __ctrl.Add(__ctrl69)

        Dim __ctrl70 As Telerik.Web.UI.RadComboBoxItem
        __ctrl70 = Me.__BuildControl__control803()
        __ctrl.Add(__ctrl70)

        Dim __ctrl71 As Telerik.Web.UI.RadComboBoxItem
        __ctrl71 = Me.__BuildControl__control804()
        __ctrl.Add(__ctrl71)

        Dim __ctrl72 As Telerik.Web.UI.RadComboBoxItem
        __ctrl72 = Me.__BuildControl__control805()
        __ctrl.Add(__ctrl72)

        Dim __ctrl73 As Telerik.Web.UI.RadComboBoxItem
        __ctrl73 = Me.__BuildControl__control806()
        __ctrl.Add(__ctrl73)

        Dim __ctrl74 As Telerik.Web.UI.RadComboBoxItem
        __ctrl74 = Me.__BuildControl__control807()
        __ctrl.Add(__ctrl74)

        Dim __ctrl75 As Telerik.Web.UI.RadComboBoxItem
        __ctrl75 = Me.__BuildControl__control808()
        __ctrl.Add(__ctrl75)

        Dim __ctrl76 As Telerik.Web.UI.RadComboBoxItem
        __ctrl76 = Me.__BuildControl__control809()
        __ctrl.Add(__ctrl76)

        Dim __ctrl77 As Telerik.Web.UI.RadComboBoxItem
        __ctrl77 = Me.__BuildControl__control810()
        __ctrl.Add(__ctrl77)

        Dim __ctrl78 As Telerik.Web.UI.RadComboBoxItem
        __ctrl78 = Me.__BuildControl__control811()
        __ctrl.Add(__ctrl78)

        Dim __ctrl79 As Telerik.Web.UI.RadComboBoxItem
        __ctrl79 = Me.__BuildControl__control812()
        __ctrl.Add(__ctrl79)

        Dim __ctrl80 As Telerik.Web.UI.RadComboBoxItem
        __ctrl80 = Me.__BuildControl__control813()
        __ctrl.Add(__ctrl80)

        Dim __ctrl81 As Telerik.Web.UI.RadComboBoxItem
        __ctrl81 = Me.__BuildControl__control814()
        __ctrl.Add(__ctrl81)

        Dim __ctrl82 As Telerik.Web.UI.RadComboBoxItem
        __ctrl82 = Me.__BuildControl__control815()
        __ctrl.Add(__ctrl82)
    End Sub

End Class
End Namespace
