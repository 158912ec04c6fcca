Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Each Protected WithEvents field is filled by the page framework with the markup control
    ''' whose ID matches the field name, so renaming one means changing both the ID and the field.
    ''' The fields stay Nothing until the control tree is built, and WithEvents lets handlers bind
    ''' to them with Handles clauses.
    ''' </summary>
    Protected WithEvents Label16 As Global.System.Web.UI.WebControls.Label
    ''' <summary>
    ''' HtmlGenericControl fields wrap plain server-side HTML elements such as div or span. Code can
    ''' toggle their Visible flag or set their attributes and inner content without a dedicated web
    ''' control type.
    ''' </summary>
    Protected WithEvents URL_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents URL As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents LaunchURLImage As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents URLDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label18 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents ExpiryDate_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' RadDatePicker exposes its choice as a nullable SelectedDate, so code that reads it must
    ''' handle the case where no date was picked.
    ''' </summary>
    Protected WithEvents Raddatepicker1 As Global.Telerik.Web.UI.RadDatePicker
    Protected WithEvents DisabledExpiryDateImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents ExpiryDateDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ExpiryDateUpdateLabel As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents line1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label11 As Global.System.Web.UI.WebControls.Label
    ''' <summary>
    ''' Combo boxes here expose their choice through SelectedValue, which comes from the item values
    ''' defined when each list is filled.
    ''' </summary>
    Protected WithEvents PasswordGeneratorComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents PasswordGeneratorDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label17 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Password_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Password As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents CopyClipboard As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents VisibilityButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GeneratePasswordButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents SpellButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents CheckPasswordButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label20 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents ConfirmPassword_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ConfirmPassword As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents ConfirmPasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents BadPasswordImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents BadPasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents MainPasswordStrengthImage As Global.System.Web.UI.WebControls.Image
    ''' <summary>
    ''' This AjaxControlToolkit extender renders a client-side strength indicator for another
    ''' textbox rather than drawing an input of its own.
    ''' </summary>
    Protected WithEvents PasswordStrength As Global.AjaxControlToolkit.PasswordStrength
    Protected WithEvents PasswordStrengthDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label12 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PasswordComplianceStrengthImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents PasswordComplianceStrengthDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents StrengthStatus As Global.System.Web.UI.WebControls.Label
    Protected WithEvents StrengthHelpLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents BadPasswordLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents StrengthStatusDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Controls inside this RadAjaxPanel post back through AJAX, so only the panel's region is
    ''' re-rendered, and server changes to controls outside it do not reach the browser during those
    ''' callbacks.
    ''' </summary>
    Protected WithEvents PasswordPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents line2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents ResetTasksLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents AddViaDiscoveryImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Label9 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents ComplianceMandatoryImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Label13 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PreventBadPasswordUseImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Label3 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PasswordIconsDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents bottomPositionDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Each RadPageView is one page of a Telerik multi-page container. Controls on a page that is
    ''' not selected still exist on the server, so their fields are usable whichever page is shown.
    ''' </summary>
    Protected WithEvents PasswordDetailsPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents RadEditor1 As Global.Telerik.Web.UI.RadEditor
    Protected WithEvents Notes_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents NotesDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents NotesPage As Global.Telerik.Web.UI.RadPageView
    ''' <summary>
    ''' CheckBox fields report their state through Checked, a plain Boolean, so each option here is
    ''' strictly on or off.
    ''' </summary>
    Protected WithEvents RequiresCheckOut As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents ChangeOnCheckin As Global.System.Web.UI.WebControls.CheckBox
    ''' <summary>
    ''' Hour and minute are chosen in two separate combo boxes, so a full time of day needs the
    ''' values of both.
    ''' </summary>
    Protected WithEvents CheckInHour As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents CheckInMin As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents AllowExport As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Image5 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents SecurityTabAdminAlert As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents SecurityPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents UnlockAccountCheckbox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents ChangePasswordFirstLoginCheckbox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents DisableAccountCheckbox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents EnableAccountCheckbox As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents ADActionsTab As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents Label4 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Scripts As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents Label15 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PrivilegedAccounts As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents AlertImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents EnablePasswordResetSchedule As Global.System.Web.UI.WebControls.CheckBox
    ''' <summary>
    ''' Like CheckInHour and CheckInMin, these two combo boxes split one time of day into separate
    ''' hour and minute selections.
    ''' </summary>
    Protected WithEvents AG_HourRadComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents AG_MinuteRadComboBox As Global.Telerik.Web.UI.RadComboBox

    ''' <summary>
    ''' Declared with Dim at class level, this is a Private instance field with no initializer, so
    ''' it is Nothing until assigned. A new page object is built for every request, so its contents
    ''' do not survive between postbacks. ArrayList stores items as Object, so reading them needs a
    ''' cast.
    ''' </summary>
    Dim badPasswordsArray As ArrayList

End Class
