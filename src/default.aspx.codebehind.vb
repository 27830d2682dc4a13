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

    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel

    Protected WithEvents RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip

    Protected WithEvents RadMultiPage1 As Global.Telerik.Web.UI.RadMultiPage

    Protected WithEvents ActiveDirectoryOptionsPage As Global.Telerik.Web.UI.RadPageView

    Protected WithEvents ADSyncAutoAddUsers As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents SyncADEnabledStatus As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents SyncADDeleteStatus As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents ADNoSecurityGroups As Global.System.Web.UI.WebControls.RadioButtonList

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

    Protected WithEvents PasswordstateLogo As Global.System.Web.UI.HtmlControls.HtmlImage

    Protected WithEvents RestoreLogoButton As Global.Telerik.Web.UI.RadButton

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

    Protected WithEvents BaseColorPalette As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents BasePalettePreview As Global.Telerik.Web.UI.RadColorPicker

    Protected WithEvents Image11 As Global.System.Web.UI.WebControls.Image

    Protected WithEvents BackgroundColorPalettePanel As Global.Telerik.Web.UI.RadAjaxPanel

    Protected WithEvents BackgroundColorPalette As Global.Telerik.Web.UI.RadComboBox

    Protected WithEvents BackgroundPalettePreview As Global.Telerik.Web.UI.RadColorPicker

    Protected WithEvents Image10 As Global.System.Web.UI.WebControls.Image

    Protected WithEvents ClearBackgroundButton As Global.Telerik.Web.UI.RadButton

    Protected WithEvents AsyncUpload4 As Global.Telerik.Web.UI.RadAsyncUpload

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

    Protected WithEvents PreventPersonalGenerator As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents ExpireNowViewAccess As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents CheckManagedSettings As Global.System.Web.UI.WebControls.RadioButtonList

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

    Protected WithEvents HidePasswordsRadioButton As Global.System.Web.UI.WebControls.RadioButtonList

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

    Protected WithEvents SyslogFormatButton As Global.System.Web.UI.WebControls.ImageButton

    Protected WithEvents SysLogDateExample As Global.System.Web.UI.WebControls.Label

    Protected WithEvents SyslogUDP As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents Image17 As Global.System.Web.UI.WebControls.Image

    Protected WithEvents ProxyServer As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents ProxyUserName As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents ProxyPassword As Global.System.Web.UI.WebControls.TextBox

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

    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary

    Protected WithEvents HiddenTitleLogoFileName As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents TitleLogoChanged As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HiddenDialogLogoFileName As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents DialogLogoChanged As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HiddenMobileLogoFileName As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents MobileLogoChanged As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HiddenBackgroundFileName As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents BackgroundImageChanged As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents BrandingImageIndex As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents HiddenUsageTrackingCode As Global.System.Web.UI.HtmlControls.HtmlTextArea

    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock

    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image

    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager

    Protected WithEvents RadScriptBlock1 As Global.Telerik.Web.UI.RadScriptBlock

End Class
