Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class passwords_shared_editpassword_aspx
        Inherits Global.passwords_Shared_editpassword

        ''' <summary>
        ''' Builds the page's server-side form and fills it in a fixed order: literal markup
        ''' fragments alternate with the script and AJAX managers, the main panel, buttons,
        ''' password-generator options, a block of controls named Original..., hidden inputs,
        ''' per-field settings for ten generic fields, validators and a validation summary. Each
        ''' child comes from its own builder method and is appended through
        ''' IParserAccessor.AddParsedSubObject, so call order is both render order and position in
        ''' the form's Controls collection. The form is stored in form1 before any child is built
        ''' and is handed to __PageInspector_SetTraceData once complete; DebuggerNonUserCode makes
        ''' debuggers step over it.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlform1() As HtmlForm
            ' Assigned only once, just before the return, so if any child builder throws, no
            ' partly built form is returned to the caller, although form1 will already refer to
            ' the unfinished form.
            Dim result As HtmlForm
            ' HtmlForm renders the form element that posts back to this page; TextBox, CheckBox,
            ' LinkButton and Button refuse to render outside a server form, which is why they all
            ' become children of this control rather than of the page.
            Dim formControl As HtmlForm = New HtmlForm()
            ' The field is set before any child builder runs, so it already holds this form while
            ' those builders execute rather than still being Nothing.
            form1 = formControl
            ' This ID is what FindControl("form1") matches and what the rendered form element is
            ' identified by, so scripts or code that look the form up by that name depend on it
            ' staying unchanged.
            formControl.ID = "form1"
            Dim literal9 As LiteralControl = __BuildControl__control9()
            ' The locals below are declared in an order unrelated to the order in which they are
            ' attached; declaration order has no effect, and several Dim lines pair two literals
            ' only to share a statement, so reordering these declarations is harmless as long as
            ' every name stays declared.
            Dim ctrlViewPermissionsDiv As HtmlGenericControl
            Dim ctrlBottomPositionDivx As HtmlInputHidden
            Dim literal881 As LiteralControl
            Dim ctrlBadPasswords As TextBox
            Dim literal882 As LiteralControl
            Dim ctrlBadPasswordFound As TextBox
            Dim literal883 As LiteralControl
            Dim ctrlLinkID As TextBox
            Dim literal884 As LiteralControl
            Dim ctrlPasswordVisible As TextBox
            ' literal885 and literal834 share a declaration but are attached far apart, literal834
            ' after the view-permissions div and literal885 after the password-visibility text
            ' box.
            Dim literal885, literal834 As LiteralControl
            Dim ctrlUserNameVisible As TextBox
            Dim literal886 As LiteralControl
            Dim ctrlPasswordStrengthVisible As TextBox
            Dim literal887 As LiteralControl
            Dim ctrlGenericField1Visible As CheckBox
            Dim literal888 As LiteralControl
            Dim ctrlGenericField2Visible As CheckBox
            Dim literal889 As LiteralControl
            Dim ctrlGenericField3Visible As CheckBox
            Dim literal890 As LiteralControl
            ' Written as WebControls.Image and resolved through the System.Web.UI import, so the
            ' name binds to the web control and not to any other Image type that might be in
            ' scope.
            Dim ctrlSaveProgressImage As WebControls.Image
            Dim ctrlGenericField4Visible As CheckBox
            Dim literal891 As LiteralControl
            Dim ctrlGenericField5Visible As CheckBox
            Dim literal892 As LiteralControl
            Dim ctrlGenericField6Visible As CheckBox
            Dim literal893 As LiteralControl
            Dim ctrlGenericField7Visible As CheckBox
            Dim literal894 As LiteralControl
            Dim ctrlGenericField8Visible As CheckBox
            Dim literal895, literal835 As LiteralControl
            Dim ctrlGenericField9Visible As CheckBox
            Dim literal896 As LiteralControl
            Dim ctrlGenericField10Visible As CheckBox
            Dim literal897 As LiteralControl
            Dim ctrlGenericField1FieldType As TextBox
            Dim literal898 As LiteralControl
            Dim ctrlGenericField2FieldType As TextBox
            Dim literal899 As LiteralControl
            Dim ctrlGenericField3FieldType As TextBox
            Dim literal900 As LiteralControl
            ' A LinkButton posts back by running client script from its link, whereas the Button
            ' declared further down renders a real submit input; both raise their Click handlers
            ' on the server after postback.
            Dim ctrlSaveButton As LinkButton
            Dim ctrlGenericField4FieldType As TextBox
            Dim literal901 As LiteralControl
            Dim ctrlGenericField5FieldType As TextBox
            Dim literal902 As LiteralControl
            Dim ctrlGenericField6FieldType As TextBox
            Dim literal903 As LiteralControl
            Dim ctrlGenericField7FieldType As TextBox
            Dim literal904 As LiteralControl
            Dim ctrlGenericField8FieldType As TextBox
            Dim literal905, literal837 As LiteralControl
            Dim ctrlGenericField9FieldType As TextBox
            Dim literal906 As LiteralControl
            Dim ctrlGenericField10FieldType As TextBox
            Dim literal907 As LiteralControl
            Dim ctrlGenericField1PasswordGeneratorID As TextBox
            Dim literal908 As LiteralControl
            Dim ctrlGenericField2PasswordGeneratorID As TextBox
            Dim literal909 As LiteralControl
            Dim ctrlGenericField3PasswordGeneratorID As TextBox
            Dim literal910 As LiteralControl
            Dim ctrlCancelButton As LinkButton
            Dim ctrlGenericField4PasswordGeneratorID As TextBox
            Dim literal911 As LiteralControl
            Dim ctrlGenericField5PasswordGeneratorID As TextBox
            Dim literal912 As LiteralControl
            Dim ctrlGenericField6PasswordGeneratorID As TextBox
            Dim literal913 As LiteralControl
            Dim ctrlGenericField7PasswordGeneratorID As TextBox
            Dim literal914 As LiteralControl
            Dim ctrlGenericField8PasswordGeneratorID As TextBox
            Dim literal915, literal839 As LiteralControl
            Dim ctrlGenericField9PasswordGeneratorID As TextBox
            Dim literal916 As LiteralControl
            Dim ctrlGenericField10PasswordGeneratorID As TextBox
            Dim literal917 As LiteralControl
            Dim ctrlOriginalWebUserID As TextBox
            Dim literal918 As LiteralControl
            Dim ctrlOriginalWebPasswordID As TextBox
            Dim literal919 As LiteralControl
            Dim ctrlPrivilegedAccountID As TextBox
            Dim literal920 As LiteralControl
            ' Declared as CheckBox, so its state is read through Checked; an unchecked box sends
            ' nothing in the post data and comes back False after postback.
            Dim ctrlPGIncludeAlphaSpecial As CheckBox
            ' Declared as a TextBox rather than a CheckBox, so whatever reads it works with its
            ' Text string and must cope with empty text.
            Dim ctrlUserHasPermissionsToPrivilegedAccountCredential As TextBox
            Dim literal921 As LiteralControl
            Dim ctrlPermalink As TextBox
            Dim literal922 As LiteralControl
            Dim ctrlIE11PasswordFieldFix As TextBox
            Dim literal923 As LiteralControl
            Dim ctrlTitleRequiredFieldValidator As RequiredFieldValidator
            Dim literal924 As LiteralControl
            Dim ctrlUserNameRequiredFieldValidator As RequiredFieldValidator
            Dim literal925, literal840 As LiteralControl
            Dim ctrlDescriptionRequiredFieldValidator As RequiredFieldValidator
            Dim literal926 As LiteralControl
            Dim ctrlGenericField1RequiredFieldValidator As RequiredFieldValidator
            Dim literal927 As LiteralControl
            Dim ctrlGenericField2RequiredFieldValidator As RequiredFieldValidator
            Dim literal928 As LiteralControl
            Dim ctrlGenericField3RequiredFieldValidator As RequiredFieldValidator
            Dim literal929 As LiteralControl
            Dim ctrlGenericField4RequiredFieldValidator As RequiredFieldValidator
            Dim literal930 As LiteralControl
            ' RadScriptManager builds on the ASP.NET AJAX script manager, which must come before
            ' the AJAX-dependent controls in the tree; that is why it is attached ahead of the
            ' AJAX manager and the main panel.
            Dim ctrlRadScriptManager1 As Telerik.Web.UI.RadScriptManager
            Dim ctrlPGIncludeWordPhrases As CheckBox
            Dim ctrlGenericField5RequiredFieldValidator As RequiredFieldValidator
            Dim literal931 As LiteralControl
            Dim ctrlGenericField6RequiredFieldValidator As RequiredFieldValidator
            Dim literal932 As LiteralControl
            Dim ctrlGenericField7RequiredFieldValidator As RequiredFieldValidator
            Dim literal933 As LiteralControl
            Dim ctrlGenericField8RequiredFieldValidator As RequiredFieldValidator
            Dim literal934 As LiteralControl
            Dim ctrlGenericField9RequiredFieldValidator As RequiredFieldValidator
            Dim literal935, literal841 As LiteralControl
            Dim ctrlGenericField10RequiredFieldValidator As RequiredFieldValidator
            Dim literal936 As LiteralControl
            ' Despite its name this is a CustomValidator, so it passes or fails according to its
            ' server and client validation handlers, not by testing for an empty value as the
            ' RequiredFieldValidators do.
            Dim ctrlAccountTypeRequiredFieldValidator As CustomValidator
            Dim literal937 As LiteralControl
            Dim ctrlURLRequiredFieldValidator As RequiredFieldValidator
            Dim literal938 As LiteralControl
            Dim ctrlPasswordRequiredFieldValidator As RequiredFieldValidator
            Dim literal939 As LiteralControl
            Dim ctrlConfirmPasswordRequiredFieldValidator As RequiredFieldValidator
            Dim literal940 As LiteralControl
            ' MinLength and MaxLength are plain text boxes, so their values arrive as strings; any
            ' code that converts them to numbers has to deal with empty or non-numeric text.
            Dim ctrlMinLength As TextBox
            Dim ctrlExpiryDateRequiredFieldValidator As RequiredFieldValidator
            Dim literal941 As LiteralControl
            Dim ctrlNotesRequiredFieldValidator As RequiredFieldValidator
            Dim literal942 As LiteralControl
            ' A CompareValidator treats an empty input as valid, so an empty field is caught only
            ' by a RequiredFieldValidator on the same control.
            Dim ctrlCompareValidator1 As CompareValidator
            Dim literal943 As LiteralControl
            ' A RegularExpressionValidator also treats an empty input as valid; only a non-empty
            ' value is tested against its pattern.
            Dim ctrlRegularExpressionValidator1 As RegularExpressionValidator
            Dim literal944 As LiteralControl
            ' The summary gathers the error messages of failed validators in its validation group
            ' and shows them in one place.
            Dim ctrlValidationSummary1 As ValidationSummary
            Dim literal945, literal842 As LiteralControl
            ' HtmlInputHidden renders an input of type hidden whose Value is posted back with the
            ' form and restored on the server, without appearing on screen.
            Dim ctrlHiddenPasswordField As HtmlInputHidden
            Dim literal946 As LiteralControl
            Dim ctrlHidingClass As HtmlInputHidden
            Dim literal947 As LiteralControl
            ' The only Button in this form; it renders a submit input, unlike the LinkButtons,
            ' which post back through script.
            Dim ctrlSaveButton2 As Button
            Dim literal948 As LiteralControl
            Dim ctrlAddAuditLink As LinkButton
            Dim literal949 As LiteralControl
            Dim ctrlMaxLength As TextBox
            Dim literal843 As LiteralControl
            Dim ctrlLowerCaseChars As CheckBox
            Dim literal844 As LiteralControl
            Dim ctrlUpperCaseChars As CheckBox
            Dim literal845, literal10 As LiteralControl
            Dim ctrlNumberChars As CheckBox
            Dim literal846 As LiteralControl
            Dim ctrlIncludeHigherAlphaRatio As CheckBox
            Dim literal847 As LiteralControl
            Dim ctrlIncludeAmbiguousChars As CheckBox
            Dim literal848 As LiteralControl
            Dim ctrlIncludeSpecialChars As CheckBox
            Dim literal849 As LiteralControl
            Dim ctrlSpecialChars As TextBox
            Dim literal850 As LiteralControl
            ' The AJAX manager depends on the script manager attached before it, so their order in
            ' the attach sequence below must be kept.
            Dim ctrlRadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
            Dim ctrlIncludeBrackets As CheckBox
            Dim literal851 As LiteralControl
            Dim ctrlBracketChars As TextBox
            Dim literal852 As LiteralControl
            Dim ctrlPGNumberOfWords As TextBox
            Dim literal853 As LiteralControl
            Dim ctrlPGMaximumWordLength As TextBox
            Dim literal854 As LiteralControl
            Dim ctrlPGPrefixAppendWords As TextBox
            Dim literal855, literal173 As LiteralControl
            Dim ctrlPGSeparateWordsWith As TextBox
            Dim literal856 As LiteralControl
            Dim ctrlPGExcludeChars As TextBox
            Dim literal857 As LiteralControl
            Dim ctrlPGGeneratePattern As CheckBox
            Dim literal858 As LiteralControl
            Dim ctrlPGPattern As TextBox
            Dim literal859 As LiteralControl
            Dim ctrlResetTaskCount As TextBox
            Dim literal860 As LiteralControl
            ' The panel is attached as one child of the form, so anything placed inside it sits
            ' one level deeper in the tree than the controls attached directly here.
            Dim ctrlMainPanel As Telerik.Web.UI.RadAjaxPanel
            Dim ctrlOriginalTitle As TextBox
            Dim literal861 As LiteralControl
            Dim ctrlOriginalUserName As TextBox
            Dim literal862 As LiteralControl
            Dim ctrlOriginalDescription As TextBox
            Dim literal863 As LiteralControl
            Dim ctrlOriginalAccountTypeID As TextBox
            Dim literal864 As LiteralControl
            Dim ctrlOriginalNotes As TextBox
            Dim literal865, literal828 As LiteralControl
            Dim ctrlOriginalURL As TextBox
            Dim literal866 As LiteralControl
            Dim ctrlOriginalPassword As TextBox
            Dim literal867 As LiteralControl
            Dim ctrlOriginalExpiryDate As TextBox
            Dim literal868 As LiteralControl
            Dim ctrlOriginalAllowExport As CheckBox
            Dim literal869 As LiteralControl
            Dim ctrlOriginalPasswordResetEnabled As CheckBox
            Dim literal870 As LiteralControl
            ' HtmlGenericControl renders as whatever tag name it was given, with its attributes
            ' and inner content passed through.
            Dim ctrlResetNotification As HtmlGenericControl
            Dim ctrlOriginalGenericField1 As TextBox
            Dim literal871 As LiteralControl
            Dim ctrlOriginalGenericField2 As TextBox
            Dim literal872 As LiteralControl
            Dim ctrlOriginalGenericField3 As TextBox
            Dim literal873 As LiteralControl
            Dim ctrlOriginalGenericField4 As TextBox
            Dim literal874 As LiteralControl
            Dim ctrlOriginalGenericField5 As TextBox
            Dim literal875, literal831 As LiteralControl
            Dim ctrlOriginalGenericField6 As TextBox
            Dim literal876 As LiteralControl
            Dim ctrlOriginalGenericField7 As TextBox
            Dim literal877 As LiteralControl
            Dim ctrlOriginalGenericField8 As TextBox
            Dim literal878 As LiteralControl
            Dim ctrlOriginalGenericField9 As TextBox
            Dim literal879 As LiteralControl
            Dim ctrlOriginalGenericField10 As TextBox
            Dim literal880 As LiteralControl
            ' Control implements IParserAccessor.AddParsedSubObject explicitly, so it can only be
            ' called through a variable of the interface type; each call appends the given control
            ' to the end of the form's Controls collection.
            Dim parser As IParserAccessor = formControl
            ' From here on, literals and controls strictly alternate, starting and ending with a
            ' literal: 119 literals and 118 controls, 237 children in total. Literals therefore
            ' sit at the even indexes 0 to 236 and controls at the odd indexes 1 to 235; for
            ' example, the script manager is at index 1 and the main panel at index 5.
            parser.AddParsedSubObject(literal9)
            ' The script manager is the first control in the form, ahead of everything that relies
            ' on client script.
            ctrlRadScriptManager1 = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(ctrlRadScriptManager1)
            literal10 = __BuildControl__control10()
            parser.AddParsedSubObject(literal10)
            ' Attached right after the script manager and before the main panel, keeping the
            ' ordering that the AJAX controls depend on.
            ctrlRadAjaxManager1 = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ctrlRadAjaxManager1)
            ' The literal numbers jump here and again after the panel, but each one is still a
            ' single LiteralControl, and the strict alternation of literal and control is
            ' unchanged.
            literal173 = __BuildControl__control173()
            parser.AddParsedSubObject(literal173)
            ' Built in one call and attached as one child; whatever the panel holds travels with
            ' it, so moving this line moves all of its contents in the rendered output.
            ctrlMainPanel = __BuildControlMainPanel()
            parser.AddParsedSubObject(ctrlMainPanel)
            literal828 = __BuildControl__control828()
            parser.AddParsedSubObject(literal828)
            ' Both the reset notification and the permissions div are server-side generic
            ' elements, so code can change their visibility or attributes before rendering.
            ctrlResetNotification = __BuildControlResetNotification()
            parser.AddParsedSubObject(ctrlResetNotification)
            literal831 = __BuildControl__control831()
            parser.AddParsedSubObject(literal831)
            ctrlViewPermissionsDiv = __BuildControlViewPermissionsDiv()
            parser.AddParsedSubObject(ctrlViewPermissionsDiv)
            literal834 = __BuildControl__control834()
            parser.AddParsedSubObject(literal834)
            ' The progress image is attached just before the save button, so it renders
            ' immediately ahead of it in the markup.
            ctrlSaveProgressImage = __BuildControlSaveProgressImage()
            parser.AddParsedSubObject(ctrlSaveProgressImage)
            literal835 = __BuildControl__control835()
            parser.AddParsedSubObject(literal835)
            ' SaveButton and CancelButton are LinkButtons attached directly to the form; their
            ' Click handlers fire only on postback, after load.
            ctrlSaveButton = __BuildControlSaveButton()
            parser.AddParsedSubObject(ctrlSaveButton)
            literal837 = __BuildControl__control837()
            parser.AddParsedSubObject(literal837)
            ctrlCancelButton = __BuildControlCancelButton()
            parser.AddParsedSubObject(ctrlCancelButton)
            literal839 = __BuildControl__control839()
            parser.AddParsedSubObject(literal839)
            ' Starts a run of password-generator options: mode checkboxes, length limits,
            ' character-class checkboxes, the special and bracket character sets, word-phrase
            ' settings, excluded characters and a pattern, each followed by its own literal.
            ctrlPGIncludeAlphaSpecial = __BuildControlPG_IncludeAlphaSpecial()
            parser.AddParsedSubObject(ctrlPGIncludeAlphaSpecial)
            literal840 = __BuildControl__control840()
            parser.AddParsedSubObject(literal840)
            ctrlPGIncludeWordPhrases = __BuildControlPG_IncludeWordPhrases()
            parser.AddParsedSubObject(ctrlPGIncludeWordPhrases)
            literal841 = __BuildControl__control841()
            parser.AddParsedSubObject(literal841)
            ' The length limits are attached in the order min then max, as separate text boxes;
            ' nothing in this method ties them to each other.
            ctrlMinLength = __BuildControlMinLength()
            parser.AddParsedSubObject(ctrlMinLength)
            literal842 = __BuildControl__control842()
            parser.AddParsedSubObject(literal842)
            ctrlMaxLength = __BuildControlMaxLength()
            parser.AddParsedSubObject(ctrlMaxLength)
            literal843 = __BuildControl__control843()
            parser.AddParsedSubObject(literal843)
            ' The character-class checkboxes that follow are independent; any number of them,
            ' including none, can be checked when the form posts back.
            ctrlLowerCaseChars = __BuildControlLowerCaseChars()
            parser.AddParsedSubObject(ctrlLowerCaseChars)
            literal844 = __BuildControl__control844()
            parser.AddParsedSubObject(literal844)
            ctrlUpperCaseChars = __BuildControlUpperCaseChars()
            parser.AddParsedSubObject(ctrlUpperCaseChars)
            literal845 = __BuildControl__control845()
            parser.AddParsedSubObject(literal845)
            ctrlNumberChars = __BuildControlNumberChars()
            parser.AddParsedSubObject(ctrlNumberChars)
            literal846 = __BuildControl__control846()
            parser.AddParsedSubObject(literal846)
            ctrlIncludeHigherAlphaRatio = __BuildControlIncludeHigherAlphaRatio()
            parser.AddParsedSubObject(ctrlIncludeHigherAlphaRatio)
            literal847 = __BuildControl__control847()
            parser.AddParsedSubObject(literal847)
            ctrlIncludeAmbiguousChars = __BuildControlIncludeAmbiguousChars()
            parser.AddParsedSubObject(ctrlIncludeAmbiguousChars)
            literal848 = __BuildControl__control848()
            parser.AddParsedSubObject(literal848)
            ' Each include checkbox is followed immediately by the text box holding its character
            ' set: IncludeSpecialChars then SpecialChars, and IncludeBrackets then BracketChars.
            ctrlIncludeSpecialChars = __BuildControlIncludeSpecialChars()
            parser.AddParsedSubObject(ctrlIncludeSpecialChars)
            literal849 = __BuildControl__control849()
            parser.AddParsedSubObject(literal849)
            ctrlSpecialChars = __BuildControlSpecialChars()
            parser.AddParsedSubObject(ctrlSpecialChars)
            literal850 = __BuildControl__control850()
            parser.AddParsedSubObject(literal850)
            ctrlIncludeBrackets = __BuildControlIncludeBrackets()
            parser.AddParsedSubObject(ctrlIncludeBrackets)
            literal851 = __BuildControl__control851()
            parser.AddParsedSubObject(literal851)
            ctrlBracketChars = __BuildControlBracketChars()
            parser.AddParsedSubObject(ctrlBracketChars)
            literal852 = __BuildControl__control852()
            parser.AddParsedSubObject(literal852)
            ' The four word-phrase settings that follow are text boxes, so counts and lengths
            ' reach the server as text.
            ctrlPGNumberOfWords = __BuildControlPG_NumberOfWords()
            parser.AddParsedSubObject(ctrlPGNumberOfWords)
            literal853 = __BuildControl__control853()
            parser.AddParsedSubObject(literal853)
            ctrlPGMaximumWordLength = __BuildControlPG_MaximumWordLength()
            parser.AddParsedSubObject(ctrlPGMaximumWordLength)
            literal854 = __BuildControl__control854()
            parser.AddParsedSubObject(literal854)
            ctrlPGPrefixAppendWords = __BuildControlPG_PrefixAppendWords()
            parser.AddParsedSubObject(ctrlPGPrefixAppendWords)
            literal855 = __BuildControl__control855()
            parser.AddParsedSubObject(literal855)
            ctrlPGSeparateWordsWith = __BuildControlPG_SeparateWordsWith()
            parser.AddParsedSubObject(ctrlPGSeparateWordsWith)
            literal856 = __BuildControl__control856()
            parser.AddParsedSubObject(literal856)
            ctrlPGExcludeChars = __BuildControlPG_ExcludeChars()
            parser.AddParsedSubObject(ctrlPGExcludeChars)
            literal857 = __BuildControl__control857()
            parser.AddParsedSubObject(literal857)
            ' The pattern checkbox comes directly before the pattern text box it is paired with by
            ' name.
            ctrlPGGeneratePattern = __BuildControlPG_GeneratePattern()
            parser.AddParsedSubObject(ctrlPGGeneratePattern)
            literal858 = __BuildControl__control858()
            parser.AddParsedSubObject(literal858)
            ctrlPGPattern = __BuildControlPG_Pattern()
            parser.AddParsedSubObject(ctrlPGPattern)
            literal859 = __BuildControl__control859()
            parser.AddParsedSubObject(literal859)
            ' A text box rather than a number control, so its count is held as text between
            ' postbacks.
            ctrlResetTaskCount = __BuildControlResetTaskCount()
            parser.AddParsedSubObject(ctrlResetTaskCount)
            literal860 = __BuildControl__control860()
            parser.AddParsedSubObject(literal860)
            ' Starts a block of twenty controls named Original...: eight text boxes for title,
            ' user name, description, account type ID, notes, URL, password and expiry date, two
            ' checkboxes, then OriginalGenericField1 to OriginalGenericField10 in numeric order.
            ctrlOriginalTitle = __BuildControlOriginalTitle()
            parser.AddParsedSubObject(ctrlOriginalTitle)
            literal861 = __BuildControl__control861()
            parser.AddParsedSubObject(literal861)
            ctrlOriginalUserName = __BuildControlOriginalUserName()
            parser.AddParsedSubObject(ctrlOriginalUserName)
            literal862 = __BuildControl__control862()
            parser.AddParsedSubObject(literal862)
            ctrlOriginalDescription = __BuildControlOriginalDescription()
            parser.AddParsedSubObject(ctrlOriginalDescription)
            literal863 = __BuildControl__control863()
            parser.AddParsedSubObject(literal863)
            ctrlOriginalAccountTypeID = __BuildControlOriginalAccountTypeID()
            parser.AddParsedSubObject(ctrlOriginalAccountTypeID)
            literal864 = __BuildControl__control864()
            parser.AddParsedSubObject(literal864)
            ctrlOriginalNotes = __BuildControlOriginalNotes()
            parser.AddParsedSubObject(ctrlOriginalNotes)
            literal865 = __BuildControl__control865()
            parser.AddParsedSubObject(literal865)
            ctrlOriginalURL = __BuildControlOriginalURL()
            parser.AddParsedSubObject(ctrlOriginalURL)
            literal866 = __BuildControl__control866()
            parser.AddParsedSubObject(literal866)
            ' Named OriginalPassword but declared as an ordinary TextBox; its Text is part of the
            ' control's state like any other text box.
            ctrlOriginalPassword = __BuildControlOriginalPassword()
            parser.AddParsedSubObject(ctrlOriginalPassword)
            literal867 = __BuildControl__control867()
            parser.AddParsedSubObject(literal867)
            ctrlOriginalExpiryDate = __BuildControlOriginalExpiryDate()
            parser.AddParsedSubObject(ctrlOriginalExpiryDate)
            literal868 = __BuildControl__control868()
            parser.AddParsedSubObject(literal868)
            ' The two Original checkboxes report Checked as False after a postback in which they
            ' were unchecked, because an unchecked box sends no value.
            ctrlOriginalAllowExport = __BuildControlOriginalAllowExport()
            parser.AddParsedSubObject(ctrlOriginalAllowExport)
            literal869 = __BuildControl__control869()
            parser.AddParsedSubObject(literal869)
            ctrlOriginalPasswordResetEnabled = __BuildControlOriginalPasswordResetEnabled()
            parser.AddParsedSubObject(ctrlOriginalPasswordResetEnabled)
            literal870 = __BuildControl__control870()
            parser.AddParsedSubObject(literal870)
            ' The ten OriginalGenericField text boxes are attached in order 1 to 10, matching the
            ' numbering used by the other generic-field groups further down.
            ctrlOriginalGenericField1 = __BuildControlOriginalGenericField1()
            parser.AddParsedSubObject(ctrlOriginalGenericField1)
            literal871 = __BuildControl__control871()
            parser.AddParsedSubObject(literal871)
            ctrlOriginalGenericField2 = __BuildControlOriginalGenericField2()
            parser.AddParsedSubObject(ctrlOriginalGenericField2)
            literal872 = __BuildControl__control872()
            parser.AddParsedSubObject(literal872)
            ctrlOriginalGenericField3 = __BuildControlOriginalGenericField3()
            parser.AddParsedSubObject(ctrlOriginalGenericField3)
            literal873 = __BuildControl__control873()
            parser.AddParsedSubObject(literal873)
            ctrlOriginalGenericField4 = __BuildControlOriginalGenericField4()
            parser.AddParsedSubObject(ctrlOriginalGenericField4)
            literal874 = __BuildControl__control874()
            parser.AddParsedSubObject(literal874)
            ctrlOriginalGenericField5 = __BuildControlOriginalGenericField5()
            parser.AddParsedSubObject(ctrlOriginalGenericField5)
            literal875 = __BuildControl__control875()
            parser.AddParsedSubObject(literal875)
            ctrlOriginalGenericField6 = __BuildControlOriginalGenericField6()
            parser.AddParsedSubObject(ctrlOriginalGenericField6)
            literal876 = __BuildControl__control876()
            parser.AddParsedSubObject(literal876)
            ctrlOriginalGenericField7 = __BuildControlOriginalGenericField7()
            parser.AddParsedSubObject(ctrlOriginalGenericField7)
            literal877 = __BuildControl__control877()
            parser.AddParsedSubObject(literal877)
            ctrlOriginalGenericField8 = __BuildControlOriginalGenericField8()
            parser.AddParsedSubObject(ctrlOriginalGenericField8)
            literal878 = __BuildControl__control878()
            parser.AddParsedSubObject(literal878)
            ctrlOriginalGenericField9 = __BuildControlOriginalGenericField9()
            parser.AddParsedSubObject(ctrlOriginalGenericField9)
            literal879 = __BuildControl__control879()
            parser.AddParsedSubObject(literal879)
            ctrlOriginalGenericField10 = __BuildControlOriginalGenericField10()
            parser.AddParsedSubObject(ctrlOriginalGenericField10)
            literal880 = __BuildControl__control880()
            parser.AddParsedSubObject(literal880)
            ' The builder name begins with a lowercase b while the local begins with an uppercase
            ' one; both refer to the same hidden input.
            ctrlBottomPositionDivx = __BuildControlbottomPositionDivx()
            parser.AddParsedSubObject(ctrlBottomPositionDivx)
            literal881 = __BuildControl__control881()
            parser.AddParsedSubObject(literal881)
            ' BadPasswords, BadPasswordFound and LinkID are text boxes attached one after another,
            ' each separated by its own literal.
            ctrlBadPasswords = __BuildControlBadPasswords()
            parser.AddParsedSubObject(ctrlBadPasswords)
            literal882 = __BuildControl__control882()
            parser.AddParsedSubObject(literal882)
            ctrlBadPasswordFound = __BuildControlBadPasswordFound()
            parser.AddParsedSubObject(ctrlBadPasswordFound)
            literal883 = __BuildControl__control883()
            parser.AddParsedSubObject(literal883)
            ctrlLinkID = __BuildControlLinkID()
            parser.AddParsedSubObject(ctrlLinkID)
            literal884 = __BuildControl__control884()
            parser.AddParsedSubObject(literal884)
            ' PasswordVisible, UserNameVisible and PasswordStrengthVisible are TextBoxes, while
            ' the generic-field visibility controls that follow are CheckBoxes, so code reading
            ' these flags must use Text for the first three and Checked for the rest.
            ctrlPasswordVisible = __BuildControlPasswordVisible()
            parser.AddParsedSubObject(ctrlPasswordVisible)
            literal885 = __BuildControl__control885()
            parser.AddParsedSubObject(literal885)
            ctrlUserNameVisible = __BuildControlUserNameVisible()
            parser.AddParsedSubObject(ctrlUserNameVisible)
            literal886 = __BuildControl__control886()
            parser.AddParsedSubObject(literal886)
            ctrlPasswordStrengthVisible = __BuildControlPasswordStrengthVisible()
            parser.AddParsedSubObject(ctrlPasswordStrengthVisible)
            literal887 = __BuildControl__control887()
            parser.AddParsedSubObject(literal887)
            ' The first of five parallel groups numbered 1 to 10: visibility checkboxes here, then
            ' field-type text boxes, password-generator ID text boxes and required-field
            ' validators, with the Original block above as the fifth.
            ctrlGenericField1Visible = __BuildControlGenericField1_Visible()
            parser.AddParsedSubObject(ctrlGenericField1Visible)
            literal888 = __BuildControl__control888()
            parser.AddParsedSubObject(literal888)
            ctrlGenericField2Visible = __BuildControlGenericField2_Visible()
            parser.AddParsedSubObject(ctrlGenericField2Visible)
            literal889 = __BuildControl__control889()
            parser.AddParsedSubObject(literal889)
            ctrlGenericField3Visible = __BuildControlGenericField3_Visible()
            parser.AddParsedSubObject(ctrlGenericField3Visible)
            literal890 = __BuildControl__control890()
            parser.AddParsedSubObject(literal890)
            ctrlGenericField4Visible = __BuildControlGenericField4_Visible()
            parser.AddParsedSubObject(ctrlGenericField4Visible)
            literal891 = __BuildControl__control891()
            parser.AddParsedSubObject(literal891)
            ctrlGenericField5Visible = __BuildControlGenericField5_Visible()
            parser.AddParsedSubObject(ctrlGenericField5Visible)
            literal892 = __BuildControl__control892()
            parser.AddParsedSubObject(literal892)
            ctrlGenericField6Visible = __BuildControlGenericField6_Visible()
            parser.AddParsedSubObject(ctrlGenericField6Visible)
            literal893 = __BuildControl__control893()
            parser.AddParsedSubObject(literal893)
            ctrlGenericField7Visible = __BuildControlGenericField7_Visible()
            parser.AddParsedSubObject(ctrlGenericField7Visible)
            literal894 = __BuildControl__control894()
            parser.AddParsedSubObject(literal894)
            ctrlGenericField8Visible = __BuildControlGenericField8_Visible()
            parser.AddParsedSubObject(ctrlGenericField8Visible)
            literal895 = __BuildControl__control895()
            parser.AddParsedSubObject(literal895)
            ctrlGenericField9Visible = __BuildControlGenericField9_Visible()
            parser.AddParsedSubObject(ctrlGenericField9Visible)
            literal896 = __BuildControl__control896()
            parser.AddParsedSubObject(literal896)
            ctrlGenericField10Visible = __BuildControlGenericField10_Visible()
            parser.AddParsedSubObject(ctrlGenericField10Visible)
            literal897 = __BuildControl__control897()
            parser.AddParsedSubObject(literal897)
            ' The field-type text boxes for fields 1 to 10 follow the same order as the visibility
            ' checkboxes, so index n in one group lines up with index n in the next.
            ctrlGenericField1FieldType = __BuildControlGenericField1FieldType()
            parser.AddParsedSubObject(ctrlGenericField1FieldType)
            literal898 = __BuildControl__control898()
            parser.AddParsedSubObject(literal898)
            ctrlGenericField2FieldType = __BuildControlGenericField2FieldType()
            parser.AddParsedSubObject(ctrlGenericField2FieldType)
            literal899 = __BuildControl__control899()
            parser.AddParsedSubObject(literal899)
            ctrlGenericField3FieldType = __BuildControlGenericField3FieldType()
            parser.AddParsedSubObject(ctrlGenericField3FieldType)
            literal900 = __BuildControl__control900()
            parser.AddParsedSubObject(literal900)
            ctrlGenericField4FieldType = __BuildControlGenericField4FieldType()
            parser.AddParsedSubObject(ctrlGenericField4FieldType)
            literal901 = __BuildControl__control901()
            parser.AddParsedSubObject(literal901)
            ctrlGenericField5FieldType = __BuildControlGenericField5FieldType()
            parser.AddParsedSubObject(ctrlGenericField5FieldType)
            literal902 = __BuildControl__control902()
            parser.AddParsedSubObject(literal902)
            ctrlGenericField6FieldType = __BuildControlGenericField6FieldType()
            parser.AddParsedSubObject(ctrlGenericField6FieldType)
            literal903 = __BuildControl__control903()
            parser.AddParsedSubObject(literal903)
            ctrlGenericField7FieldType = __BuildControlGenericField7FieldType()
            parser.AddParsedSubObject(ctrlGenericField7FieldType)
            literal904 = __BuildControl__control904()
            parser.AddParsedSubObject(literal904)
            ctrlGenericField8FieldType = __BuildControlGenericField8FieldType()
            parser.AddParsedSubObject(ctrlGenericField8FieldType)
            literal905 = __BuildControl__control905()
            parser.AddParsedSubObject(literal905)
            ctrlGenericField9FieldType = __BuildControlGenericField9FieldType()
            parser.AddParsedSubObject(ctrlGenericField9FieldType)
            literal906 = __BuildControl__control906()
            parser.AddParsedSubObject(literal906)
            ctrlGenericField10FieldType = __BuildControlGenericField10FieldType()
            parser.AddParsedSubObject(ctrlGenericField10FieldType)
            literal907 = __BuildControl__control907()
            parser.AddParsedSubObject(literal907)
            ' The password-generator ID for each of the ten fields is a text box, so an ID is
            ' carried as text and may be empty.
            ctrlGenericField1PasswordGeneratorID = __BuildControlGenericField1PasswordGeneratorID()
            parser.AddParsedSubObject(ctrlGenericField1PasswordGeneratorID)
            literal908 = __BuildControl__control908()
            parser.AddParsedSubObject(literal908)
            ctrlGenericField2PasswordGeneratorID = __BuildControlGenericField2PasswordGeneratorID()
            parser.AddParsedSubObject(ctrlGenericField2PasswordGeneratorID)
            literal909 = __BuildControl__control909()
            parser.AddParsedSubObject(literal909)
            ctrlGenericField3PasswordGeneratorID = __BuildControlGenericField3PasswordGeneratorID()
            parser.AddParsedSubObject(ctrlGenericField3PasswordGeneratorID)
            literal910 = __BuildControl__control910()
            parser.AddParsedSubObject(literal910)
            ctrlGenericField4PasswordGeneratorID = __BuildControlGenericField4PasswordGeneratorID()
            parser.AddParsedSubObject(ctrlGenericField4PasswordGeneratorID)
            literal911 = __BuildControl__control911()
            parser.AddParsedSubObject(literal911)
            ctrlGenericField5PasswordGeneratorID = __BuildControlGenericField5PasswordGeneratorID()
            parser.AddParsedSubObject(ctrlGenericField5PasswordGeneratorID)
            literal912 = __BuildControl__control912()
            parser.AddParsedSubObject(literal912)
            ctrlGenericField6PasswordGeneratorID = __BuildControlGenericField6PasswordGeneratorID()
            parser.AddParsedSubObject(ctrlGenericField6PasswordGeneratorID)
            literal913 = __BuildControl__control913()
            parser.AddParsedSubObject(literal913)
            ctrlGenericField7PasswordGeneratorID = __BuildControlGenericField7PasswordGeneratorID()
            parser.AddParsedSubObject(ctrlGenericField7PasswordGeneratorID)
            literal914 = __BuildControl__control914()
            parser.AddParsedSubObject(literal914)
            ctrlGenericField8PasswordGeneratorID = __BuildControlGenericField8PasswordGeneratorID()
            parser.AddParsedSubObject(ctrlGenericField8PasswordGeneratorID)
            literal915 = __BuildControl__control915()
            parser.AddParsedSubObject(literal915)
            ctrlGenericField9PasswordGeneratorID = __BuildControlGenericField9PasswordGeneratorID()
            parser.AddParsedSubObject(ctrlGenericField9PasswordGeneratorID)
            literal916 = __BuildControl__control916()
            parser.AddParsedSubObject(literal916)
            ctrlGenericField10PasswordGeneratorID = __BuildControlGenericField10PasswordGeneratorID()
            parser.AddParsedSubObject(ctrlGenericField10PasswordGeneratorID)
            literal917 = __BuildControl__control917()
            parser.AddParsedSubObject(literal917)
            ' The builder names end in _ID while the locals drop the underscore; the ID values are
            ' kept in text boxes, like the other identifiers in this form.
            ctrlOriginalWebUserID = __BuildControlOriginalWebUser_ID()
            parser.AddParsedSubObject(ctrlOriginalWebUserID)
            literal918 = __BuildControl__control918()
            parser.AddParsedSubObject(literal918)
            ctrlOriginalWebPasswordID = __BuildControlOriginalWebPassword_ID()
            parser.AddParsedSubObject(ctrlOriginalWebPasswordID)
            literal919 = __BuildControl__control919()
            parser.AddParsedSubObject(literal919)
            ctrlPrivilegedAccountID = __BuildControlPrivilegedAccountID()
            parser.AddParsedSubObject(ctrlPrivilegedAccountID)
            literal920 = __BuildControl__control920()
            parser.AddParsedSubObject(literal920)
            ' Attached as a TextBox, so this permission flag is a string when read back, not a
            ' Boolean.
            ctrlUserHasPermissionsToPrivilegedAccountCredential = __BuildControlUserHasPermissionsToPrivilegedAccountCredential()
            parser.AddParsedSubObject(ctrlUserHasPermissionsToPrivilegedAccountCredential)
            literal921 = __BuildControl__control921()
            parser.AddParsedSubObject(literal921)
            ' Permalink and IE11PasswordFieldFix are ordinary text boxes attached directly to the
            ' form, after the privileged-account fields.
            ctrlPermalink = __BuildControlPermalink()
            parser.AddParsedSubObject(ctrlPermalink)
            literal922 = __BuildControl__control922()
            parser.AddParsedSubObject(literal922)
            ctrlIE11PasswordFieldFix = __BuildControlIE11PasswordFieldFix()
            parser.AddParsedSubObject(ctrlIE11PasswordFieldFix)
            literal923 = __BuildControl__control923()
            parser.AddParsedSubObject(literal923)
            ' Validators register with the page during initialization in tree order, and a
            ' validation summary lists failed messages in that registration order; among the
            ' validators attached here, the order runs title, user name, description, generic
            ' fields 1 to 10, account type, URL, password, confirm password, expiry date, notes,
            ' then the compare and regular expression validators.
            ctrlTitleRequiredFieldValidator = __BuildControlTitle_RequiredFieldValidator()
            parser.AddParsedSubObject(ctrlTitleRequiredFieldValidator)
            literal924 = __BuildControl__control924()
            parser.AddParsedSubObject(literal924)
            ctrlUserNameRequiredFieldValidator = __BuildControlUserName_RequiredFieldValidator()
            parser.AddParsedSubObject(ctrlUserNameRequiredFieldValidator)
            literal925 = __BuildControl__control925()
            parser.AddParsedSubObject(literal925)
            ctrlDescriptionRequiredFieldValidator = __BuildControlDescription_RequiredFieldValidator()
            parser.AddParsedSubObject(ctrlDescriptionRequiredFieldValidator)
            literal926 = __BuildControl__control926()
            parser.AddParsedSubObject(literal926)
            ' Generic fields 1 to 10 each get their own RequiredFieldValidator, attached in
            ' numeric order after the description validator.
            ctrlGenericField1RequiredFieldValidator = __BuildControlGenericField1_RequiredFieldValidator()
            parser.AddParsedSubObject(ctrlGenericField1RequiredFieldValidator)
            literal927 = __BuildControl__control927()
            parser.AddParsedSubObject(literal927)
            ctrlGenericField2RequiredFieldValidator = __BuildControlGenericField2_RequiredFieldValidator()
            parser.AddParsedSubObject(ctrlGenericField2RequiredFieldValidator)
            literal928 = __BuildControl__control928()
            parser.AddParsedSubObject(literal928)
            ctrlGenericField3RequiredFieldValidator = __BuildControlGenericField3_RequiredFieldValidator()
            parser.AddParsedSubObject(ctrlGenericField3RequiredFieldValidator)
            literal929 = __BuildControl__control929()
            parser.AddParsedSubObject(literal929)
            ctrlGenericField4RequiredFieldValidator = __BuildControlGenericField4_RequiredFieldValidator()
            parser.AddParsedSubObject(ctrlGenericField4RequiredFieldValidator)
            literal930 = __BuildControl__control930()
            parser.AddParsedSubObject(literal930)
            ctrlGenericField5RequiredFieldValidator = __BuildControlGenericField5_RequiredFieldValidator()
            parser.AddParsedSubObject(ctrlGenericField5RequiredFieldValidator)
            literal931 = __BuildControl__control931()
            parser.AddParsedSubObject(literal931)
            ctrlGenericField6RequiredFieldValidator = __BuildControlGenericField6_RequiredFieldValidator()
            parser.AddParsedSubObject(ctrlGenericField6RequiredFieldValidator)
            literal932 = __BuildControl__control932()
            parser.AddParsedSubObject(literal932)
            ctrlGenericField7RequiredFieldValidator = __BuildControlGenericField7_RequiredFieldValidator()
            parser.AddParsedSubObject(ctrlGenericField7RequiredFieldValidator)
            literal933 = __BuildControl__control933()
            parser.AddParsedSubObject(literal933)
            ctrlGenericField8RequiredFieldValidator = __BuildControlGenericField8_RequiredFieldValidator()
            parser.AddParsedSubObject(ctrlGenericField8RequiredFieldValidator)
            literal934 = __BuildControl__control934()
            parser.AddParsedSubObject(literal934)
            ctrlGenericField9RequiredFieldValidator = __BuildControlGenericField9_RequiredFieldValidator()
            parser.AddParsedSubObject(ctrlGenericField9RequiredFieldValidator)
            literal935 = __BuildControl__control935()
            parser.AddParsedSubObject(literal935)
            ' The last of the ten generic-field validators; the custom account-type validator
            ' comes straight after.
            ctrlGenericField10RequiredFieldValidator = __BuildControlGenericField10_RequiredFieldValidator()
            parser.AddParsedSubObject(ctrlGenericField10RequiredFieldValidator)
            literal936 = __BuildControl__control936()
            parser.AddParsedSubObject(literal936)
            ' Built by a method with a RequiredFieldValidator-style name but stored as a
            ' CustomValidator, so its test comes from its handlers, not from an empty-value check.
            ctrlAccountTypeRequiredFieldValidator = __BuildControlAccountType_RequiredFieldValidator()
            parser.AddParsedSubObject(ctrlAccountTypeRequiredFieldValidator)
            literal937 = __BuildControl__control937()
            parser.AddParsedSubObject(literal937)
            ctrlURLRequiredFieldValidator = __BuildControlURL_RequiredFieldValidator()
            parser.AddParsedSubObject(ctrlURLRequiredFieldValidator)
            literal938 = __BuildControl__control938()
            parser.AddParsedSubObject(literal938)
            ' The password and confirm-password fields each get a separate required-field check,
            ' so an empty confirmation fails here even though a CompareValidator would let an
            ' empty value pass.
            ctrlPasswordRequiredFieldValidator = __BuildControlPassword_RequiredFieldValidator()
            parser.AddParsedSubObject(ctrlPasswordRequiredFieldValidator)
            literal939 = __BuildControl__control939()
            parser.AddParsedSubObject(literal939)
            ctrlConfirmPasswordRequiredFieldValidator = __BuildControlConfirmPassword_RequiredFieldValidator()
            parser.AddParsedSubObject(ctrlConfirmPasswordRequiredFieldValidator)
            literal940 = __BuildControl__control940()
            parser.AddParsedSubObject(literal940)
            ctrlExpiryDateRequiredFieldValidator = __BuildControlExpiryDate_RequiredFieldValidator()
            parser.AddParsedSubObject(ctrlExpiryDateRequiredFieldValidator)
            literal941 = __BuildControl__control941()
            parser.AddParsedSubObject(literal941)
            ctrlNotesRequiredFieldValidator = __BuildControlNotes_RequiredFieldValidator()
            parser.AddParsedSubObject(ctrlNotesRequiredFieldValidator)
            literal942 = __BuildControl__control942()
            parser.AddParsedSubObject(literal942)
            ' Comes after all the required-field validators, so in the summary its message appears
            ' after theirs.
            ctrlCompareValidator1 = __BuildControlCompareValidator1()
            parser.AddParsedSubObject(ctrlCompareValidator1)
            literal943 = __BuildControl__control943()
            parser.AddParsedSubObject(literal943)
            ctrlRegularExpressionValidator1 = __BuildControlRegularExpressionValidator1()
            parser.AddParsedSubObject(ctrlRegularExpressionValidator1)
            literal944 = __BuildControl__control944()
            parser.AddParsedSubObject(literal944)
            ' Attached after every validator in this form, so it renders below them; it still
            ' collects messages from validators elsewhere on the page in the same group.
            ctrlValidationSummary1 = __BuildControlValidationSummary1()
            parser.AddParsedSubObject(ctrlValidationSummary1)
            literal945 = __BuildControl__control945()
            parser.AddParsedSubObject(literal945)
            ' Two more hidden inputs follow, hiddenPasswordField and hidingClass; their values
            ' round-trip through the post data without being visible.
            ctrlHiddenPasswordField = __BuildControlhiddenPasswordField()
            parser.AddParsedSubObject(ctrlHiddenPasswordField)
            literal946 = __BuildControl__control946()
            parser.AddParsedSubObject(literal946)
            ctrlHidingClass = __BuildControlhidingClass()
            parser.AddParsedSubObject(ctrlHidingClass)
            literal947 = __BuildControl__control947()
            parser.AddParsedSubObject(literal947)
            ' The second save control is a Button, near the end of the form, separate from the
            ' SaveButton LinkButton attached near the top.
            ctrlSaveButton2 = __BuildControlSaveButton2()
            parser.AddParsedSubObject(ctrlSaveButton2)
            literal948 = __BuildControl__control948()
            parser.AddParsedSubObject(literal948)
            ' The last control in the form; the literal after it is the final child, at index 236.
            ctrlAddAuditLink = __BuildControlAddAuditLink()
            parser.AddParsedSubObject(ctrlAddAuditLink)
            literal949 = __BuildControl__control949()
            parser.AddParsedSubObject(literal949)
            ' New Object(4) gives an upper bound of 4, so the array has five elements, indexes 0
            ' to 4, filled one by one below.
            Dim traceData As Object() = New Object(4) {}
            ' Slot 0 holds the form itself, which by now contains all 237 children.
            traceData(0) = formControl
            traceData(1) = Nothing
            ' Slots 2 and 3 hold fixed integer constants passed through unchanged; nothing in this
            ' method reads them, so changing them changes only what the trace call receives.
            traceData(2) = 37768
            traceData(3) = 137247
            traceData(4) = False
            ' Called only after the last child is attached, so the trace call receives the
            ' complete form and not a partly filled one.
            Me.__PageInspector_SetTraceData(traceData)
            ' The same instance that form1 already refers to is returned, so the caller and the
            ' field share one form object.
            result = formControl
            Return result
        End Function
    End Class
End Namespace
