Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAccountTypeDiv() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.AccountTypeDiv = __ctrl
        __ctrl.ID = "AccountTypeDiv"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim literal1 As LiteralControl = Me.__BuildControl__control203()
        Dim label As Label
        Dim required As HtmlGenericControl
        Dim literal2 As LiteralControl
        Dim image As Image
        Dim literal3 As LiteralControl
        Dim comboBox As Telerik.Web.UI.RadComboBox
        Dim literal4 As LiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal1)
        label = Me.__BuildControlLabel14()
        parser.AddParsedSubObject(label)
        required = Me.__BuildControlAccountType_Required()
        parser.AddParsedSubObject(required)
        literal2 = Me.__BuildControl__control205()
        parser.AddParsedSubObject(literal2)
        image = Me.__BuildControlNodeImage()
        parser.AddParsedSubObject(image)
        literal3 = Me.__BuildControl__control206()
        parser.AddParsedSubObject(literal3)
        comboBox = Me.__BuildControlImageComboBox()
        parser.AddParsedSubObject(comboBox)
        literal4 = Me.__BuildControl__control207()
        parser.AddParsedSubObject(literal4)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58295, 855, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control208() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "            " & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59150, 28, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control209() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 140px; vertical-align: text-top;"">" & vbCrLf & "                        <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59239, 234, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDomainHostLabel() As Label
        Dim __ctrl As Label = New Label()
        Me.DomainHostLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DomainHostLabel"
        __ctrl.Text = "Domain or Host"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59473, 81, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control210() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59630, 1, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDomainHostRequiredIndicator() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        Me.DomainHostRequiredIndicator = __ctrl
        __ctrl.ID = "DomainHostRequiredIndicator"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim literal As LiteralControl = Me.__BuildControl__control210()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59554, 84, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control211() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""width: 418px;"">" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59638, 107, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control213() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                 ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60141, 35, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control214() As Image
        Dim __ctrl As Image = New Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DomainHostImage"
        __ctrl.BorderStyle = BorderStyle.None
        __ctrl.BorderWidth = New Unit(0, UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/black-hosts-12.png"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 12px; height: 12px; margin-bottom: -3px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60176, 179, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control215() As DataBoundLiteralControl
        Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "&nbsp;" & vbCrLf & "                                 ")
        __ctrl.SetStaticString(1, vbCrLf & "                             ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control215
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60355, 122, False})
        Return __ctrl
    End Function

    Public Sub __DataBind__control215(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.AutoCompleteBox.DropDownItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.AutoCompleteBox.DropDownItem)
        target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "DomainOrHost")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control212(ByVal __ctrl As Control)
        Dim literal As LiteralControl = Me.__BuildControl__control213()
        Dim image As Image
        Dim boundLiteral As DataBoundLiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
        image = Me.__BuildControl__control214()
        parser.AddParsedSubObject(image)
        boundLiteral = Me.__BuildControl__control215()
        parser.AddParsedSubObject(boundLiteral)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDomainOrHost() As Telerik.Web.UI.RadAutoCompleteBox
        Dim __ctrl As Telerik.Web.UI.RadAutoCompleteBox = New Telerik.Web.UI.RadAutoCompleteBox()
        Me.DomainOrHost = __ctrl
        CType(__ctrl, Control).ApplyStyleSheetSkin(Me)
        __ctrl.DropDownItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control212))
        CType(__ctrl, Control).ID = "DomainOrHost"
        CType(__ctrl, Telerik.Web.UI.RadDataBoundControl).Width = New Unit(414, UnitType.Pixel)
        __ctrl.DropDownWidth = New Unit(414, UnitType.Pixel)
        __ctrl.Skin = "Metro"
        __ctrl.MaxResultCount = 50
        __ctrl.ShowLoadingIcon = False
        CType(__ctrl, IAttributeAccessor).SetAttribute("DropDownSettings-CssClass", "SearchWordWrap")
        __ctrl.DataTextField = "DomainOrHost"
        __ctrl.DataValueField = "ID"
        __ctrl.AllowCustomEntry = False
        __ctrl.InputType = Telerik.Web.UI.RadAutoCompleteInputType.Token
        __ctrl.TextSettings.SelectionMode = Telerik.Web.UI.RadAutoCompleteSelectionMode.Single
        __ctrl.OnClientLoad = "onLoad"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59745, 841, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control216() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60586, 28, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchButtonIcon() As Image
        Dim __ctrl As Image = New Image()
        Me.SearchButtonIcon = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SearchButtonIcon"
        __ctrl.BorderStyle = BorderStyle.None
        __ctrl.BorderWidth = New Unit(0, UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/grey-search-16.png"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "float: right; position: relative; top: -21px; right: 7px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60614, 190, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control217() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(" " & vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""vertical-align: top;"">" & vbCrLf & "                        &nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60804, 115, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRemoteSessionButton() As ImageButton
        Dim __ctrl As ImageButton = New ImageButton()
        Me.RemoteSessionButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RemoteSessionButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.CausesValidation = False
        __ctrl.Width = New Unit(22, UnitType.Pixel)
        __ctrl.Height = New Unit(22, UnitType.Pixel)
        __ctrl.ImageUrl = "/images/rsl_rdp.png"
        __ctrl.ToolTip = "Click to Launch Remote Session to this Host with these Account Credentials."
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 2px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60919, 268, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control218() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>                " & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61187, 110, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDomainHostDiv() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.DomainHostDiv = __ctrl
        __ctrl.ID = "DomainHostDiv"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim literal1 As LiteralControl = Me.__BuildControl__control209()
        Dim literal5 As LiteralControl
        Dim label As Label
        Dim required As HtmlGenericControl
        Dim literal2 As LiteralControl
        Dim autoComplete As Telerik.Web.UI.RadAutoCompleteBox
        Dim literal3 As LiteralControl
        Dim image As Image
        Dim literal4 As LiteralControl
        Dim button As ImageButton
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal1)
        label = Me.__BuildControlDomainHostLabel()
        parser.AddParsedSubObject(label)
        required = Me.__BuildControlDomainHostRequiredIndicator()
        parser.AddParsedSubObject(required)
        literal2 = Me.__BuildControl__control211()
        parser.AddParsedSubObject(literal2)
        autoComplete = Me.__BuildControlDomainOrHost()
        parser.AddParsedSubObject(autoComplete)
        literal3 = Me.__BuildControl__control216()
        parser.AddParsedSubObject(literal3)
        image = Me.__BuildControlSearchButtonIcon()
        parser.AddParsedSubObject(image)
        literal4 = Me.__BuildControl__control217()
        parser.AddParsedSubObject(literal4)
        button = Me.__BuildControlRemoteSessionButton()
        parser.AddParsedSubObject(button)
        literal5 = Me.__BuildControl__control218()
        parser.AddParsedSubObject(literal5)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59178, 2125, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control219() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61303, 16, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control220() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 140px;"">" & vbCrLf & "                        <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61378, 208, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserNameLabel() As Label
        Dim __ctrl As Label = New Label()
        Me.UserNameLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "UserNameLabel"
        __ctrl.Text = "UserName"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61586, 73, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control221() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61725, 1, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserName_Required() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        Me.UserName_Required = __ctrl
        __ctrl.ID = "UserName_Required"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim literal As LiteralControl = Me.__BuildControl__control221()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61659, 74, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control222() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""width: 418px;"">" & vbCrLf & "                        <div style=""float: left; width: 275px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61733, 147, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserName() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.UserName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "UserName"
        __ctrl.Width = New Unit(410, UnitType.Pixel)
        __ctrl.MaxLength = 255
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61880, 86, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control223() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td>" & vbCrLf & "    " & vbTab & vbTab & vbTab & vbTab & vbTab)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61966, 70, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard2() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.CopyClipboard2 = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "multiple")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 1px; margin-top: 2px;")
        __ctrl.ID = "CopyClipboard2"
        CType(__ctrl, IAttributeAccessor).SetAttribute("title", "Copy UserName to clipboard")
        CType(__ctrl, IAttributeAccessor).SetAttribute("clipValue", "")
        CType(__ctrl, IAttributeAccessor).SetAttribute("commandargument", "UserName¿Filler_So_Split_Works_In_Clipboard.min.js")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62036, 223, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control224() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbTab & "                </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62259, 91, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserNameDiv() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.UserNameDiv = __ctrl
        __ctrl.ID = "UserNameDiv"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim literal1 As LiteralControl = Me.__BuildControl__control220()
        Dim label As Label
        Dim required As HtmlGenericControl
        Dim literal2 As LiteralControl
        Dim textBox As TextBox
        Dim literal3 As LiteralControl
        Dim clipboard As HtmlGenericControl
        Dim literal4 As LiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal1)
        label = Me.__BuildControlUserNameLabel()
        parser.AddParsedSubObject(label)
        required = Me.__BuildControlUserName_Required()
        parser.AddParsedSubObject(required)
        literal2 = Me.__BuildControl__control222()
        parser.AddParsedSubObject(literal2)
        textBox = Me.__BuildControlUserName()
        parser.AddParsedSubObject(textBox)
        literal3 = Me.__BuildControl__control223()
        parser.AddParsedSubObject(literal3)
        clipboard = Me.__BuildControlCopyClipboard2()
        parser.AddParsedSubObject(clipboard)
        literal4 = Me.__BuildControl__control224()
        parser.AddParsedSubObject(literal4)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61319, 1037, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control225() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62356, 14, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control226() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62432, 58, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel10() As Label
        Dim __ctrl As Label = New Label()
        Me.Label10 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label10"
        __ctrl.Text = "Description"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62490, 70, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control227() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62629, 1, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescription_Required() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        Me.Description_Required = __ctrl
        __ctrl.ID = "Description_Required"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim literal As LiteralControl = Me.__BuildControl__control227()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62560, 77, False})
        Return __ctrl
    End Function

End Class
End Namespace
