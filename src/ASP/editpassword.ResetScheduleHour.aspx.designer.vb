Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control638() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim radcomboboxitem6 As Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem6 = New Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem6.ApplyStyleSheetSkin(Me)
        radcomboboxitem6.Text = "05"
        radcomboboxitem6.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {radcomboboxitem6, Nothing, 138737, 48, False})
        Return radcomboboxitem6
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control639() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim radcomboboxitem7 As Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem7 = New Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem7.ApplyStyleSheetSkin(Me)
        radcomboboxitem7.Text = "06"
        radcomboboxitem7.Value = "06"
        Me.__PageInspector_SetTraceData(New Object() {radcomboboxitem7, Nothing, 138827, 48, False})
        Return radcomboboxitem7
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control640() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim radcomboboxitem8 As Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem8 = New Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem8.ApplyStyleSheetSkin(Me)
        radcomboboxitem8.Text = "07"
        radcomboboxitem8.Value = "07"
        Me.__PageInspector_SetTraceData(New Object() {radcomboboxitem8, Nothing, 138917, 48, False})
        Return radcomboboxitem8
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control641() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim radcomboboxitem9 As Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem9 = New Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem9.ApplyStyleSheetSkin(Me)
        radcomboboxitem9.Text = "08"
        radcomboboxitem9.Value = "08"
        Me.__PageInspector_SetTraceData(New Object() {radcomboboxitem9, Nothing, 139007, 48, False})
        Return radcomboboxitem9
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control642() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim radcomboboxitem10 As Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem10 = New Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem10.ApplyStyleSheetSkin(Me)
        radcomboboxitem10.Text = "09"
        radcomboboxitem10.Value = "09"
        Me.__PageInspector_SetTraceData(New Object() {radcomboboxitem10, Nothing, 139097, 48, False})
        Return radcomboboxitem10
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control643() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim radcomboboxitem11 As Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem11 = New Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem11.ApplyStyleSheetSkin(Me)
        radcomboboxitem11.Text = "10"
        radcomboboxitem11.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {radcomboboxitem11, Nothing, 139187, 48, False})
        Return radcomboboxitem11
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control644() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim radcomboboxitem12 As Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem12 = New Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem12.ApplyStyleSheetSkin(Me)
        radcomboboxitem12.Text = "11"
        radcomboboxitem12.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {radcomboboxitem12, Nothing, 139277, 48, False})
        Return radcomboboxitem12
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control645() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim radcomboboxitem13 As Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem13 = New Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem13.ApplyStyleSheetSkin(Me)
        radcomboboxitem13.Text = "12"
        radcomboboxitem13.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {radcomboboxitem13, Nothing, 139367, 48, False})
        Return radcomboboxitem13
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control646() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim radcomboboxitem14 As Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem14 = New Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem14.ApplyStyleSheetSkin(Me)
        radcomboboxitem14.Text = "13"
        radcomboboxitem14.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {radcomboboxitem14, Nothing, 139457, 48, False})
        Return radcomboboxitem14
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control647() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim radcomboboxitem15 As Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem15 = New Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem15.ApplyStyleSheetSkin(Me)
        radcomboboxitem15.Text = "14"
        radcomboboxitem15.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {radcomboboxitem15, Nothing, 139547, 48, False})
        Return radcomboboxitem15
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control648() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim radcomboboxitem16 As Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem16 = New Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem16.ApplyStyleSheetSkin(Me)
        radcomboboxitem16.Text = "15"
        radcomboboxitem16.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {radcomboboxitem16, Nothing, 139637, 48, False})
        Return radcomboboxitem16
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control649() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim radcomboboxitem17 As Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem17 = New Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem17.ApplyStyleSheetSkin(Me)
        radcomboboxitem17.Text = "16"
        radcomboboxitem17.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {radcomboboxitem17, Nothing, 139727, 48, False})
        Return radcomboboxitem17
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control650() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim radcomboboxitem18 As Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem18 = New Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem18.ApplyStyleSheetSkin(Me)
        radcomboboxitem18.Text = "17"
        radcomboboxitem18.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {radcomboboxitem18, Nothing, 139817, 48, False})
        Return radcomboboxitem18
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control651() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim radcomboboxitem19 As Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem19 = New Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem19.ApplyStyleSheetSkin(Me)
        radcomboboxitem19.Text = "18"
        radcomboboxitem19.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {radcomboboxitem19, Nothing, 139907, 48, False})
        Return radcomboboxitem19
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control652() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim radcomboboxitem20 As Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem20 = New Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem20.ApplyStyleSheetSkin(Me)
        radcomboboxitem20.Text = "19"
        radcomboboxitem20.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {radcomboboxitem20, Nothing, 139997, 48, False})
        Return radcomboboxitem20
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control653() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim radcomboboxitem21 As Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem21 = New Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem21.ApplyStyleSheetSkin(Me)
        radcomboboxitem21.Text = "20"
        radcomboboxitem21.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {radcomboboxitem21, Nothing, 140087, 48, False})
        Return radcomboboxitem21
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control654() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim radcomboboxitem22 As Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem22 = New Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem22.ApplyStyleSheetSkin(Me)
        radcomboboxitem22.Text = "21"
        radcomboboxitem22.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {radcomboboxitem22, Nothing, 140177, 48, False})
        Return radcomboboxitem22
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control655() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim radcomboboxitem23 As Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem23 = New Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem23.ApplyStyleSheetSkin(Me)
        radcomboboxitem23.Text = "22"
        radcomboboxitem23.Value = "22"
        Me.__PageInspector_SetTraceData(New Object() {radcomboboxitem23, Nothing, 140267, 48, False})
        Return radcomboboxitem23
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control656() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim radcomboboxitem24 As Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem24 = New Global.Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem24.ApplyStyleSheetSkin(Me)
        radcomboboxitem24.Text = "23"
        radcomboboxitem24.Value = "23"
        Me.__PageInspector_SetTraceData(New Object() {radcomboboxitem24, Nothing, 140357, 48, False})
        Return radcomboboxitem24
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control632(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim radcomboboxitem1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control633()
        __ctrl.Add(radcomboboxitem1)
        Dim radcomboboxitem2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control634()
        __ctrl.Add(radcomboboxitem2)
        Dim radcomboboxitem3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control635()
        __ctrl.Add(radcomboboxitem3)
        Dim radcomboboxitem4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control636()
        __ctrl.Add(radcomboboxitem4)
        Dim radcomboboxitem5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control637()
        __ctrl.Add(radcomboboxitem5)
        Dim radcomboboxitem6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control638()
        __ctrl.Add(radcomboboxitem6)
        Dim radcomboboxitem7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control639()
        __ctrl.Add(radcomboboxitem7)
        Dim radcomboboxitem8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control640()
        __ctrl.Add(radcomboboxitem8)
        Dim radcomboboxitem9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control641()
        __ctrl.Add(radcomboboxitem9)
        Dim radcomboboxitem10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control642()
        __ctrl.Add(radcomboboxitem10)
        Dim radcomboboxitem11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control643()
        __ctrl.Add(radcomboboxitem11)
        Dim radcomboboxitem12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control644()
        __ctrl.Add(radcomboboxitem12)
        Dim radcomboboxitem13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control645()
        __ctrl.Add(radcomboboxitem13)
        Dim radcomboboxitem14 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control646()
        __ctrl.Add(radcomboboxitem14)
        Dim radcomboboxitem15 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control647()
        __ctrl.Add(radcomboboxitem15)
        Dim radcomboboxitem16 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control648()
        __ctrl.Add(radcomboboxitem16)
        Dim radcomboboxitem17 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control649()
        __ctrl.Add(radcomboboxitem17)
        Dim radcomboboxitem18 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control650()
        __ctrl.Add(radcomboboxitem18)
        Dim radcomboboxitem19 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control651()
        __ctrl.Add(radcomboboxitem19)
        Dim radcomboboxitem20 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control652()
        __ctrl.Add(radcomboboxitem20)
        Dim radcomboboxitem21 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control653()
        __ctrl.Add(radcomboboxitem21)
        Dim radcomboboxitem22 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control654()
        __ctrl.Add(radcomboboxitem22)
        Dim radcomboboxitem23 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control655()
        __ctrl.Add(radcomboboxitem23)
        Dim radcomboboxitem24 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control656()
        __ctrl.Add(radcomboboxitem24)
    End Sub

    '''<summary>
    '''Control __BuildControlAG_HourRadComboBox.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAG_HourRadComboBox() As Global.Telerik.Web.UI.RadComboBox

        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.AG_HourRadComboBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AG_HourRadComboBox"
        CType(ctrl, Global.Telerik.Web.UI.RadDataBoundControl).Skin = "Metro"
        CType(ctrl, Global.Telerik.Web.UI.RadDataBoundControl).Width = New Global.System.Web.UI.WebControls.Unit(45.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(280.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.DropDownCssClass = "multipleRowsColumns"
        Me.__BuildControl__control632(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 138053, 2454, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control657.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control657() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                                &nbsp;Hour&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140507, 92, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control659.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control659() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "00"
        ctrl.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140851, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control660.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control660() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "01"
        ctrl.Value = "01"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140949, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control661.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control661() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "02"
        ctrl.Value = "02"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141047, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control662.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control662() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "03"
        ctrl.Value = "03"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141145, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control663.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control663() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "04"
        ctrl.Value = "04"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141243, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control664.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control664() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "05"
        ctrl.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141341, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control665.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control665() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "06"
        ctrl.Value = "06"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141439, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control666.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control666() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "07"
        ctrl.Value = "07"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141537, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control667.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control667() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "08"
        ctrl.Value = "08"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141635, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control668.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control668() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "09"
        ctrl.Value = "09"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141733, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control669.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control669() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "10"
        ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141831, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control670.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control670() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "11"
        ctrl.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141929, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control671.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control671() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "12"
        ctrl.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142027, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control672.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control672() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "13"
        ctrl.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142125, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control673.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control673() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "14"
        ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142223, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control674.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control674() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "15"
        ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142321, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control675.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control675() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "16"
        ctrl.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142419, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control676.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control676() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "17"
        ctrl.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142517, 48, False})
        Return ctrl
    End Function

End Class
End Namespace
