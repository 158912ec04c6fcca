Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    '''<summary>
    '''__BuildControl__control677 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control677() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "18"
        ctrl.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142615, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control678 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control678() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "19"
        ctrl.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142713, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control679 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control679() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "20"
        ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142811, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control680 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control680() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "21"
        ctrl.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142909, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control681 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control681() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "22"
        ctrl.Value = "22"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 143007, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control682 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control682() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "23"
        ctrl.Value = "23"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 143105, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control683 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control683() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "24"
        ctrl.Value = "24"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 143203, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control684 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control684() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "25"
        ctrl.Value = "25"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 143301, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control685 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control685() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "26"
        ctrl.Value = "26"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 143399, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control686 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control686() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "27"
        ctrl.Value = "27"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 143497, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control687 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control687() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "28"
        ctrl.Value = "28"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 143595, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control688 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control688() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "29"
        ctrl.Value = "29"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 143693, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control689 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control689() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "30"
        ctrl.Value = "30"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 143791, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control690 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control690() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "31"
        ctrl.Value = "31"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 143889, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control691 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control691() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "32"
        ctrl.Value = "32"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 143987, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control692 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control692() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "33"
        ctrl.Value = "33"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 144085, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control693 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control693() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "34"
        ctrl.Value = "34"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 144183, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control694 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control694() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "35"
        ctrl.Value = "35"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 144281, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control695 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control695() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "36"
        ctrl.Value = "36"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 144379, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control696 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control696() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "37"
        ctrl.Value = "37"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 144477, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control697 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control697() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "38"
        ctrl.Value = "38"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 144575, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control698 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control698() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "39"
        ctrl.Value = "39"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 144673, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control699 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control699() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "40"
        ctrl.Value = "40"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 144771, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control700 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control700() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "41"
        ctrl.Value = "41"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 144869, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control701 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control701() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "42"
        ctrl.Value = "42"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 144967, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control702 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control702() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "43"
        ctrl.Value = "43"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 145065, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control703 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control703() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "44"
        ctrl.Value = "44"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 145163, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control704 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control704() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "45"
        ctrl.Value = "45"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 145261, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control705 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control705() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "46"
        ctrl.Value = "46"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 145359, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control706 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control706() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "47"
        ctrl.Value = "47"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 145457, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control707 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control707() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "48"
        ctrl.Value = "48"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 145555, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control708 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control708() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "49"
        ctrl.Value = "49"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 145653, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control709 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control709() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "50"
        ctrl.Value = "50"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 145751, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control710 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control710() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "51"
        ctrl.Value = "51"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 145849, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control711 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control711() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "52"
        ctrl.Value = "52"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 145947, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control712 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control712() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "53"
        ctrl.Value = "53"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 146045, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control713 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control713() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "54"
        ctrl.Value = "54"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 146143, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control714 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control714() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "55"
        ctrl.Value = "55"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 146241, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control715 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control715() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "56"
        ctrl.Value = "56"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 146339, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control716 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control716() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "57"
        ctrl.Value = "57"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 146437, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control717 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control717() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "58"
        ctrl.Value = "58"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 146535, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control718 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control718() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "59"
        ctrl.Value = "59"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 146633, 48, False})
        Return ctrl
    End Function
End Class
End Namespace
