Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    '''<summary>
    '''__BuildControl__control743 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control743() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "13"

        __ctrl.Value = "13"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 150634, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control744 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control744() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "14"

        __ctrl.Value = "14"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 150724, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control745 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control745() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "15"

        __ctrl.Value = "15"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 150814, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control746 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control746() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "16"

        __ctrl.Value = "16"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 150904, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control747 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control747() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "17"

        __ctrl.Value = "17"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 150994, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control748 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control748() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "18"

        __ctrl.Value = "18"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 151084, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control749 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control749() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "19"

        __ctrl.Value = "19"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 151174, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control750 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control750() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "20"

        __ctrl.Value = "20"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 151264, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control751 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control751() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "21"

        __ctrl.Value = "21"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 151354, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control752 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control752() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "22"

        __ctrl.Value = "22"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 151444, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control753 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control753() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "23"

        __ctrl.Value = "23"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 151534, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control729 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control729(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control730
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control731
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control732
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control733
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control734
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control735
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control736
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control737
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control738
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control739
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control740
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control741
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control742
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control743
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control744
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control745
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control746
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control747
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control748
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control749
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control750
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control751
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control752
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control753
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControlVal_HourRadComboBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlVal_HourRadComboBox() As Global.Telerik.Web.UI.RadComboBox


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.Val_HourRadComboBox = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Val_HourRadComboBox"

        __ctrl.Skin = "Metro"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(45, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(280, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.DropDownCssClass = "multipleRowsColumns"

        Me.__BuildControl__control729(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 149229, 2455, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control754 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control754() As Global.System.Web.UI.LiteralControl


        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                &nbsp;H" & _
                "our&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 151684, 92, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control756 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control756() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "00"

        __ctrl.Value = "00"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 152029, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control757 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control757() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "01"

        __ctrl.Value = "01"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 152127, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control758 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control758() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "02"

        __ctrl.Value = "02"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 152225, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control759 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control759() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "03"

        __ctrl.Value = "03"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 152323, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control760 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control760() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "04"

        __ctrl.Value = "04"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 152421, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control761 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control761() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "05"

        __ctrl.Value = "05"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 152519, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control762 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control762() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "06"

        __ctrl.Value = "06"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 152617, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control763 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control763() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "07"

        __ctrl.Value = "07"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 152715, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control764 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control764() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "08"

        __ctrl.Value = "08"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 152813, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control765 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control765() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "09"

        __ctrl.Value = "09"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 152911, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control766 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control766() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "10"

        __ctrl.Value = "10"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153009, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control767 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control767() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "11"

        __ctrl.Value = "11"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153107, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control768 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control768() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "12"

        __ctrl.Value = "12"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153205, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control769 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control769() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "13"

        __ctrl.Value = "13"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153303, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control770 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control770() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "14"

        __ctrl.Value = "14"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153401, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control771 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control771() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "15"

        __ctrl.Value = "15"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153499, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control772 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control772() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "16"

        __ctrl.Value = "16"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153597, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control773 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control773() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "17"

        __ctrl.Value = "17"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153695, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control774 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control774() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "18"

        __ctrl.Value = "18"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153793, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control775 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control775() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "19"

        __ctrl.Value = "19"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153891, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control776 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control776() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "20"

        __ctrl.Value = "20"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153989, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control777 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control777() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "21"

        __ctrl.Value = "21"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154087, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control778 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control778() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "22"

        __ctrl.Value = "22"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154185, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control779 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control779() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "23"

        __ctrl.Value = "23"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154283, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control780 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control780() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "24"

        __ctrl.Value = "24"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154381, 48, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control781 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control781() As Global.Telerik.Web.UI.RadComboBoxItem


        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "25"

        __ctrl.Value = "25"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154479, 48, False})
        Return __ctrl

    End Function

End Class
End Namespace
