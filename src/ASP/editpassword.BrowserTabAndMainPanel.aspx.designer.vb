Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlVal_MinuteRadComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.Val_MinuteRadComboBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Val_MinuteRadComboBox"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(45R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(280R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownCssClass = "multipleRowsColumns"
        Me.__BuildControl__control755(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 151776, 6201, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control816() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                &nbsp;Minute" & vbCrLf & "                            </div>" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 157977, 108, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlValidationScriptDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ValidationScriptDiv = __ctrl
        __ctrl.ID = "ValidationScriptDiv"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control724())
        __parser.AddParsedSubObject(Me.__BuildControlValidationScripts())
        __parser.AddParsedSubObject(Me.__BuildControl__control727())
        __parser.AddParsedSubObject(Me.__BuildControlValidatewithPrivAccount())
        __parser.AddParsedSubObject(Me.__BuildControl__control728())
        __parser.AddParsedSubObject(Me.__BuildControlVal_HourRadComboBox())
        __parser.AddParsedSubObject(Me.__BuildControl__control754())
        __parser.AddParsedSubObject(Me.__BuildControlVal_MinuteRadComboBox())
        __parser.AddParsedSubObject(Me.__BuildControl__control816())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 148055, 10036, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control817() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                   </div>" & vbCrLf & "                </fieldset>" & vbCrLf & "            </div>" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 158091, 86, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPasswordValidationTab() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.PasswordValidationTab = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordValidationTab"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; background-color: White; z-index: 100;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control723())
        __parser.AddParsedSubObject(Me.__BuildControlValidationScriptDiv())
        __parser.AddParsedSubObject(Me.__BuildControl__control817())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 147409, 10790, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control818() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        <!-- End of Validation Schedule Tab -->  " & vbCrLf & vbCrLf & "        <!-- Beginning of Browser Form Fields Tab (need background White and style settings so ajaxToolkit:PasswordStrength doesn't show cross tab. Also setting height above in javascript)-->" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 158199, 256, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control819() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            <div id=""BrowserOuterDiv"" style=""padding: 10px; float: left;"">" & vbCrLf & "                The Browser Extension for Passwordstate stores the 'names' of the HTML Login elements for a web site. If <br />you need to manually change these for any reason, you can do so by modifying the values below." & vbCrLf & "                <br /><br />" & vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 150px; height: 28px;"">" & vbCrLf & "                        <div style=""float: left;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 158575, 537, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabel6() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label()
        Me.Label6 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label6"
        __ctrl.Text = "UserName Field Name:"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 159112, 78, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control820() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td>" & vbCrLf & "                        <div style=""float: left; width: 275px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 159190, 125, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlWebUser_ID() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.WebUser_ID = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "WebUser_ID"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 200
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 159315, 88, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control821() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 150px; height: 28px;"">" & vbCrLf & "                        <div style=""float: left;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 159403, 200, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabel8() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label()
        Me.Label8 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label8"
        __ctrl.Text = "Password Field Name:"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 159603, 78, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control822() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td>" & vbCrLf & "                        <div style=""float: left; width: 275px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 159681, 125, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlWebPassword_ID() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.WebPassword_ID = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "WebPassword_ID"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 200
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 159806, 92, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control823() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            </div>" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 159898, 116, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlBrowserPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.BrowserPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BrowserPage"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; background-color: White; z-index: 100;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control819())
        __parser.AddParsedSubObject(Me.__BuildControlLabel6())
        __parser.AddParsedSubObject(Me.__BuildControl__control820())
        __parser.AddParsedSubObject(Me.__BuildControlWebUser_ID())
        __parser.AddParsedSubObject(Me.__BuildControl__control821())
        __parser.AddParsedSubObject(Me.__BuildControlLabel8())
        __parser.AddParsedSubObject(Me.__BuildControl__control822())
        __parser.AddParsedSubObject(Me.__BuildControlWebPassword_ID())
        __parser.AddParsedSubObject(Me.__BuildControl__control823())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 158455, 1581, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control824() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        <!-- End of Browser Form Fields Tab -->  " & vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160036, 65, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadMultiPage1() As Global.Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Global.Telerik.Web.UI.RadMultiPage
        __ctrl = New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPage1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadMultiPage1"
        __ctrl.SelectedIndex = 0
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(704R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssClass = "multiPage"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control189())
        __parser.AddParsedSubObject(Me.__BuildControlPasswordDetailsPage())
        __parser.AddParsedSubObject(Me.__BuildControl__control558())
        __parser.AddParsedSubObject(Me.__BuildControlNotesPage())
        __parser.AddParsedSubObject(Me.__BuildControl__control567())
        __parser.AddParsedSubObject(Me.__BuildControlSecurityPage())
        __parser.AddParsedSubObject(Me.__BuildControl__control615())
        __parser.AddParsedSubObject(Me.__BuildControlADActionsTab())
        __parser.AddParsedSubObject(Me.__BuildControl__control621())
        __parser.AddParsedSubObject(Me.__BuildControlPasswordResetOptionsTab())
        __parser.AddParsedSubObject(Me.__BuildControl__control722())
        __parser.AddParsedSubObject(Me.__BuildControlPasswordValidationTab())
        __parser.AddParsedSubObject(Me.__BuildControl__control818())
        __parser.AddParsedSubObject(Me.__BuildControlBrowserPage())
        __parser.AddParsedSubObject(Me.__BuildControl__control824())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56307, 103817, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control825() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(" " & vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160124, 13, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlwrapper() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.wrapper = __ctrl
        __ctrl.ID = "wrapper"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; text-align: left;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control179())
        __parser.AddParsedSubObject(Me.__BuildControlRadTabStrip1())
        __parser.AddParsedSubObject(Me.__BuildControl__control188())
        __parser.AddParsedSubObject(Me.__BuildControlRadMultiPage1())
        __parser.AddParsedSubObject(Me.__BuildControl__control825())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55224, 104919, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control826() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160143, 9, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadAjaxPanel1() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.RadAjaxPanel1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadAjaxPanel1"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control178())
        __parser.AddParsedSubObject(Me.__BuildControlwrapper())
        __parser.AddParsedSubObject(Me.__BuildControl__control826())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55158, 105017, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control827() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "     </div>" & vbCrLf & "            </div>" & vbCrLf & "     ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160175, 42, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MainPanel"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.CssClass = "mainPanel"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control174())
        __parser.AddParsedSubObject(Me.__BuildControlImage2())
        __parser.AddParsedSubObject(Me.__BuildControl__control175())
        __parser.AddParsedSubObject(Me.__BuildControlTitleLabel())
        __parser.AddParsedSubObject(Me.__BuildControl__control176())
        __parser.AddParsedSubObject(Me.__BuildControlRadCodeBlock2())
        __parser.AddParsedSubObject(Me.__BuildControl__control177())
        __parser.AddParsedSubObject(Me.__BuildControlRadAjaxPanel1())
        __parser.AddParsedSubObject(Me.__BuildControl__control827())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54181, 106059, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control828() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "          " & vbCrLf & "         <div id=""popupFooter"" class=""popupFooter"">       " & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160240, 98, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control829() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160438, 18, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlImage3() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.Image3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image3"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160456, 99, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control830() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                &nbsp;Password Reset tasks will be queued if Password updated." & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160555, 94, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlResetNotification() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ResetNotification = __ctrl
        __ctrl.ID = "ResetNotification"
        __ctrl.Visible = False
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 20px; float: left;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control829())
        __parser.AddParsedSubObject(Me.__BuildControlImage3())
        __parser.AddParsedSubObject(Me.__BuildControl__control830())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160338, 317, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control831() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "             ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160655, 15, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control832() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160771, 18, True})
        Return __ctrl
    End Function
End Class
End Namespace
