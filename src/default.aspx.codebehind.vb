''' <summary>
''' The System Settings page's code-behind (markup: Inherits="admin_systemsettings_default"). The
''' compiled page class ASP.admin_systemsettings_default_aspx derives from it.
''' </summary>
Partial Public Class admin_systemsettings_default
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Mono's System.Web has no Control.ValidateRequestMode, which the compiled page's FrameworkInitialize
    ''' sets; that line binds here instead. Request validation stays off for the page through web.config
    ''' (requestValidationMode 2.0 and validateRequest false).
    ''' </summary>
    Public Shadows Property ValidateRequestMode As System.Web.UI.ValidateRequestMode

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal

    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock

    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager

    ''' <summary>
    ''' ShowMessage adds its status divs at the end of this panel's controls. Nothing re-creates
    ''' them on a later postback, so a message lasts only for the response it was added to.
    ''' </summary>
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel

    Protected WithEvents RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip

    Protected WithEvents RadMultiPage1 As Global.Telerik.Web.UI.RadMultiPage

    Protected WithEvents ActiveDirectoryOptionsPage As Global.Telerik.Web.UI.RadPageView

    ''' <summary>
    ''' Like every ListControl with an ID inside the form, this list is found by SettingControls and
    ''' stored under its own ID with its selected value. Each control ID here is therefore also a
    ''' key in the settings file. A renamed control no longer finds its stored value and shows its
    ''' markup default instead.
    ''' </summary>
    Protected WithEvents ADSyncAutoAddUsers As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents SyncADEnabledStatus As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents SyncADDeleteStatus As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents ADNoSecurityGroups As Global.System.Web.UI.WebControls.RadioButtonList

    ''' <summary>
    ''' RadComboBox is not a ListControl, so ValueOf and ShowValue read and set it through its own
    ''' SelectedValue branch rather than the list branch.
    ''' </summary>
    Protected WithEvents AD_HourRadComboBox As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents AD_MinuteRadComboBox As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents ADSyncInterval As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents SecurityGroupSyncPause As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents AllowedIPPage As Global.Telerik.Web.UI.RadPageView

    Protected WithEvents AllowedIPRanges As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents DeniedIPAuthOption As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents RemoteInactivityTimeout As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents APIAllowedIPRanges As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents EmergencyAllowedIPRanges As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents APIKeyPage As Global.Telerik.Web.UI.RadPageView

    Protected WithEvents AllowPreventAuditing As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents ShowAPIToggleAdmins As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents AnonAPIAllowed As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents Label2 As Global.System.Web.UI.WebControls.Label

    ''' <summary>
    ''' An ordinary setting text box. GenerateKeyButton_Click only writes a new key into it, and the
    ''' key reaches the store on the next Save like any other edited value.
    ''' </summary>
    Protected WithEvents APIKey As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents GenerateNewKeyButton As Global.System.Web.UI.WebControls.LinkButton

    Protected WithEvents PreventAPIKeyQS As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents Img1 As Global.System.Web.UI.WebControls.ImageButton

    Protected WithEvents WinAPIAllowed As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents Label1 As Global.System.Web.UI.WebControls.Label

    Protected WithEvents HostsAPIKey As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents GenerateNewHostsKeyButton As Global.System.Web.UI.WebControls.LinkButton

    Protected WithEvents Label3 As Global.System.Web.UI.WebControls.Label

    Protected WithEvents PasswordGeneratorAPIKey As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents GenerateNewPGKeyButton As Global.System.Web.UI.WebControls.LinkButton

    Protected WithEvents Label5 As Global.System.Web.UI.WebControls.Label

    Protected WithEvents ReportingAPIKey As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents GenerateNewReportingAPIKeyButton As Global.System.Web.UI.WebControls.LinkButton

    Protected WithEvents RadPageView1 As Global.Telerik.Web.UI.RadPageView

    Protected WithEvents AuditArchiveActiveRows As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents AuditArchiveAPI As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents Archive_HourRadComboBox As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents Archive_MinuteRadComboBox As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents AuthenticationPage As Global.Telerik.Web.UI.RadPageView

    Protected WithEvents AuthenticationOption As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents AutoPopManualUserID As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents ShowDomainsLoginScreens As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents TwoStepADAuthentication As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents AuthDisableADUserID As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents DisableFormsPasswordResets As Global.System.Web.UI.WebControls.RadioButtonList

    ''' <summary>
    ''' Its items come from the store's PasswordStrengthPolicies element and are added by FillLists
    ''' on the first request only.
    ''' </summary>
    Protected WithEvents PasswordStrengthComboBox As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents BruteForceAttempts As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents PauseADLoginError As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents TOTPMaxClockDrift As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents TOTPDefaultTimeStep As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HOTPLookAheadWindowSize As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HOTPDefaultOTPDigits As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents SAMLNameID As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents SAMLCertificate As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents SAMLCertType As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents SAMLIDPTargetURL As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents SAMLIDPIssuerURL As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents SAMLAudienceRestriction As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HASAMLCertificate As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HASAMLCertType As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents HASAMLIDPTargetURL As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HASAMLIDPIssuerURL As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HASAMLAudienceRestriction As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents MobileSAMLCertificate As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents MobileSAMLCertType As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents MobileSAMLIDPTargetURL As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents MobileSAMLIDPIssuerURL As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents MobileSAMLAudienceRestriction As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents RADIUSServerIP As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents RADIUSServerPort As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents RADIUSSecret As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents RADIUSRetries As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents RADIUSSendTimeout As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents RADIUSReceiveTimeout As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents RADIUSTTL As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents RADIUSUsernameReadOnly As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents AuthAnvilURL As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents AuthAnvilSiteID As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents AuthAnvilUsernameAutoPop As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents AuthAnvilUsernameReadOnly As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents DuoIntegrationKey As Global.System.Web.UI.WebControls.TextBox

    ''' <summary>
    ''' ToggleDuoSecretKeyButton switches this box between password and plain mode. While it is in
    ''' password mode, Page_PreRender copies its text into the value attribute so the secret still
    ''' renders.
    ''' </summary>
    Protected WithEvents DuoSecretKey As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents ToggleDuoSecretKeyButton As Global.System.Web.UI.WebControls.ImageButton

    Protected WithEvents DuoAPIHostName As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents DuoUsernameReadOnly As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents SafeNetUsernameAutoPop As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents SafeNetUsernameReadOnly As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents TempPinCodeLength As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents TempPinCodeExpires As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents ScramblePadMinPinLength As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents BrandingPage As Global.Telerik.Web.UI.RadPageView

    Protected WithEvents ShowBuilNoToAllUsers As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents PageTitle As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HeaderColumnPadding As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents TitleLabel As Global.System.Web.UI.WebControls.Label

    Protected WithEvents LogoBaseColorDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    ''' <summary>
    ''' The ID of this image, not the ID of its file name box, is the key under which the title
    ''' logo's file name is stored.
    ''' </summary>
    Protected WithEvents PasswordstateLogo As Global.System.Web.UI.HtmlControls.HtmlImage

    Protected WithEvents RestoreLogoButton As Global.Telerik.Web.UI.RadButton

    ''' <summary>
    ''' RadAjaxManager1_AjaxRequest matches the four uploads to ImageSettings by position. This one
    ''' belongs to the title logo and AsyncUpload4 to the login background.
    ''' </summary>
    Protected WithEvents AsyncUpload1 As Global.Telerik.Web.UI.RadAsyncUpload

    Protected WithEvents DialogTitle As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents DialogLabel As Global.System.Web.UI.WebControls.Label

    Protected WithEvents DialogLogo As Global.System.Web.UI.HtmlControls.HtmlImage

    Protected WithEvents RestoreDialogLogoButton As Global.Telerik.Web.UI.RadButton

    Protected WithEvents AsyncUpload2 As Global.Telerik.Web.UI.RadAsyncUpload

    Protected WithEvents MobileTitle As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents Label4 As Global.System.Web.UI.WebControls.Label

    Protected WithEvents MobileLogo As Global.System.Web.UI.HtmlControls.HtmlImage

    Protected WithEvents RestoreMobileLogoButton As Global.Telerik.Web.UI.RadButton

    Protected WithEvents AsyncUpload3 As Global.Telerik.Web.UI.RadAsyncUpload

    Protected WithEvents BaseColorPalettePanel As Global.Telerik.Web.UI.RadAjaxPanel

    ''' <summary>
    ''' ShowPalette parses the selected value as a ColorPreset name. A value that does not parse
    ''' leaves BasePalettePreview's preset as it was.
    ''' </summary>
    Protected WithEvents BaseColorPalette As Global.Telerik.Web.UI.RadComboBox

    ''' <summary>
    ''' A RadColorPicker is itself a setting control. Its colour is stored as lowercase "#rrggbb",
    ''' or as an empty value when no colour is picked.
    ''' </summary>
    Protected WithEvents BasePalettePreview As Global.Telerik.Web.UI.RadColorPicker

    Protected WithEvents Image11 As Global.System.Web.UI.WebControls.Image

    Protected WithEvents BackgroundColorPalettePanel As Global.Telerik.Web.UI.RadAjaxPanel

    Protected WithEvents BackgroundColorPalette As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents BackgroundPalettePreview As Global.Telerik.Web.UI.RadColorPicker

    Protected WithEvents Image10 As Global.System.Web.UI.WebControls.Image

    Protected WithEvents ClearBackgroundButton As Global.Telerik.Web.UI.RadButton

    Protected WithEvents AsyncUpload4 As Global.Telerik.Web.UI.RadAsyncUpload

    ''' <summary>
    ''' The fourth ImageSettings entry. Unlike the logos it has no default file, so ShowImages hides
    ''' it whenever its file name box is empty.
    ''' </summary>
    Protected WithEvents LoginScreenBackground As Global.System.Web.UI.HtmlControls.HtmlImage

    Protected WithEvents CheckUpdatesPage As Global.Telerik.Web.UI.RadPageView

    Protected WithEvents CheckForNewUpdates As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents ShowNewBuildsTo As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents EmailOptionsPage As Global.Telerik.Web.UI.RadPageView

    Protected WithEvents FailedLoginAttemptsAlert As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents SendSelfDestructFromUser As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents FailedLoginThresholdCount As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents FailedLoginThresholdTime As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents ExcessiveEvents As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents ExcessiveMinutes As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents SendAccessRequestsToSecurityAdmins As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents SendAccessRequestsTo As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents ExportPasswordsAlert As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents EmailServer As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents PortNumber As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents MB_SMTPAddress As Global.System.Web.UI.WebControls.TextBox

    ''' <summary>
    ''' A value of "True" shows MailboxSettings through ApplyDependentState. It also makes
    ''' TestButton_Click send with the user name, password and domain boxes as credentials.
    ''' </summary>
    Protected WithEvents UseMailboxtoSend As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents MailTLS As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents MailboxSettings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    Protected WithEvents Image9 As Global.System.Web.UI.WebControls.Image

    Protected WithEvents UserName As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents Password As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents DomainName As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents TestButton As Global.System.Web.UI.WebControls.LinkButton

    Protected WithEvents FolderOptionsPage As Global.Telerik.Web.UI.RadPageView

    Protected WithEvents ShowManageFolderPermissions As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents AllowPermissionProp As Global.System.Web.UI.WebControls.RadioButtonList

    ''' <summary>
    ''' A CheckBoxList is stored as one comma-separated flag per item, in item order. Inserting or
    ''' reordering items in the markup therefore shifts which box each stored flag lands on.
    ''' </summary>
    Protected WithEvents CreateFParentAccess As Global.System.Web.UI.WebControls.CheckBoxList

    Protected WithEvents HighAvailabilityPage As Global.Telerik.Web.UI.RadPageView

    Protected WithEvents HACheckForImages As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents SendHAAccessEmail As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents HostsPage As Global.Telerik.Web.UI.RadPageView

    Protected WithEvents VirtualMachineType As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents ManagedHostOfflineDays As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents ManagedHostOfflineProcess As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents UnmanagedHostOfflineDays As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents UnmanagedHostOfflineProcess As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents PingPacketSize As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HBPingRequests As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HBPingTimeout As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HBOpenPortTimeout As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents OpenTimeout As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents OperationTimeout As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents MiscellaneousPage As Global.Telerik.Web.UI.RadPageView

    ''' <summary>
    ''' Filled on the first request with every specific culture. Each culture is shown by display
    ''' name and stored by culture name, such as "en-GB".
    ''' </summary>
    Protected WithEvents LocaleComboBox As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents InactivityTimeout As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents SiteURL As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents ForceSSL As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents ShowRecentActivityGridTo As Global.System.Web.UI.WebControls.CheckBoxList

    Protected WithEvents NodeAnimationCount As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents PasswordGenComplianceRetries As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents MaxReportSize As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image

    Protected WithEvents UseRegExMatchingBadPasswords As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents SortNavTree As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents ShowIconForURLFields As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents AllowDocuments As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents HandshakeListAdminsOnly As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents PurgeDiscoveryHistory As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents MaxDocumentSize As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents AllowedDocumentTypes As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents DisableGuidedTour As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents HideEmailsInPermalinks As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents MobileAccessPage As Global.Telerik.Web.UI.RadPageView

    Protected WithEvents MobileAccessPinCodeLength As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents MobileTimeout As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents MobileBrutForceAttempts As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents PasswordListOptionsPage As Global.Telerik.Web.UI.RadPageView

    Protected WithEvents ExportPrivatePasswordLists As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents ExportSharedPasswordLists As Global.System.Web.UI.WebControls.RadioButtonList

    ''' <summary>
    ''' Page has a CodePage property of its own. Shadows hides it inside this class, so CodePage
    ''' here refers to the combo box.
    ''' </summary>
    Protected Shadows WithEvents CodePage As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents CreatePLParentAccess As Global.System.Web.UI.WebControls.CheckBoxList

    Protected WithEvents ModifyPermission As Global.System.Web.UI.WebControls.CheckBoxList

    Protected WithEvents PreventSecAdminPLPermissions As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents AddCreatorToTemplatePermissions As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents HideInbuiltTemplates As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents CopyTemplateFields As Global.System.Web.UI.WebControls.CheckBoxList

    Protected WithEvents ShowAllTemplates As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents AllowImageChangeLinkingTemplate As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents OverrideNewSharedPasswordListSettings As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents OverrideNewPrivatePasswordListSettings As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents AutoSelectLinkTemplate As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents AllowUnlinkingTemplate As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents Image8 As Global.System.Web.UI.WebControls.Image

    Protected WithEvents CopyMoveForViewAccess As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents CopyMoveViewAllLists As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents Image4 As Global.System.Web.UI.WebControls.Image

    Protected WithEvents RestrictUserSearchToCommonGroups As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents AddPrivatePasswordList As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents PrivatePasswordListTitle As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents AddSharedPasswordList As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents SharedPasswordListTitle As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents ShowAccountTypeLabel As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents HideLastUpdatedColumn As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents NewPasswordListPermissions As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents NestedPasswordLists As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents AllowMultiplePermissions As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents AllowViewPasswordListPermissions As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents AutoListAdminAccess As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents DeletedPasswordListAlert As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents PasswordOptionsPage As Global.Telerik.Web.UI.RadPageView

    Protected WithEvents Image7 As Global.System.Web.UI.WebControls.Image

    Protected WithEvents SyncLinkedPasswordDeleteStatus As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents EnableCompareScreen As Global.System.Web.UI.WebControls.CheckBoxList

    Protected WithEvents CompareScreenPasswordVisibility As Global.System.Web.UI.WebControls.RadioButtonList

    ''' <summary>
    ''' Its change event is handled by PreventPersonalGenerator_SelectedIndexChanged, which rebuilds
    ''' both generator lists. A value of "True" leaves the Personal entry out of
    ''' DefaultPasswordGenerator.
    ''' </summary>
    Protected WithEvents PreventPersonalGenerator As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents ExpireNowViewAccess As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents CheckManagedSettings As Global.System.Web.UI.WebControls.RadioButtonList

    ''' <summary>
    ''' FillGenerators rebuilds its items from the stored policies. It may also hold the Personal
    ''' entry, whose value is PersonalGeneratorValue.
    ''' </summary>
    Protected WithEvents DefaultPasswordGenerator As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents PreventGeneratorChange As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents DefaultPasswordGeneratorToolbar As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents BadPasswordStrengthIndicator As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents AutoClearClipboard As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents PasswordMaskingLength As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HideFieldsRequestAccess As Global.System.Web.UI.WebControls.CheckBoxList

    Protected WithEvents Image5 As Global.System.Web.UI.WebControls.Image

    Protected WithEvents GuestCanCreatePasswords As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents ViewCanCreatePasswords As Global.System.Web.UI.WebControls.RadioButtonList

    ''' <summary>
    ''' ApplyDependentState compares this value with "T", "C" and "L" to decide which of HP_SetTime,
    ''' HP_Complexity and HP_Length is shown. Any other value, or no selection, hides all three.
    ''' </summary>
    Protected WithEvents HidePasswordsRadioButton As Global.System.Web.UI.WebControls.RadioButtonList

    ''' <summary>
    ''' While this block is hidden, every validator whose control sits inside it is disabled, so a
    ''' hidden block's fields cannot stop a save.
    ''' </summary>
    Protected WithEvents HP_SetTime As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    Protected WithEvents AutoHidePasswords As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HP_Complexity As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    Protected WithEvents VeryPoorComplexity As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents WeakComplexity As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents AverageComplexity As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents StrongComplexity As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents ExcellentComplexity As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HP_Length As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    Protected WithEvents LengthValue1 As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HideIn1 As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents LengthValue2 As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HideIn2 As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents LengthValue3 As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HideIn3 As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents PasswordResetPage As Global.Telerik.Web.UI.RadPageView

    Protected WithEvents ValidateADPasswordsInSync As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents AllowADActions As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents DelayPasswordResetTasks As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents APREnabled As Global.System.Web.UI.WebControls.CheckBoxList

    Protected WithEvents ODPNETFolder As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents ProxyServerPage As Global.Telerik.Web.UI.RadPageView

    Protected WithEvents SyslogServer As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents SyslogServerPort As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents SyslogDateFormat As Global.System.Web.UI.WebControls.TextBox

    ''' <summary>
    ''' Previews SyslogDateFormat by formatting the current time into SysLogDateExample. It stores
    ''' nothing.
    ''' </summary>
    Protected WithEvents SyslogFormatButton As Global.System.Web.UI.WebControls.ImageButton

    Protected WithEvents SysLogDateExample As Global.System.Web.UI.WebControls.Label

    Protected WithEvents SyslogUDP As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents Image17 As Global.System.Web.UI.WebControls.Image

    Protected WithEvents ProxyServer As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents ProxyUserName As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents ProxyPassword As Global.System.Web.UI.WebControls.TextBox

    ''' <summary>
    ''' Toggles ProxyPassword. VisibilityButton_Click picks the box by comparing the sender with
    ''' this button; any other sender toggles DuoSecretKey.
    ''' </summary>
    Protected WithEvents VisibilityButton As Global.System.Web.UI.WebControls.ImageButton

    Protected WithEvents XForwardedAddresses As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents RadPageView2 As Global.Telerik.Web.UI.RadPageView

    Protected WithEvents SelfDestructManualButton As Global.System.Web.UI.WebControls.LinkButton

    Protected WithEvents DownloadSelfDestructButton As Global.System.Web.UI.WebControls.LinkButton

    Protected WithEvents SelfDestructForcePassphrase As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents SelfDestructSeePhassphrase As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents ShowSelfDestructPassword As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents Label6 As Global.System.Web.UI.WebControls.Label

    Protected WithEvents SelfDestructDefaultPassphrase As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents Label7 As Global.System.Web.UI.WebControls.Label

    Protected WithEvents SelfDestructURL As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents Label8 As Global.System.Web.UI.WebControls.Label

    ''' <summary>
    ''' Filled by GenerateNewSelfDestructKeyButton in the same way as the API key boxes, and stored
    ''' only on Save.
    ''' </summary>
    Protected WithEvents SelfDestructEncryptionKey As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents GenerateNewSelfDestructKeyButton As Global.System.Web.UI.WebControls.LinkButton

    Protected WithEvents SelfDestructCSSFile As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents galleriesPanel As Global.System.Web.UI.WebControls.Panel

    Protected WithEvents RadImageGallery1 As Global.Telerik.Web.UI.RadImageGallery

    Protected WithEvents UsageTrackingPage As Global.Telerik.Web.UI.RadPageView

    Protected WithEvents UsageTrackingDIV As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    Protected WithEvents TrackingCodePosition As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents editor As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    Protected WithEvents UAPPage As Global.Telerik.Web.UI.RadPageView

    Protected WithEvents UAPComboBox As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents RadEditor1 As Global.Telerik.Web.UI.RadEditor

    ''' <summary>
    ''' Both Save and Save and Close go through SaveAll. Only Save and Close leaves the page after a
    ''' successful save.
    ''' </summary>
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton

    Protected WithEvents SaveCloseButton As Global.System.Web.UI.WebControls.LinkButton

    Protected WithEvents RequiredFieldValidator3 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator1 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator6 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator7 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator8 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator9 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator10 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator11 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator12 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator20 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator13 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator14 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator15 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator16 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator17 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator18 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator19 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RegularExpressionValidator1 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator2 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator3 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator4 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator5 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator6 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator7 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator8 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator9 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator10 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator18 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator11 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator12 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator13 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator14 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator15 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator16 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator17 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator19 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator20 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator21 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator22 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator23 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator24 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator25 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator26 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator27 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator28 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator29 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator30 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator31 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator37 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator38 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator49 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator50 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator51 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RequiredFieldValidator4 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator5 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator21 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator22 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator23 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator24 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RegularExpressionValidator32 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator33 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator34 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator35 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator36 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator39 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator40 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator41 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator42 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator43 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator44 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator45 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator46 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator47 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator48 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RegularExpressionValidator52 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    Protected WithEvents RequiredFieldValidator2 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator25 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator26 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator27 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator28 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator29 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RequiredFieldValidator30 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    ''' <summary>
    ''' SaveAll turns on this summary's in-page list only when server validation fails.
    ''' </summary>
    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary

    ''' <summary>
    ''' This box and the other boxes down to BrandingImageIndex are listed in NotSettings, so
    ''' SettingControls skips them. SaveSettings and ShowSettings handle them by hand instead.
    ''' </summary>
    Protected WithEvents HiddenTitleLogoFileName As Global.System.Web.UI.WebControls.TextBox

    ''' <summary>
    ''' Holds "True" when the title logo was replaced or restored since the last save. Only then
    ''' does SaveSettings store the file name beside it, and ShowSettings empties it again.
    ''' </summary>
    Protected WithEvents TitleLogoChanged As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HiddenDialogLogoFileName As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents DialogLogoChanged As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HiddenMobileLogoFileName As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents MobileLogoChanged As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HiddenBackgroundFileName As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents BackgroundImageChanged As Global.System.Web.UI.WebControls.TextBox

    ''' <summary>
    ''' Stored under its own ID on every save. Each ShowSettings also copies it into the session.
    ''' </summary>
    Protected WithEvents BrandingImageIndex As Global.System.Web.UI.WebControls.TextBox

    ''' <summary>
    ''' An HtmlTextArea that is not in NotSettings, so it is saved and shown like any other setting.
    ''' CreateHtmlTextWriter's empty tab string keeps indentation out of its text.
    ''' </summary>
    Protected WithEvents HiddenUsageTrackingCode As Global.System.Web.UI.HtmlControls.HtmlTextArea

    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock

    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image

    ''' <summary>
    ''' Receives the script's requests after an upload or a cleared background;
    ''' RadAjaxManager1_AjaxRequest handles them.
    ''' </summary>
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager

    Protected WithEvents RadScriptBlock1 As Global.Telerik.Web.UI.RadScriptBlock

    ''' <summary>
    ''' The XML file that holds each setting as a Setting element keyed by its name attribute. It
    ''' also holds the PasswordStrengthPolicies and PasswordGenerators lists that FillLists and
    ''' FillGenerators read.
    ''' </summary>
    Private Const StorePath As String = "~/App_Data/SystemSettings.xml"
    ''' <summary>
    ''' Folders that ShowImages puts before a stored file name. The mobile logo is the only image
    ''' served from MobileLogoFolder.
    ''' </summary>
    Private Const LogoFolder As String = "~/images/logos/"
    Private Const MobileLogoFolder As String = "~/mobile/images/"
    ''' <summary>
    ''' The defaults are shown whenever a logo's file name box is empty, for example right after a
    ''' Restore button cleared it.
    ''' </summary>
    Private Const DefaultTitleLogo As String = "~/images/logos/default-logo.png"
    Private Const DefaultDialogLogo As String = "~/images/logos/default-dialog-logo.png"
    Private Const DefaultMobileLogo As String = "~/mobile/images/default-mobile-logo.png"
    ''' <summary>
    ''' The value of the Personal entry that FillGenerators puts first in DefaultPasswordGenerator.
    ''' A saved default of "-1" selects that entry when the list is shown again.
    ''' </summary>
    Private Const PersonalGeneratorValue As String = "-1"

    ''' <summary>Controls with an ID that hold page state rather than a setting of their own.</summary>
    Private Shared ReadOnly NotSettings As String() = {"HiddenTitleLogoFileName", "TitleLogoChanged", "HiddenDialogLogoFileName",
        "DialogLogoChanged", "HiddenMobileLogoFileName", "MobileLogoChanged", "HiddenBackgroundFileName", "BackgroundImageChanged",
        "BrandingImageIndex"}

    ''' <summary>The stored images: the image that shows each one, its file name box and its "changed" box.</summary>
    Private ReadOnly Property ImageSettings As Tuple(Of HtmlControls.HtmlImage, WebControls.TextBox, WebControls.TextBox)()
        Get
            ' A new array is built on every read, always in the order title logo, dialog logo,
            ' mobile logo, login background. ShowImages' defaults and folders, the uploads in
            ' RadAjaxManager1_AjaxRequest and the restore buttons all index it by that same
            ' position, so the orders must stay in step.
            Return {Tuple.Create(PasswordstateLogo, HiddenTitleLogoFileName, TitleLogoChanged),
                    Tuple.Create(DialogLogo, HiddenDialogLogoFileName, DialogLogoChanged),
                    Tuple.Create(MobileLogo, HiddenMobileLogoFileName, MobileLogoChanged),
                    Tuple.Create(LoginScreenBackground, HiddenBackgroundFileName, BackgroundImageChanged)}
        End Get
    End Property

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' The store is read and shown only on the first request. Later requests rely on the
        ' controls' posted values and their own state.
        If Not IsPostBack Then
            Dim store As XDocument = LoadStore()
            ' FillLists must run before ShowSettings. A stored value for PasswordStrengthComboBox,
            ' LocaleComboBox or a generator list can only select an item once the items exist.
            FillLists(store)
            ShowSettings(store)
        Else
            ' Mono's CheckBoxList does not take the boxes it posts; the page reads them itself.
            For Each list As WebControls.CheckBoxList In SettingControls().OfType(Of WebControls.CheckBoxList)()
                ' A checked box posts under its list's UniqueID, the separator and its index, and
                ' an unchecked box posts nothing. With UniqueID "X" and separator "$", for
                ' example, a checked item 2 posts "X$2". This runs during Load, before the click
                ' handlers, so SaveAll sees the boxes as posted.
                For i As Integer = 0 To list.Items.Count - 1
                    list.Items(i).Selected = Request.Form(list.UniqueID & IdSeparator & i) IsNot Nothing
                Next
            Next
        End If
    End Sub

    ''' <summary>
    ''' PreRender runs after every event handler, so the dependent display, the images and the
    ''' password values reflect whatever the handlers changed.
    ''' </summary>
    Protected Sub Page_PreRender(ByVal sender As Object, ByVal e As EventArgs) Handles Me.PreRender
        ApplyDependentState()
        ShowImages()
        ' A password box renders no value of its own; the value attribute keeps what it holds.
        For Each box As WebControls.TextBox In SettingControls().OfType(Of WebControls.TextBox)()
            ' Non-password boxes drop the attribute. Otherwise a box switched back to plain text
            ' by an eye button would still render the value attribute set while it was a password
            ' box.
            If box.TextMode = WebControls.TextBoxMode.Password Then box.Attributes("value") = box.Text Else box.Attributes.Remove("value")
        Next
    End Sub

    ''' <summary>
    ''' Mono's multi-line TextBox writes its text after a line break, where the writer puts its indent
    ''' tabs; a writer with no tab string keeps the text of a text area as it is.
    ''' </summary>
    Protected Overrides Function CreateHtmlTextWriter(ByVal tw As IO.TextWriter) As HtmlTextWriter
        ' The second argument is the tab string. With "" each indent level writes nothing, while
        ' the rest of the rendering is unchanged.
        Return New HtmlTextWriter(tw, "")
    End Function

#Region "Settings store"

    Private Function LoadStore() As XDocument
        ' There is no caching: each call reads the file from disk, so every caller sees what was
        ' last saved, including saves from other requests.
        Return XDocument.Load(Server.MapPath(StorePath))
    End Function

    Private Shared Function FindSetting(store As XDocument, name As String) As XElement
        ' CStr of a missing attribute gives Nothing. The first element with a matching name wins,
        ' so later duplicates are never read or written.
        Return store.Root.Elements("Setting").FirstOrDefault(Function(x) CStr(x.Attribute("name")) = name)
    End Function

    Private Shared Function StoredValue(store As XDocument, name As String) As String
        Dim setting As XElement = FindSetting(store, name)
        ' Returns Nothing only when no element exists. An element that is present but empty gives
        ' "", which ShowSettings shows, so a cleared box stays cleared.
        Return If(setting Is Nothing, Nothing, setting.Value)
    End Function

    Private Shared Sub StoreValue(store As XDocument, name As String, value As String)
        Dim setting As XElement = FindSetting(store, name)
        If setting Is Nothing Then
            ' A setting not yet in the store is appended as the last child of the root element.
            setting = New XElement("Setting", New XAttribute("name", name))
            store.Root.Add(setting)
        End If
        ' Setting Value replaces the element's content with plain text. Nothing is written as "",
        ' so a later StoredValue reads "" rather than Nothing.
        setting.Value = If(value, "")
    End Sub

    ''' <summary>
    ''' Filled by the first SettingControls call and reused for the rest of this page instance,
    ''' which lives for one request.
    ''' </summary>
    Private _settingControls As List(Of Control)

    ''' <summary>
    ''' Every control that shows a setting, in page order: lists, combos, text boxes, editors and pickers.
    ''' The control tree is built before any caller runs, so one walk serves the whole request.
    ''' </summary>
    Private Function SettingControls() As List(Of Control)
        ' Later calls return the same list, so controls added after the first walk are not in it.
        If _settingControls IsNot Nothing Then Return _settingControls
        Dim found As New List(Of Control)
        Dim pending As New Stack(Of Control)
        ' The walk starts at the page's form, so controls outside the form are never treated as
        ' settings.
        pending.Push(Form)
        While pending.Count > 0
            Dim current As Control = pending.Pop()
            ' A setting needs an ID because the ID is its key in the store. CheckBoxList and
            ' RadioButtonList both pass as ListControl.
            If current.ID IsNot Nothing AndAlso Array.IndexOf(NotSettings, current.ID) < 0 AndAlso
                (TypeOf current Is WebControls.ListControl OrElse TypeOf current Is RadComboBox OrElse TypeOf current Is WebControls.TextBox OrElse
                 TypeOf current Is HtmlControls.HtmlTextArea OrElse TypeOf current Is RadEditor OrElse TypeOf current Is RadColorPicker) Then
                found.Add(current)
            End If
            ' Children are pushed last to first so that the first child is popped next, which
            ' gives page order. A matched control is still descended into.
            For i As Integer = current.Controls.Count - 1 To 0 Step -1
                pending.Push(current.Controls(i))
            Next
        End While
        _settingControls = found
        Return found
    End Function

    ''' <summary>The value a setting control holds, as the store keeps it (a check box list: "True"/"False" for each box).</summary>
    Private Shared Function ValueOf(control As Control) As String
        ' The CheckBoxList test must come before the ListControl test because a CheckBoxList is
        ' also a ListControl. For three items with only the second checked, the stored value is
        ' "False,True,False".
        If TypeOf control Is WebControls.CheckBoxList Then
            Return String.Join(",", DirectCast(control, WebControls.CheckBoxList).Items.Cast(Of WebControls.ListItem)().Select(Function(i) i.Selected.ToString()))
        ElseIf TypeOf control Is WebControls.ListControl Then
            ' SelectedValue is "" when nothing is selected, and that "" is what gets stored.
            Return DirectCast(control, WebControls.ListControl).SelectedValue
        ElseIf TypeOf control Is RadComboBox Then
            Return DirectCast(control, RadComboBox).SelectedValue
        ElseIf TypeOf control Is WebControls.TextBox Then
            Return DirectCast(control, WebControls.TextBox).Text
        ElseIf TypeOf control Is HtmlControls.HtmlTextArea Then
            Return DirectCast(control, HtmlControls.HtmlTextArea).Value
        ElseIf TypeOf control Is RadEditor Then
            Return DirectCast(control, RadEditor).Content
        Else
            ' Only a RadColorPicker reaches this branch, since SettingControls admits no other
            ' type. A colour with R 255, G 16 and B 128 is stored as "#ff1080", and its alpha is
            ' not kept.
            Dim color As Drawing.Color = DirectCast(control, RadColorPicker).SelectedColor
            Return If(color.IsEmpty, "", "#" & color.R.ToString("x2") & color.G.ToString("x2") & color.B.ToString("x2"))
        End If
    End Function

    Private Shared Sub ShowValue(control As Control, value As String)
        If TypeOf control Is WebControls.CheckBoxList Then
            ' Each flag must be exactly "True" to check its box. Missing flags clear the rest:
            ' "True,False" on three items checks only the first, and extra flags are ignored.
            Dim flags As String() = value.Split(","c)
            Dim items As WebControls.ListItemCollection = DirectCast(control, WebControls.CheckBoxList).Items
            For i As Integer = 0 To items.Count - 1
                items(i).Selected = i < flags.Length AndAlso flags(i) = Boolean.TrueString
            Next
        ElseIf TypeOf control Is WebControls.ListControl Then
            Dim list As WebControls.ListControl = DirectCast(control, WebControls.ListControl)
            ' The selection is cleared first, so a stored value that matches no item leaves the
            ' list with nothing selected rather than keeping the markup's default.
            list.ClearSelection()
            Dim item As WebControls.ListItem = list.Items.FindByValue(value)
            If item IsNot Nothing Then item.Selected = True
        ElseIf TypeOf control Is RadComboBox Then
            DirectCast(control, RadComboBox).SelectedValue = value
        ElseIf TypeOf control Is WebControls.TextBox Then
            DirectCast(control, WebControls.TextBox).Text = value
        ElseIf TypeOf control Is HtmlControls.HtmlTextArea Then
            DirectCast(control, HtmlControls.HtmlTextArea).Value = value
        ElseIf TypeOf control Is RadEditor Then
            DirectCast(control, RadEditor).Content = value
        Else
            ' An empty value maps back to Color.Empty, mirroring ValueOf.
            DirectCast(control, RadColorPicker).SelectedColor = If(value = "", Drawing.Color.Empty, Drawing.ColorTranslator.FromHtml(value))
        End If
    End Sub

    ''' <summary>Fills the lists that the markup leaves empty: the generator and strength policies, and the locales.</summary>
    Private Sub FillLists(store As XDocument)
        ' Generators are filled first. The policy lists below are appended after any items the
        ' markup already has.
        FillGenerators(store)
        ' The store's root must contain a PasswordStrengthPolicies element. Each Policy's text
        ' becomes the item label and its id attribute the item value.
        For Each policy As XElement In store.Root.Element("PasswordStrengthPolicies").Elements("Policy")
            PasswordStrengthComboBox.Items.Add(New RadComboBoxItem(policy.Value, CStr(policy.Attribute("id"))))
        Next
        ' Sorted by display name so the locale list reads alphabetically.
        For Each culture As Globalization.CultureInfo In Globalization.CultureInfo.GetCultures(Globalization.CultureTypes.SpecificCultures).OrderBy(Function(c) c.DisplayName)
            LocaleComboBox.Items.Add(New RadComboBoxItem(culture.DisplayName, culture.Name))
        Next
    End Sub

    ''' <summary>
    ''' The generator policies; the Tools menu's list also offers the user's 'Personal' settings unless
    ''' PreventPersonalGenerator is Yes.
    ''' </summary>
    Private Sub FillGenerators(store As XDocument)
        Dim selected As String = DefaultPasswordGenerator.SelectedValue
        For Each combo As RadComboBox In {DefaultPasswordGenerator, DefaultPasswordGeneratorToolbar}
            ' The combo's current choice is kept by value because clearing the items drops it.
            Dim keep As String = combo.SelectedValue
            combo.Items.Clear()
            For Each policy As XElement In store.Root.Element("PasswordGenerators").Elements("Policy")
                combo.Items.Add(New RadComboBoxItem(policy.Value, CStr(policy.Attribute("id"))))
            Next
            ' Only DefaultPasswordGenerator gets the Personal entry. It is added for any
            ' PreventPersonalGenerator value other than "True", including no selection.
            If combo Is DefaultPasswordGenerator AndAlso PreventPersonalGenerator.SelectedValue <> Boolean.TrueString Then
                combo.Items.Insert(0, New RadComboBoxItem("Personal Password Generator Settings", PersonalGeneratorValue))
            End If
            ' The index is reset and the choice is restored by value alone. The Personal entry at
            ' index 0 shifts every policy down one place, so a kept position could land on a
            ' different policy.
            combo.SelectedIndex = -1
            combo.SelectedValue = keep
        Next
    End Sub

    ''' <summary>Shows every stored setting; a setting that the store lacks keeps what the markup shows.</summary>
    Private Sub ShowSettings(store As XDocument)
        For Each control As Control In SettingControls()
            Dim value As String = StoredValue(store, control.ID)
            ' A control with no stored setting keeps whatever the markup gave it.
            If value IsNot Nothing Then ShowValue(control, value)
        Next
        ' FillGenerators runs again because PreventPersonalGenerator now shows its stored value,
        ' so the Personal entry follows that value. The generator choices just shown are kept by
        ' value.
        FillGenerators(store)
        For Each image In ImageSettings
            ' File names are looked up under the image's ID. Item3 is emptied so that no change is
            ' pending until the user replaces or restores an image.
            image.Item2.Text = StoredValue(store, image.Item1.ID)
            image.Item3.Text = ""
        Next
        BrandingImageIndex.Text = StoredValue(store, BrandingImageIndex.ID)
        ' The session copy is refreshed whenever settings are shown, including right after each
        ' save.
        Session("SelfDestructBackgroundImage") = BrandingImageIndex.Text
        ' The previews follow the palette values that were just shown.
        ShowPalette(BaseColorPalette, BasePalettePreview)
        ShowPalette(BackgroundColorPalette, BackgroundPalettePreview)
    End Sub

    Private Sub SaveSettings(store As XDocument)
        For Each control As Control In SettingControls()
            ' Every setting control is written, whether it changed or not. Store elements that
            ' match no control, such as the policy lists, are left as they are.
            StoreValue(store, control.ID, ValueOf(control))
        Next
        For Each image In ImageSettings
            ' An image's file name is stored only when its changed box holds "True". An empty name
            ' box therefore cannot wipe a stored logo unless a Restore button set the flag.
            If image.Item3.Text = Boolean.TrueString Then StoreValue(store, image.Item1.ID, image.Item2.Text)
        Next
        StoreValue(store, BrandingImageIndex.ID, BrandingImageIndex.Text)
        ' The whole document is written back to the file it was read from.
        store.Save(Server.MapPath(StorePath))
    End Sub

#End Region

    ''' <summary>What follows a setting's value, as the page's script does it in the browser.</summary>
    Private Sub ApplyDependentState()
        ' An empty display value lets the stylesheet decide how the block shows.
        MailboxSettings.Style("display") = If(UseMailboxtoSend.SelectedValue = Boolean.TrueString, "", "none")
        MobileAccessPermissionsDefault.Enabled = MobileAccessEnabled.SelectedValue = Boolean.TrueString
        ' The keys are the values HidePasswordsRadioButton can hold, each mapped to the block it
        ' reveals.
        Dim blocks As New Dictionary(Of String, HtmlControls.HtmlGenericControl) From {{"T", HP_SetTime}, {"C", HP_Complexity}, {"L", HP_Length}}
        For Each block In blocks
            Dim shown As Boolean = HidePasswordsRadioButton.SelectedValue = block.Key
            block.Value.Style("display") = If(shown, "", "none")
            ' Every validator on the page is checked against each block, so a validator is enabled
            ' or disabled only by the block that contains its control.
            For Each validator As WebControls.BaseValidator In Validators.OfType(Of WebControls.BaseValidator)()
                ' ControlToValidate is looked up in the validator's naming container, the same
                ' place the validator itself resolves it.
                Dim validated As Control = validator.NamingContainer.FindControl(validator.ControlToValidate)
                ' The walk climbs parents until it reaches the block or runs out of parents.
                ' Nothing means the control lies outside this block.
                While validated IsNot Nothing AndAlso validated IsNot block.Value
                    validated = validated.Parent
                End While
                ' Validators outside all three blocks keep their markup setting. If "C" is chosen,
                ' for example, a validator whose box sits inside HP_Length is disabled and one
                ' inside HP_Complexity is enabled.
                If validated IsNot Nothing Then validator.Enabled = shown
            Next
        Next
    End Sub

    ''' <summary>Each image shows the file its box names (a new upload or the stored one), else the default; the background shows none.</summary>
    Private Sub ShowImages()
        ' These arrays follow ImageSettings' order. The background's default is "", so a
        ' background with no file name gets no source.
        Dim defaults As String() = {DefaultTitleLogo, DefaultDialogLogo, DefaultMobileLogo, ""}
        Dim folders As String() = {LogoFolder, LogoFolder, MobileLogoFolder, LogoFolder}
        Dim images = ImageSettings
        For i As Integer = 0 To images.Length - 1
            Dim fileName As String = images(i).Item2.Text
            ' A mobile file name of "acme.png" gives "~/mobile/images/acme.png". An empty title
            ' logo name gives DefaultTitleLogo.
            images(i).Item1.Src = If(String.IsNullOrEmpty(fileName), defaults(i), folders(i) & fileName)
            ' Mono's Style.Remove leaves the style attribute that view state brought back, so the display is always set.
            images(i).Item1.Style("display") = If(images(i).Item1.Src = "", "none", "inline")
        Next
    End Sub

    Private Sub ShowPalette(palette As RadComboBox, picker As RadColorPicker)
        Dim preset As ColorPreset
        ' TryParse also accepts a numeric string. An empty or unknown value fails, and the
        ' picker's preset stays as it was.
        If [Enum].TryParse(palette.SelectedValue, preset) Then picker.Preset = preset
    End Sub

    ''' <summary>Adds a plain message to the page (last in the panel, so that the view state of the controls before it keeps its places).</summary>
    Private Sub ShowMessage(text As String)
        ' The text is HTML-encoded, so file names, addresses and exception messages in it render
        ' as plain text. Each call adds a separate div.
        MainPanel.Controls.Add(New LiteralControl("<div class=""statusMessage"">" & HttpUtility.HtmlEncode(text) & "</div>"))
    End Sub

    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveButton.Click
        ' A refused validation shows the summary instead of this message.
        If SaveAll() Then ShowMessage("The system settings have been saved.")
    End Sub

    Protected Sub SaveCloseButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveCloseButton.Click
        ' Passing False does not stop the request at the redirect, so PreRender and rendering
        ' still run for this page.
        If SaveAll() Then Response.Redirect("~/admin/", False)
    End Sub

    ''' <summary>Validates the page on the server and, when it is valid, stores every setting and shows them anew.</summary>
    Private Function SaveAll() As Boolean
        ' This must run before Validate so that the validators in the blocks are enabled or
        ' disabled according to the posted HidePasswords choice, not the choice from the last
        ' render.
        ApplyDependentState()
        Validate()
        ' The summary's message box exists only in the browser; a refusal on the server lists the messages in the page.
        ValidationSummary1.ShowSummary = Not IsValid
        If Not IsValid Then Return False
        ' A fresh read is used so that store content not tied to a control, such as the policy
        ' lists, is written back unchanged.
        Dim store As XDocument = LoadStore()
        SaveSettings(store)
        ' The page is shown again from the saved store. This empties the changed boxes and
        ' refreshes the generator lists and previews.
        ShowSettings(store)
        Return True
    End Function

#Region "Server actions"

    ''' <summary>Each Generate New Key button puts a new random key into its box; Save stores it.</summary>
    Protected Sub GenerateKeyButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GenerateNewKeyButton.Click,
            GenerateNewHostsKeyButton.Click, GenerateNewPGKeyButton.Click, GenerateNewReportingAPIKeyButton.Click, GenerateNewSelfDestructKeyButton.Click
        ' The sender picks the box. Only the five wired buttons can raise this event, so each
        ' sender has an entry.
        Dim boxes As New Dictionary(Of Object, WebControls.TextBox) From {
            {GenerateNewKeyButton, APIKey}, {GenerateNewHostsKeyButton, HostsAPIKey}, {GenerateNewPGKeyButton, PasswordGeneratorAPIKey},
            {GenerateNewReportingAPIKeyButton, ReportingAPIKey}, {GenerateNewSelfDestructKeyButton, SelfDestructEncryptionKey}}
        ' Sixteen bytes from the cryptographic generator become a 32-character key.
        Dim bytes(15) As Byte
        Using random As Security.Cryptography.RandomNumberGenerator = Security.Cryptography.RandomNumberGenerator.Create()
            random.GetBytes(bytes)
        End Using
        ' Each byte becomes two lowercase hex digits, so the bytes 10 and 255 give "0aff".
        boxes(sender).Text = String.Concat(bytes.Select(Function(b) b.ToString("x2")))
    End Sub

    ''' <summary>The eye buttons switch a secret between hidden and shown; the box keeps its value either way.</summary>
    Protected Sub VisibilityButton_Click(ByVal sender As Object, ByVal e As ImageClickEventArgs) Handles ToggleDuoSecretKeyButton.Click, VisibilityButton.Click
        ' VisibilityButton maps to ProxyPassword. Every other sender, which can only be
        ' ToggleDuoSecretKeyButton, maps to DuoSecretKey.
        Dim box As WebControls.TextBox = If(sender Is VisibilityButton, ProxyPassword, DuoSecretKey)
        ' Only the mode flips. Page_PreRender's value attribute keeps a password box's text on
        ' screen, so nothing typed is lost by toggling.
        box.TextMode = If(box.TextMode = WebControls.TextBoxMode.Password, WebControls.TextBoxMode.SingleLine, WebControls.TextBoxMode.Password)
    End Sub

    Protected Sub SyslogFormatButton_Click(ByVal sender As Object, ByVal e As ImageClickEventArgs) Handles SyslogFormatButton.Click
        Try
            ' The format is applied to the current local time, so "HH:mm" shows something like
            ' "14:05", and an empty format falls back to the general pattern. The result is
            ' encoded because a Label writes its text as it is.
            SysLogDateExample.Text = HttpUtility.HtmlEncode(DateTime.Now.ToString(SyslogDateFormat.Text))
        Catch ex As FormatException
            ' A format the runtime cannot apply raises FormatException, which becomes this message
            ' instead of an error page.
            SysLogDateExample.Text = "The date format is not valid."
        End Try
    End Sub

    ''' <summary>Sends a test email with the Email tab's values as they stand, to the sender's own address.</summary>
    Protected Sub TestButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TestButton.Click
        ' A blank server name is refused before any connection is tried.
        If EmailServer.Text.Trim() = "" Then
            ShowMessage("The test email was not sent: please specify the Email Server.")
            Return
        End If
        Dim port As Integer
        ' An empty or non-numeric port falls back to 25.
        If Not Integer.TryParse(PortNumber.Text, port) Then port = 25
        Try
            ' A port the client rejects raises ArgumentException here, which the filter below
            ' turns into a message.
            Using client As New Net.Mail.SmtpClient(EmailServer.Text.Trim(), port)
                ' MailTLS "True" turns on SSL/TLS for the connection.
                client.EnableSsl = MailTLS.SelectedValue = Boolean.TrueString
                ' Credentials are sent only when UseMailboxtoSend is "True". Otherwise the client
                ' sends no credentials.
                If UseMailboxtoSend.SelectedValue = Boolean.TrueString Then
                    client.Credentials = New Net.NetworkCredential(UserName.Text, Password.Text, DomainName.Text)
                End If
                ' The same address is sender and recipient. An empty address raises
                ' ArgumentException and a malformed one FormatException, and both are shown as a
                ' failure.
                client.Send(New Net.Mail.MailMessage(MB_SMTPAddress.Text, MB_SMTPAddress.Text, "Test Email",
                    "This test email was sent from the System Settings page to check the email settings."))
            End Using
            ShowMessage("The test email was sent to " & MB_SMTPAddress.Text & ".")
        Catch ex As Exception When TypeOf ex Is Net.Mail.SmtpException OrElse TypeOf ex Is FormatException OrElse
                                   TypeOf ex Is ArgumentException OrElse TypeOf ex Is InvalidOperationException
            ' The inner message is appended because an SmtpException often carries the underlying
            ' network cause there.
            Dim reason As String = ex.Message
            If ex.InnerException IsNot Nothing Then reason &= " " & ex.InnerException.Message
            ShowMessage("The test email could not be sent: " & reason)
        End Try
    End Sub

    Protected Sub SelfDestructManualButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SelfDestructManualButton.Click
        ' Sends the instructions file as a download through SendDownload.
        SendDownload("~/App_Data/Downloads/SelfDestructInstallationInstructions.txt")
    End Sub

    Protected Sub DownloadSelfDestructButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DownloadSelfDestructButton.Click
        ' Sends the installer file as a download through SendDownload.
        SendDownload("~/App_Data/Downloads/SelfDestructSiteInstaller.txt")
    End Sub

    Private Sub SendDownload(virtualPath As String)
        ' Clearing first drops any page output already buffered, so the download holds only the
        ' file.
        Response.Clear()
        Response.ContentType = "application/octet-stream"
        ' Only the file name, without its folder, is offered to the browser.
        Response.AddHeader("Content-Disposition", "attachment; filename=" & IO.Path.GetFileName(virtualPath))
        Response.TransmitFile(Server.MapPath(virtualPath))
        ' Ending the response stops the page before it renders any HTML after the file.
        Response.End()
    End Sub

#End Region

#Region "Branding"

    ''' <summary>
    ''' The script's requests after an upload or a cleared background. The images follow their boxes when the
    ''' page renders; a file that is not an image is refused, and its logo goes back to what is stored.
    ''' </summary>
    Protected Sub RadAjaxManager1_AjaxRequest(ByVal sender As Object, ByVal e As AjaxRequestEventArgs) Handles RadAjaxManager1.AjaxRequest
        ' The uploads are in ImageSettings' order, so uploads(i) and images(i) refer to the same
        ' image.
        Dim uploads As RadAsyncUpload() = {AsyncUpload1, AsyncUpload2, AsyncUpload3, AsyncUpload4}
        Dim images = ImageSettings
        For i As Integer = 0 To uploads.Length - 1
            ' Uploads with no refused files are skipped, so their boxes keep whatever the script
            ' put there.
            If uploads(i).InvalidFiles.Count = 0 Then Continue For
            ' Only the first refused file is named, together with the extensions the upload
            ' allows.
            ShowMessage(uploads(i).InvalidFiles(0).GetName() & " was refused: only image files (" &
                        String.Join(", ", uploads(i).AllowedFileExtensions) & ") can be used.")
            ' The refused image's name box goes back to the stored file name and its changed flag
            ' is emptied, so Save leaves that image as stored. The store is read again for each
            ' refusal.
            images(i).Item2.Text = StoredValue(LoadStore(), images(i).Item1.ID)
            images(i).Item3.Text = ""
        Next
    End Sub

    Protected Sub RestoreLogoButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RestoreLogoButton.Click,
            RestoreDialogLogoButton.Click, RestoreMobileLogoButton.Click
        ' A button's position in this array is its image's index in ImageSettings: title, dialog,
        ' then mobile logo. The background has no button here.
        Dim image = ImageSettings(Array.IndexOf({RestoreLogoButton, RestoreDialogLogoButton, RestoreMobileLogoButton}, sender))
        ' An empty name makes ShowImages show the default logo straight away.
        image.Item2.Text = ""
        ' Marking the image as changed makes the next Save store the empty name, so the default
        ' remains after reloading.
        image.Item3.Text = Boolean.TrueString
    End Sub

    Protected Sub ColorPalette_SelectedIndexChanged(ByVal sender As Object, ByVal e As RadComboBoxSelectedIndexChangedEventArgs) Handles BaseColorPalette.SelectedIndexChanged,
            BackgroundColorPalette.SelectedIndexChanged
        ' Only the preview that belongs to the changed palette is updated.
        If sender Is BaseColorPalette Then ShowPalette(BaseColorPalette, BasePalettePreview) Else ShowPalette(BackgroundColorPalette, BackgroundPalettePreview)
    End Sub

    Protected Sub PreventPersonalGenerator_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PreventPersonalGenerator.SelectedIndexChanged
        ' Both generator lists are rebuilt from a fresh store read, using the
        ' PreventPersonalGenerator value just posted. The current choices are kept by value.
        FillGenerators(LoadStore())
    End Sub

#End Region

End Class
