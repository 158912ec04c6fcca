Partial Public Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    '''<summary>
    '''GenericField10_Visible control.
    '''</summary>
    Protected WithEvents GenericField10_Visible As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField1FieldType control.
    '''</summary>
    Protected WithEvents GenericField1FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField2FieldType control.
    '''</summary>
    Protected WithEvents GenericField2FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField3FieldType control.
    '''</summary>
    Protected WithEvents GenericField3FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField4FieldType control.
    '''</summary>
    Protected WithEvents GenericField4FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField5FieldType control.
    '''</summary>
    Protected WithEvents GenericField5FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField6FieldType control.
    '''</summary>
    Protected WithEvents GenericField6FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField7FieldType control.
    '''</summary>
    Protected WithEvents GenericField7FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField8FieldType control.
    '''</summary>
    Protected WithEvents GenericField8FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField9FieldType control.
    '''</summary>
    Protected WithEvents GenericField9FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField10FieldType control.
    '''</summary>
    Protected WithEvents GenericField10FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField1PasswordGeneratorID control.
    '''</summary>
    Protected WithEvents GenericField1PasswordGeneratorID As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField2PasswordGeneratorID control.
    '''</summary>
    Protected WithEvents GenericField2PasswordGeneratorID As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField3PasswordGeneratorID control.
    '''</summary>
    Protected WithEvents GenericField3PasswordGeneratorID As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField4PasswordGeneratorID control.
    '''</summary>
    Protected WithEvents GenericField4PasswordGeneratorID As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField5PasswordGeneratorID control.
    '''</summary>
    Protected WithEvents GenericField5PasswordGeneratorID As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField6PasswordGeneratorID control.
    '''</summary>
    Protected WithEvents GenericField6PasswordGeneratorID As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField7PasswordGeneratorID control.
    '''</summary>
    Protected WithEvents GenericField7PasswordGeneratorID As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField8PasswordGeneratorID control.
    '''</summary>
    Protected WithEvents GenericField8PasswordGeneratorID As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField9PasswordGeneratorID control.
    '''</summary>
    Protected WithEvents GenericField9PasswordGeneratorID As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField10PasswordGeneratorID control.
    '''</summary>
    Protected WithEvents GenericField10PasswordGeneratorID As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''OriginalWebUser_ID control.
    '''</summary>
    Protected WithEvents OriginalWebUser_ID As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''OriginalWebPassword_ID control.
    '''</summary>
    Protected WithEvents OriginalWebPassword_ID As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''PrivilegedAccountID control.
    '''</summary>
    Protected WithEvents PrivilegedAccountID As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''UserHasPermissionsToPrivilegedAccountCredential control.
    '''</summary>
    Protected WithEvents UserHasPermissionsToPrivilegedAccountCredential As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Permalink control.
    '''</summary>
    Protected WithEvents Permalink As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''IE11PasswordFieldFix control.
    '''</summary>
    Protected WithEvents IE11PasswordFieldFix As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Title_RequiredFieldValidator control.
    '''</summary>
    Protected WithEvents Title_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''UserName_RequiredFieldValidator control.
    '''</summary>
    Protected WithEvents UserName_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''Description_RequiredFieldValidator control.
    '''</summary>
    Protected WithEvents Description_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''GenericField1_RequiredFieldValidator control.
    '''</summary>
    Protected WithEvents GenericField1_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''GenericField2_RequiredFieldValidator control.
    '''</summary>
    Protected WithEvents GenericField2_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''GenericField3_RequiredFieldValidator control.
    '''</summary>
    Protected WithEvents GenericField3_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''GenericField4_RequiredFieldValidator control.
    '''</summary>
    Protected WithEvents GenericField4_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''GenericField5_RequiredFieldValidator control.
    '''</summary>
    Protected WithEvents GenericField5_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''GenericField6_RequiredFieldValidator control.
    '''</summary>
    Protected WithEvents GenericField6_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''GenericField7_RequiredFieldValidator control.
    '''</summary>
    Protected WithEvents GenericField7_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''GenericField8_RequiredFieldValidator control.
    '''</summary>
    Protected WithEvents GenericField8_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''GenericField9_RequiredFieldValidator control.
    '''</summary>
    Protected WithEvents GenericField9_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''GenericField10_RequiredFieldValidator control.
    '''</summary>
    Protected WithEvents GenericField10_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''AccountType_RequiredFieldValidator control.
    '''</summary>
    Protected WithEvents AccountType_RequiredFieldValidator As Global.System.Web.UI.WebControls.CustomValidator

    '''<summary>
    '''URL_RequiredFieldValidator control.
    '''</summary>
    Protected WithEvents URL_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''Password_RequiredFieldValidator control.
    '''</summary>
    Protected WithEvents Password_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''ConfirmPassword_RequiredFieldValidator control.
    '''</summary>
    Protected WithEvents ConfirmPassword_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''ExpiryDate_RequiredFieldValidator control.
    '''</summary>
    Protected WithEvents ExpiryDate_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''Notes_RequiredFieldValidator control.
    '''</summary>
    Protected WithEvents Notes_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''CompareValidator1 control.
    '''</summary>
    Protected WithEvents CompareValidator1 As Global.System.Web.UI.WebControls.CompareValidator

    '''<summary>
    '''RegularExpressionValidator1 control.
    '''</summary>
    Protected WithEvents RegularExpressionValidator1 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    '''<summary>
    '''ValidationSummary1 control.
    '''</summary>
    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary

    '''<summary>
    '''hiddenPasswordField control.
    '''</summary>
    Protected WithEvents hiddenPasswordField As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidingClass control.
    '''</summary>
    Protected WithEvents hidingClass As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''SaveButton2 control.
    '''</summary>
    Protected WithEvents SaveButton2 As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''AddAuditLink control.
    '''</summary>
    Protected WithEvents AddAuditLink As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''form1 control.
    '''</summary>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    '''<summary>
    '''Profile property.
    '''</summary>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property
End Class
