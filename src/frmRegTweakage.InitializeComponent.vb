Partial Friend Class frmRegTweakage
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmRegTweakage))
		Me.frmMain = New System.Windows.Forms.GroupBox
		Me.txtChangeLog = New System.Windows.Forms.TextBox
		Me.txtWhatIsTheRegistry = New System.Windows.Forms.TextBox
		Me.Image3 = New System.Windows.Forms.PictureBox
		Me.Image2 = New System.Windows.Forms.PictureBox
		Me.frmServices2 = New System.Windows.Forms.GroupBox
		Me.imgHelpDisableWirelessZeroConfigurationService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableTCPIPNetBIOSHelperService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableRemoteDesktopHelpSessionManagerService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableRoutingAndRemoteAccessService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableClipBookService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableIndexingService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableRemoteRegistryService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableUniversalPlugnPlayService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableWindowsTimeService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableTelephonyService = New System.Windows.Forms.PictureBox
		Me.chkDisableTelephonyService = New System.Windows.Forms.CheckBox
		Me.chkDisableWirelessZeroConfigurationService = New System.Windows.Forms.CheckBox
		Me.chkDisableSystemRestoreService = New System.Windows.Forms.CheckBox
		Me.chkDisableWindowsTimeService = New System.Windows.Forms.CheckBox
		Me.chkDisableUniversalPlugnPlayService = New System.Windows.Forms.CheckBox
		Me.chkDisableRemoteRegistryService = New System.Windows.Forms.CheckBox
		Me.chkDisableIndexingService = New System.Windows.Forms.CheckBox
		Me.chkDisableClipBookService = New System.Windows.Forms.CheckBox
		Me.chkDisableRoutingAndRemoteAccessService = New System.Windows.Forms.CheckBox
		Me.chkDisableRemoteDesktopHelpSessionManagerService = New System.Windows.Forms.CheckBox
		Me.chkDisableTCPIPNetBIOSHelperService = New System.Windows.Forms.CheckBox
		Me.imgServices2UnCheckAll = New System.Windows.Forms.PictureBox
		Me.imgServices2CheckAll = New System.Windows.Forms.PictureBox
		Me.imgServicesPage1 = New System.Windows.Forms.PictureBox
		Me.imgServices2CheckHKLM = New System.Windows.Forms.PictureBox
		Me.frmWindowsExplorer2 = New System.Windows.Forms.GroupBox
		Me.L2CacheCombo = New System.Windows.Forms.ComboBox
		Me.chkEnableCPUL2Cache = New System.Windows.Forms.CheckBox
		Me.KeyboardCombo = New System.Windows.Forms.ComboBox
		Me.chkSetKeyboardLayout = New System.Windows.Forms.CheckBox
		Me.PowerComboBox = New System.Windows.Forms.ComboBox
		Me.chkSetPowerScheme = New System.Windows.Forms.CheckBox
		Me.imgExplorer2CheckHKCR = New System.Windows.Forms.PictureBox
		Me.chkDisableWindowsPictureAndFaxViewer = New System.Windows.Forms.CheckBox
		Me.Combo2 = New System.Windows.Forms.ComboBox
		Me.chkRemoveSystemFoldersBaricade = New System.Windows.Forms.CheckBox
		Me.chkSetSpaceRecycleBinUses = New System.Windows.Forms.CheckBox
		Me.chkBypassTheRecycleBin = New System.Windows.Forms.CheckBox
		Me.chkDisableStickyKeysShortcut = New System.Windows.Forms.CheckBox
		Me.chkDisableToggleKeysShortcut = New System.Windows.Forms.CheckBox
		Me.chkDisableFilterKeysShortcut = New System.Windows.Forms.CheckBox
		Me.chkForcedllsToUnloadFromMemory = New System.Windows.Forms.CheckBox
		Me.chkDisableSearchDog = New System.Windows.Forms.CheckBox
		Me.chkEnableWindows2000FileSortingMethod = New System.Windows.Forms.CheckBox
		Me.imgExplorer2UnCheckAll = New System.Windows.Forms.PictureBox
		Me.imgExplorer2CheckAll = New System.Windows.Forms.PictureBox
		Me.imgExplorerPage1 = New System.Windows.Forms.PictureBox
		Me.imgExplorer2CheckHKLM = New System.Windows.Forms.PictureBox
		Me.imgExplorer2CheckHKCU = New System.Windows.Forms.PictureBox
		Me.chkRemoveLogoffFromStartMenu = New System.Windows.Forms.CheckBox
		Me.chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu = New System.Windows.Forms.CheckBox
		Me.frmContextMenus = New System.Windows.Forms.GroupBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.imgHelpAddMoveToToRightClickMenu = New System.Windows.Forms.PictureBox
		Me.imgHelpAddCopyToToRightClickMenu = New System.Windows.Forms.PictureBox
		Me.imgMenusCheckHKCU = New System.Windows.Forms.PictureBox
		Me.chkAddEmptyRecycleBinToRightClickMenu = New System.Windows.Forms.CheckBox
		Me.chkRemoveToolbarsFromTaskbarRightClickMenu = New System.Windows.Forms.CheckBox
		Me.chkEnableCategorisedHeaderInCompileTweaksMenus = New System.Windows.Forms.CheckBox
		Me.chkRemoveBriefcaseAndRichTextDocumentFromNewMenu = New System.Windows.Forms.CheckBox
		Me.chkAddCommandPromptToRightClickMenu = New System.Windows.Forms.CheckBox
		Me.chkAddRegisterUnregisterToTheContextMenuForocxFiles = New System.Windows.Forms.CheckBox
		Me.chkAddRegisterUnregisterToTheContextMenuFordllFiles = New System.Windows.Forms.CheckBox
		Me.chkRemoveNvidiaDesktopContextMenuForDigitalDisplays = New System.Windows.Forms.CheckBox
		Me.chkAddMoveToToRightClickMenu = New System.Windows.Forms.CheckBox
		Me.chkAddCopyToToRightClickMenu = New System.Windows.Forms.CheckBox
		Me.imgMenuUnCheckAll = New System.Windows.Forms.PictureBox
		Me.imgMenuCheckAll = New System.Windows.Forms.PictureBox
		Me.imgMenusCheckHKCR = New System.Windows.Forms.PictureBox
		Me.frmWindowsExplorer = New System.Windows.Forms.GroupBox
		Me.chkDisableSystemBeeps = New System.Windows.Forms.CheckBox
		Me.chkEnableDetailedInfoInDeviceManager = New System.Windows.Forms.CheckBox
		Me.chkDisableWindowsLogoKeys = New System.Windows.Forms.CheckBox
		Me.chkEnableKeyboardNumLock = New System.Windows.Forms.CheckBox
		Me.chkDisableRecycleBinDeleteConfirmation = New System.Windows.Forms.CheckBox
		Me.chkSpeedUpOpeningOfMYComputerAndExplorer = New System.Windows.Forms.CheckBox
		Me.chkEnableRenamingOfRecycleBin = New System.Windows.Forms.CheckBox
		Me.chkDisableBrowseWebForProgramToOpenUnknownExtensions = New System.Windows.Forms.CheckBox
		Me.chkRemoveAlexaSpyware = New System.Windows.Forms.CheckBox
		Me.chkEnableOpeningOf16bitAppsInSeperateMemorySpace = New System.Windows.Forms.CheckBox
		Me.txtRegisteredOrganization = New System.Windows.Forms.TextBox
		Me.txtRegisteredOwner = New System.Windows.Forms.TextBox
		Me.chkChangeWindowsRegisteredOwnerOrganization = New System.Windows.Forms.CheckBox
		Me.chkEnableCategorisedHeaderInCompileTweaksExplorer = New System.Windows.Forms.CheckBox
		Me.chkShowExtendedFileExtensions = New System.Windows.Forms.CheckBox
		Me.chkShowProtectedSystemFiles = New System.Windows.Forms.CheckBox
		Me.chkDisableWindowsTourBubblePopup = New System.Windows.Forms.CheckBox
		Me.chkDisableScreenSaver = New System.Windows.Forms.CheckBox
		Me.chkForceTheControlPanelClassicDisplayStyle = New System.Windows.Forms.CheckBox
		Me.chkDisableTheBalloonTips = New System.Windows.Forms.CheckBox
		Me.chkShowFileExtensions = New System.Windows.Forms.CheckBox
		Me.chkHideProtectedSystemFiles = New System.Windows.Forms.CheckBox
		Me.imgExplorerUnCheckAll = New System.Windows.Forms.PictureBox
		Me.imgExplorerCheckAll = New System.Windows.Forms.PictureBox
		Me.imgExplorerPage2 = New System.Windows.Forms.PictureBox
		Me.imgExplorerCheckHKLM = New System.Windows.Forms.PictureBox
		Me.imgExplorerCheckHKCU = New System.Windows.Forms.PictureBox
		Me.imgExplorerCheckHKCR = New System.Windows.Forms.PictureBox
		Me.chkAddAdministrativeToolsToTheStartMenu = New System.Windows.Forms.CheckBox
		Me.chkDisableHighlightingOfNewApplicationsInStartMenu = New System.Windows.Forms.CheckBox
		Me.chkDisableStartMenuPoppingUpOnFirstBoot = New System.Windows.Forms.CheckBox
		Me.chkSortStartMenuAndFavoritesInAlphabeticalOrder = New System.Windows.Forms.CheckBox
		Me.chkDisableAutoHidingOfInactiveTaskbarIcons = New System.Windows.Forms.CheckBox
		Me.chkDisableLanguageBarFromTaskbar = New System.Windows.Forms.CheckBox
		Me.chkDisableGroupingOfSimilarTaskbarButtons = New System.Windows.Forms.CheckBox
		Me.frmMyComputer = New System.Windows.Forms.GroupBox
		Me.chkAddWindowsSecurityCenterToRightClickOfMYComputer = New System.Windows.Forms.CheckBox
		Me.chkAddWindowsFirewallToRightClickOfMYComputer = New System.Windows.Forms.CheckBox
		Me.chkAddInternetPropertiesToRightClickOfMYComputer = New System.Windows.Forms.CheckBox
		Me.chkAddSoundAndAudioDevicesToRightClickOfMYComputer = New System.Windows.Forms.CheckBox
		Me.chkAddMsConfigToRightClickOfMYComputer = New System.Windows.Forms.CheckBox
		Me.chkEnableCategorisedHeaderInCompileTweaksMYComp = New System.Windows.Forms.CheckBox
		Me.chkAddScheduledTasksToMYComputer = New System.Windows.Forms.CheckBox
		Me.chkAddAdministrativeToolsToMYComputer = New System.Windows.Forms.CheckBox
		Me.chkAddNetworkConnectionsToMYComputer = New System.Windows.Forms.CheckBox
		Me.chkAddRecycleBinToMYComputer = New System.Windows.Forms.CheckBox
		Me.chkAddPrintersAndFaxesToMYComputer = New System.Windows.Forms.CheckBox
		Me.chkAddShutdown = New System.Windows.Forms.CheckBox
		Me.chkAddReboot = New System.Windows.Forms.CheckBox
		Me.chkAddLogOff = New System.Windows.Forms.CheckBox
		Me.chkAddRegistryEditor = New System.Windows.Forms.CheckBox
		Me.chkAddDeviceManager = New System.Windows.Forms.CheckBox
		Me.chkAddServices = New System.Windows.Forms.CheckBox
		Me.chkAddAddRemovePrograms = New System.Windows.Forms.CheckBox
		Me.chkAddControlPanel = New System.Windows.Forms.CheckBox
		Me.imgMyCompRightClickUnCheckAll = New System.Windows.Forms.PictureBox
		Me.imgMyCompRightClickCheckAll = New System.Windows.Forms.PictureBox
		Me.imgMYCompCheckHKLM = New System.Windows.Forms.PictureBox
		Me.imgMYCompCheckHKCR = New System.Windows.Forms.PictureBox
		Me.frmSecurity = New System.Windows.Forms.GroupBox
		Me.chkDisableCtrlAltDel = New System.Windows.Forms.CheckBox
		Me.chkDisableRegistryEditingTools = New System.Windows.Forms.CheckBox
		Me.chkDisableWindowsInstaller = New System.Windows.Forms.CheckBox
		Me.chkEnableCategorisedHeaderInCompileTweaksSecurity = New System.Windows.Forms.CheckBox
		Me.chkPromptForPasswordOnResume = New System.Windows.Forms.CheckBox
		Me.chkFixDSOExploit = New System.Windows.Forms.CheckBox
		Me.chkDisableDefaultHiddenShares = New System.Windows.Forms.CheckBox
		Me.chkHideScreensaverSettings = New System.Windows.Forms.CheckBox
		Me.chkDisableInternetOptionsFromToolsMenu = New System.Windows.Forms.CheckBox
		Me.chkDisableFolderOptions = New System.Windows.Forms.CheckBox
		Me.chkDisableAllAccessToControlPanel = New System.Windows.Forms.CheckBox
		Me.chkDisableRightClick = New System.Windows.Forms.CheckBox
		Me.imgSecurityUnCheckAll = New System.Windows.Forms.PictureBox
		Me.imgSecurityCheckAll = New System.Windows.Forms.PictureBox
		Me.imgSecurityCheckHKCU = New System.Windows.Forms.PictureBox
		Me.imgSecurityCheckHKLM = New System.Windows.Forms.PictureBox
		Me.frmMultimedia = New System.Windows.Forms.GroupBox
		Me.txtWMPWindowTitle = New System.Windows.Forms.TextBox
		Me.chkChangeTheWMPWindowTitle = New System.Windows.Forms.CheckBox
		Me.chkEnableCategorisedHeaderInCompileTweaksMultimedia = New System.Windows.Forms.CheckBox
		Me.chkShowVolumeIconInTheTaskTray = New System.Windows.Forms.CheckBox
		Me.chkDisableMediaPlayerRightClickOptions = New System.Windows.Forms.CheckBox
		Me.chkSpeedUpAccessToAVIMediaFiles = New System.Windows.Forms.CheckBox
		Me.chkDisablePreviewOfMovieFileFormats = New System.Windows.Forms.CheckBox
		Me.chkEnableMP3EncodingFromRightClickWhileBrowsing = New System.Windows.Forms.CheckBox
		Me.chkEnableDVDSupportInWMP = New System.Windows.Forms.CheckBox
		Me.chkDisableCodecDownloadsInWMP = New System.Windows.Forms.CheckBox
		Me.chkMediaPlayerEULAAutoaccept = New System.Windows.Forms.CheckBox
		Me.imgMultimediaUnCheckAll = New System.Windows.Forms.PictureBox
		Me.imgMultimediaCheckAll = New System.Windows.Forms.PictureBox
		Me.imgMultimediaCheckHKLM = New System.Windows.Forms.PictureBox
		Me.imgMultimediaCheckHKCR = New System.Windows.Forms.PictureBox
		Me.imgMultimediaCheckHKCU = New System.Windows.Forms.PictureBox
		Me.frmNetworking = New System.Windows.Forms.GroupBox
		Me.chkEnableCategorisedHeaderInCompileTweaksNetworking = New System.Windows.Forms.CheckBox
		Me.chkRemoveSharedDocumentsFromMyComputer = New System.Windows.Forms.CheckBox
		Me.chkMountNetDrivesFirst = New System.Windows.Forms.CheckBox
		Me.chkSpeedUpBrowsingRemoteComputers = New System.Windows.Forms.CheckBox
		Me.chkIncreaseRemoteProcedureCallRPCPacketSize = New System.Windows.Forms.CheckBox
		Me.chkIncreaseNetworkThroughput = New System.Windows.Forms.CheckBox
		Me.chkShowLanErrors = New System.Windows.Forms.CheckBox
		Me.chkDisableQualityOfServiceQoS = New System.Windows.Forms.CheckBox
		Me.chkEnableFasterWebPageLoading = New System.Windows.Forms.CheckBox
		Me.chkMaximizeNumberOfSimultaneousConnections = New System.Windows.Forms.CheckBox
		Me.chkStoreMoreDNSEntries = New System.Windows.Forms.CheckBox
		Me.chkRemoveSignUpWithPassportWizard = New System.Windows.Forms.CheckBox
		Me.imgNetworkingUnCheckAll = New System.Windows.Forms.PictureBox
		Me.imgNetworkingCheckAll = New System.Windows.Forms.PictureBox
		Me.imgNetworkingCheckHKLM = New System.Windows.Forms.PictureBox
		Me.imgNetworkingCheckHKCU = New System.Windows.Forms.PictureBox
		Me.frmStartupShutdown = New System.Windows.Forms.GroupBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.chkDisableAnyDVDFromStartup = New System.Windows.Forms.CheckBox
		Me.imgStartUpShutdownCheckHKLM = New System.Windows.Forms.PictureBox
		Me.imgStartUpShutdownCheckHKCU = New System.Windows.Forms.PictureBox
		Me.chkEnableCategorisedHeaderInCompileTweaksStartupShutdown = New System.Windows.Forms.CheckBox
		Me.chkPowerComputerOffAfterShutdown = New System.Windows.Forms.CheckBox
		Me.chkDisableMSNFromStartup = New System.Windows.Forms.CheckBox
		Me.chkDisableNeroCheckFromStartup = New System.Windows.Forms.CheckBox
		Me.chkDisableHibernation = New System.Windows.Forms.CheckBox
		Me.chkClearThePageFileAtSystemShutdown = New System.Windows.Forms.CheckBox
		Me.chkDisableGroupPolicyDuplication = New System.Windows.Forms.CheckBox
		Me.chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary = New System.Windows.Forms.CheckBox
		Me.chkPrefetcherTweak = New System.Windows.Forms.CheckBox
		Me.chkDisableAutomaticRestartInTheEventOfABSOD = New System.Windows.Forms.CheckBox
		Me.chkSpeedUpShutdown = New System.Windows.Forms.CheckBox
		Me.chkDisableWelcomeToWindowsSplashScreen = New System.Windows.Forms.CheckBox
		Me.imgStartupShutdownUnCheckAll = New System.Windows.Forms.PictureBox
		Me.imgStartupShutdownCheckAll = New System.Windows.Forms.PictureBox
		Me.frmLogon = New System.Windows.Forms.GroupBox
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.chkEnableCategorisedHeaderInCompileTweaksLogon = New System.Windows.Forms.CheckBox
		Me.txtSetLogonBoxBackgroundImagePath = New System.Windows.Forms.TextBox
		Me.chkSetLogonBoxBackgroundImage = New System.Windows.Forms.CheckBox
		Me.txtSetInfoAppearAboveNamePath = New System.Windows.Forms.TextBox
		Me.chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt = New System.Windows.Forms.CheckBox
		Me.txtCustomLogonBoxPath = New System.Windows.Forms.TextBox
		Me.chkSetCustomLogonBox = New System.Windows.Forms.CheckBox
		Me.chkDisableUnreadMailMessageAtWelcomeScreen = New System.Windows.Forms.CheckBox
		Me.chkDisableFastUserSwitching = New System.Windows.Forms.CheckBox
		Me.txtPassword = New System.Windows.Forms.TextBox
		Me.txtUsername = New System.Windows.Forms.TextBox
		Me.chkAutoLogonToAccount = New System.Windows.Forms.CheckBox
		Me.chkHideWelcomeScreen = New System.Windows.Forms.CheckBox
		Me.chkShowAdministratorOnTheWelcomeScreen = New System.Windows.Forms.CheckBox
		Me.imgLogonUnCheckAll = New System.Windows.Forms.PictureBox
		Me.imgLogonCheckAll = New System.Windows.Forms.PictureBox
		Me.imgLogonCheckHKLM = New System.Windows.Forms.PictureBox
		Me.imgLogonCheckHKU = New System.Windows.Forms.PictureBox
		Me.frmInternetExplorer = New System.Windows.Forms.GroupBox
		Me.imgInternetExplorerPage2 = New System.Windows.Forms.PictureBox
		Me.chkEnableInternetConnectionSharing = New System.Windows.Forms.CheckBox
		Me.chkEnableCategorisedHeaderInCompileTweaksIE = New System.Windows.Forms.CheckBox
		Me.chkRemoveUnderlineFromLinks = New System.Windows.Forms.CheckBox
		Me.chkRemoveGOButtonInAddressBar = New System.Windows.Forms.CheckBox
		Me.chkDisableInstallOnDemandSettings = New System.Windows.Forms.CheckBox
		Me.chkEnableInternetExplorerStatusBar = New System.Windows.Forms.CheckBox
		Me.chkRemoveAllInternetExplorerAddOns = New System.Windows.Forms.CheckBox
		Me.chkDisableIEScriptDebugger = New System.Windows.Forms.CheckBox
		Me.chkDisableAutoReSizeOfImages = New System.Windows.Forms.CheckBox
		Me.chkDisableLinksFolderInFavorites = New System.Windows.Forms.CheckBox
		Me.chkMaxInternetExplorerSimultaneousDownloadsTo10 = New System.Windows.Forms.CheckBox
		Me.chkSkipInternetConnectionWizard = New System.Windows.Forms.CheckBox
		Me.chkEmptyTemporaryInternetFilesFolderWhenBrowserIsClosed = New System.Windows.Forms.CheckBox
		Me.txtIEHomePage = New System.Windows.Forms.TextBox
		Me.chkSetTheInternetExplorerHomePage = New System.Windows.Forms.CheckBox
		Me.txtIEWindowTitle = New System.Windows.Forms.TextBox
		Me.chkSetTheInternetExplorerWindowTitle = New System.Windows.Forms.CheckBox
		Me.chkAddGovernmentAndMilitaryToAutoURLSearches = New System.Windows.Forms.CheckBox
		Me.chkEnableInternetConnectionFirewall = New System.Windows.Forms.CheckBox
		Me.chkDisableInternetExplorerCookiePrivacyIconPrompt = New System.Windows.Forms.CheckBox
		Me.chkDisableInternetExplorerAutoCompletePrompt = New System.Windows.Forms.CheckBox
		Me.chkDisableInternetExplorerSendInformationToTheInternetPrompt = New System.Windows.Forms.CheckBox
		Me.imgIEUnCheckAll = New System.Windows.Forms.PictureBox
		Me.imgIECheckAll = New System.Windows.Forms.PictureBox
		Me.imgInternetExplorerCheckHKCU = New System.Windows.Forms.PictureBox
		Me.imgInternetExplorerCheckHKLM = New System.Windows.Forms.PictureBox
		Me.frmFile = New System.Windows.Forms.GroupBox
		Me.txtfinished = New System.Windows.Forms.TextBox
		Me.frmServicePack2 = New System.Windows.Forms.GroupBox
		Me.chkEnableCategorisedHeaderInCompileTweaksServicePack2 = New System.Windows.Forms.CheckBox
		Me.chkOverrideWindowsFirewall = New System.Windows.Forms.CheckBox
		Me.chkOverrideAntiVirus = New System.Windows.Forms.CheckBox
		Me.chkDisableFirewallNotifications = New System.Windows.Forms.CheckBox
		Me.chkDisableAntiVirusNotifications = New System.Windows.Forms.CheckBox
		Me.chkDisablePopupForRunningFilesYouDownloadFromInternet = New System.Windows.Forms.CheckBox
		Me.chkDisableInformationBarPromptInInternetExplorer = New System.Windows.Forms.CheckBox
		Me.chkDisableSecurityCenter = New System.Windows.Forms.CheckBox
		Me.chkDisableSearchingWindowsUpdateForDrivers = New System.Windows.Forms.CheckBox
		Me.chkRemoveDisplayOfZoneInfomationInFileProperties = New System.Windows.Forms.CheckBox
		Me.imgServicePack2UnCheckAll = New System.Windows.Forms.PictureBox
		Me.imgServicePack2CheckAll = New System.Windows.Forms.PictureBox
		Me.imgServicePack2CheckHKLM = New System.Windows.Forms.PictureBox
		Me.imgServicePack2CheckHKCU = New System.Windows.Forms.PictureBox
		Me.frmServices = New System.Windows.Forms.GroupBox
		Me.PictureBox4 = New System.Windows.Forms.PictureBox
		Me.PictureBox3 = New System.Windows.Forms.PictureBox
		Me.PictureBox2 = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableAlerterService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableHelpAndSupportService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableTaskSchedulerService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableSecondaryLogOnService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisablePerformanceLogsAndAlertsService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableBuiltInWindowsCDBurningService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableMessengerService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableWindowsZIPService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableNVIDIADriverHelperService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableFirewallService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableTelnetService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableWebClientService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableUploadManagerService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableThemesService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableProtectedStorageService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableFastUserSwitchingService = New System.Windows.Forms.PictureBox
		Me.imgHelpDisableComputerBrowserService = New System.Windows.Forms.PictureBox
		Me.imgServicesCheckHKCR = New System.Windows.Forms.PictureBox
		Me.imgServicesCheckHKLM = New System.Windows.Forms.PictureBox
		Me.chkEnableCategorisedHeaderInCompileTweaksServices = New System.Windows.Forms.CheckBox
		Me.chkDisablePerformanceLogsAndAlertsService = New System.Windows.Forms.CheckBox
		Me.chkDisableSecondaryLogOnService = New System.Windows.Forms.CheckBox
		Me.chkDisableTaskSchedulerService = New System.Windows.Forms.CheckBox
		Me.chkDisableHelpAndSupportService = New System.Windows.Forms.CheckBox
		Me.chkDisableAlerterService = New System.Windows.Forms.CheckBox
		Me.chkDisableComputerBrowserService = New System.Windows.Forms.CheckBox
		Me.chkDisableFastUserSwitchingService = New System.Windows.Forms.CheckBox
		Me.chkDisableProtectedStorageService = New System.Windows.Forms.CheckBox
		Me.chkDisableThemesService = New System.Windows.Forms.CheckBox
		Me.chkDisableUploadManagerService = New System.Windows.Forms.CheckBox
		Me.chkDisableWebClientService = New System.Windows.Forms.CheckBox
		Me.chkDisableTelnetService = New System.Windows.Forms.CheckBox
		Me.chkDisableFirewallService = New System.Windows.Forms.CheckBox
		Me.chkDisableNVIDIADriverHelperService = New System.Windows.Forms.CheckBox
		Me.chkDisableWindowsZIPService = New System.Windows.Forms.CheckBox
		Me.chkDisableRemoteDesktopService = New System.Windows.Forms.CheckBox
		Me.chkDisableUPSService = New System.Windows.Forms.CheckBox
		Me.chkDisableErrorReportingService = New System.Windows.Forms.CheckBox
		Me.chkDisableMessengerService = New System.Windows.Forms.CheckBox
		Me.chkDisableWindowsFileProtectionService = New System.Windows.Forms.CheckBox
		Me.chkDisableBuiltInWindowsCDBurningService = New System.Windows.Forms.CheckBox
		Me.chkDisableAutomaticUpdatesService = New System.Windows.Forms.CheckBox
		Me.imgServicesPage2 = New System.Windows.Forms.PictureBox
		Me.imgServicesUnCheckAll = New System.Windows.Forms.PictureBox
		Me.imgServicesCheckAll = New System.Windows.Forms.PictureBox
		Me.imgApps = New System.Windows.Forms.PictureBox
		Me.imgSaveRegFile = New System.Windows.Forms.PictureBox
		Me.imgCompile = New System.Windows.Forms.PictureBox
		Me.imgSecurity = New System.Windows.Forms.PictureBox
		Me.imgMenus = New System.Windows.Forms.PictureBox
		Me.imgExplorer = New System.Windows.Forms.PictureBox
		Me.imgMyComp = New System.Windows.Forms.PictureBox
		Me.imgStartupShutdown = New System.Windows.Forms.PictureBox
		Me.imgLogo = New System.Windows.Forms.PictureBox
		Me.imgLogon = New System.Windows.Forms.PictureBox
		Me.imgMultimedia = New System.Windows.Forms.PictureBox
		Me.imgNetworking = New System.Windows.Forms.PictureBox
		Me.imgInternetExplorer = New System.Windows.Forms.PictureBox
		Me.imgServices = New System.Windows.Forms.PictureBox
		Me.imgServicePack2 = New System.Windows.Forms.PictureBox
		Me.frmApplications = New System.Windows.Forms.GroupBox
		Me.imgAppsPage2 = New System.Windows.Forms.PictureBox
		Me.txtCodeWinISO = New System.Windows.Forms.TextBox
		Me.txtNameWinISO = New System.Windows.Forms.TextBox
		Me.txtCodemirc = New System.Windows.Forms.TextBox
		Me.txtNamemirc = New System.Windows.Forms.TextBox
		Me.txtCodeWinImage = New System.Windows.Forms.TextBox
		Me.txtNameWinImage = New System.Windows.Forms.TextBox
		Me.chkRegisterWinISO = New System.Windows.Forms.CheckBox
		Me.chkRegistermirc = New System.Windows.Forms.CheckBox
		Me.chkRegisterWinImage = New System.Windows.Forms.CheckBox
		Me.chkEnableOpeningOfnfoFilesInNotepad = New System.Windows.Forms.CheckBox
		Me.chkDisableEULADialogInMSPowerPointViewer2003 = New System.Windows.Forms.CheckBox
		Me.chkEnableLiveScrollingInMicrosoftWord = New System.Windows.Forms.CheckBox
		Me.chkDisableTrayIconForTakingSurveyInOffice2k3 = New System.Windows.Forms.CheckBox
		Me.chkDisableMSNMessengerLoadingWithOutlook2003 = New System.Windows.Forms.CheckBox
		Me.chkDisableMSNMessengerLoadingWithOutlookExpress = New System.Windows.Forms.CheckBox
		Me.chkEnablePlexToolsUpgradeInstallAsFullVersion = New System.Windows.Forms.CheckBox
		Me.chkEnableRealCDRecordingSpeedInNero = New System.Windows.Forms.CheckBox
		Me.chkDisableAdobeEULA = New System.Windows.Forms.CheckBox
		Me.chkDisableAdobeSplashScreen = New System.Windows.Forms.CheckBox
		Me.chkDisableAdobeAutomaticUpdates = New System.Windows.Forms.CheckBox
		Me.chkEnableWordWrapInNotepad = New System.Windows.Forms.CheckBox
		Me.chkEnableTahomaFontInNotepad = New System.Windows.Forms.CheckBox
		Me.chkEnableStatusBarInNotepad = New System.Windows.Forms.CheckBox
		Me.chkEnableCategorisedHeaderInCompileTweaksApps = New System.Windows.Forms.CheckBox
		Me.imgAppsUnCheckAll = New System.Windows.Forms.PictureBox
		Me.imgAppsCheckAll = New System.Windows.Forms.PictureBox
		Me.imgAppsCheckHKLM = New System.Windows.Forms.PictureBox
		Me.imgAppsCheckHKCU = New System.Windows.Forms.PictureBox
		Me.frmInternetExplorer2 = New System.Windows.Forms.GroupBox
		Me.chkLockDefaultBrowser = New System.Windows.Forms.CheckBox
		Me.chkSetInternetExplorerToFullScreen = New System.Windows.Forms.CheckBox
		Me.chkDisableIEWindowsFromBeingReUsed = New System.Windows.Forms.CheckBox
		Me.chkLaunchIEBrowserInSeperateProcesses = New System.Windows.Forms.CheckBox
		Me.imgInternetExplorerPage1 = New System.Windows.Forms.PictureBox
		Me.imgInternetExplorer2UnCheckAll = New System.Windows.Forms.PictureBox
		Me.imgInternetExplorer2CheckAll = New System.Windows.Forms.PictureBox
		Me.chkUseSmoothScrolling = New System.Windows.Forms.CheckBox
		Me.chkSetHowLongHistoryIsStored = New System.Windows.Forms.CheckBox
		Me.chkEnableGoogleAsMainDefaultSearchPage = New System.Windows.Forms.CheckBox
		Me.chkDisableSpyingByWebsites = New System.Windows.Forms.CheckBox
		Me.Combo1 = New System.Windows.Forms.ComboBox
		Me.chkRemoveNortonAntivirusFromIEToolbarList = New System.Windows.Forms.CheckBox
		Me.imgInternetExplorer2CheckHKLM = New System.Windows.Forms.PictureBox
		Me.imgInternetExplorer2CheckHKCU = New System.Windows.Forms.PictureBox
		Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
		Me.frmApplications2 = New System.Windows.Forms.GroupBox
		Me.imgAppsPage1 = New System.Windows.Forms.PictureBox
		Me.imgApps2UnCheckAll = New System.Windows.Forms.PictureBox
		Me.imgApps2CheckAll = New System.Windows.Forms.PictureBox
		Me.imgApps2CheckHKCU = New System.Windows.Forms.PictureBox
		Me.txtCodecoverXP = New System.Windows.Forms.TextBox
		Me.txtNamecoverXP = New System.Windows.Forms.TextBox
		Me.txtCodeWinZIP = New System.Windows.Forms.TextBox
		Me.txtNameWinZIP = New System.Windows.Forms.TextBox
		Me.chkRegistercoverXP = New System.Windows.Forms.CheckBox
		Me.chkRegisterWinZIP = New System.Windows.Forms.CheckBox
		Me.imgDesktop = New System.Windows.Forms.PictureBox
		Me.imgStartMenuTaskBar = New System.Windows.Forms.PictureBox
		Me.frmStartMenuTaskBar = New System.Windows.Forms.GroupBox
		Me.chkRemoveUsernameFromTheStartMenu = New System.Windows.Forms.CheckBox
		Me.chkLockTheTaskBar = New System.Windows.Forms.CheckBox
		Me.chkRemoveFrequentlyAccessedProgramsListFromStartMenu = New System.Windows.Forms.CheckBox
		Me.chkEnableCategorisedHeaderInCompileTweaksStartMenuTaskBar = New System.Windows.Forms.CheckBox
		Me.imgStartMenuTaskBarUnCheckAll = New System.Windows.Forms.PictureBox
		Me.imgStartMenuTaskBarCheckAll = New System.Windows.Forms.PictureBox
		Me.imgStartMenuTaskBarCheckHKLM = New System.Windows.Forms.PictureBox
		Me.imgStartMenuTaskBarCheckHKCR = New System.Windows.Forms.PictureBox
		Me.imgStartMenuTaskBarCheckHKCU = New System.Windows.Forms.PictureBox
		Me.chkPutControlPanelShortcutOnDesktop = New System.Windows.Forms.CheckBox
		Me.chkPutPrintersShortcutOnDesktop = New System.Windows.Forms.CheckBox
		Me.chkPutMYDocumentsShortcutOnDesktop = New System.Windows.Forms.CheckBox
		Me.chkPutMYNetworkPlacesShortcutOnDesktop = New System.Windows.Forms.CheckBox
		Me.chkEnableCategorisedHeaderInCompileTweaksDesktop = New System.Windows.Forms.CheckBox
		Me.imgDesktopUnCheckAll = New System.Windows.Forms.PictureBox
		Me.imgDesktopCheckAll = New System.Windows.Forms.PictureBox
		Me.imgDesktopCheckHKLM = New System.Windows.Forms.PictureBox
		Me.imgDesktopCheckHKCU = New System.Windows.Forms.PictureBox
		Me.imgDesktopCheckHKCR = New System.Windows.Forms.PictureBox
		Me.chkDisableDesktopCleanupWizard = New System.Windows.Forms.CheckBox
		Me.chkRemoveArrowsFromShortcuts = New System.Windows.Forms.CheckBox
		Me.chkRemoveShotcutToInNewShorcuts = New System.Windows.Forms.CheckBox
		Me.chkPutMYComputerShortcutOnDesktop = New System.Windows.Forms.CheckBox
		Me.chkSortMYComputerAboveMYDocumentsOnDesktop = New System.Windows.Forms.CheckBox
		Me.frmDesktop = New System.Windows.Forms.GroupBox
		Me.chkShowWindowsVersionOnDesktop = New System.Windows.Forms.CheckBox
		Me.chkPutMYBluetoothPlacesShortcutOnDesktop = New System.Windows.Forms.CheckBox
		Me.chkPutDialupShortcutOnDesktop = New System.Windows.Forms.CheckBox
		Me.chkPutAOLShortcutOnDesktop = New System.Windows.Forms.CheckBox
		Me.chkPutMSNShortcutOnDesktop = New System.Windows.Forms.CheckBox
		Me.chkPutOutlookInboxShortcutOnDesktop = New System.Windows.Forms.CheckBox
		Me.chkPutScheduledTasksShortcutOnDesktop = New System.Windows.Forms.CheckBox
		Me.imgLoadSettings = New System.Windows.Forms.PictureBox
		Me.imgSaveSettings = New System.Windows.Forms.PictureBox
		Me.TextBox1 = New System.Windows.Forms.TextBox
		Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog
		Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Label6 = New System.Windows.Forms.Label
		Me.PictureBox5 = New System.Windows.Forms.PictureBox
		Me.PictureBox6 = New System.Windows.Forms.PictureBox
		Me.PictureBox7 = New System.Windows.Forms.PictureBox
		Me.frmMain.SuspendLayout()
		Me.frmServices2.SuspendLayout()
		Me.frmWindowsExplorer2.SuspendLayout()
		Me.frmContextMenus.SuspendLayout()
		Me.frmWindowsExplorer.SuspendLayout()
		Me.frmMyComputer.SuspendLayout()
		Me.frmSecurity.SuspendLayout()
		Me.frmMultimedia.SuspendLayout()
		Me.frmNetworking.SuspendLayout()
		Me.frmStartupShutdown.SuspendLayout()
		Me.frmLogon.SuspendLayout()
		Me.frmInternetExplorer.SuspendLayout()
		Me.frmFile.SuspendLayout()
		Me.frmServicePack2.SuspendLayout()
		Me.frmServices.SuspendLayout()
		Me.frmApplications.SuspendLayout()
		Me.frmInternetExplorer2.SuspendLayout()
		Me.frmApplications2.SuspendLayout()
		Me.frmStartMenuTaskBar.SuspendLayout()
		Me.frmDesktop.SuspendLayout()
		Me.SuspendLayout()
		'
		'frmMain
		'
		Me.frmMain.BackColor = System.Drawing.Color.Transparent
		Me.frmMain.Controls.Add(Me.txtChangeLog)
		Me.frmMain.Controls.Add(Me.txtWhatIsTheRegistry)
		Me.frmMain.Controls.Add(Me.Image3)
		Me.frmMain.Controls.Add(Me.Image2)
		Me.frmMain.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmMain.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frmMain.Location = New System.Drawing.Point(8, 143)
		Me.frmMain.Name = "frmMain"
		Me.frmMain.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmMain.Size = New System.Drawing.Size(505, 441)
		Me.frmMain.TabIndex = 187
		Me.frmMain.TabStop = False
		'
		'txtChangeLog
		'
		Me.txtChangeLog.AcceptsReturn = True
		Me.txtChangeLog.AutoSize = False
		Me.txtChangeLog.BackColor = System.Drawing.Color.White
		Me.txtChangeLog.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtChangeLog.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.txtChangeLog.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtChangeLog.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtChangeLog.Location = New System.Drawing.Point(8, 128)
		Me.txtChangeLog.MaxLength = 0
		Me.txtChangeLog.Multiline = True
		Me.txtChangeLog.Name = "txtChangeLog"
		Me.txtChangeLog.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtChangeLog.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtChangeLog.Size = New System.Drawing.Size(488, 304)
		Me.txtChangeLog.TabIndex = 193
		Me.txtChangeLog.Text = ""
		'
		'txtWhatIsTheRegistry
		'
		Me.txtWhatIsTheRegistry.AcceptsReturn = True
		Me.txtWhatIsTheRegistry.AutoSize = False
		Me.txtWhatIsTheRegistry.BackColor = System.Drawing.Color.White
		Me.txtWhatIsTheRegistry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtWhatIsTheRegistry.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.txtWhatIsTheRegistry.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtWhatIsTheRegistry.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtWhatIsTheRegistry.Location = New System.Drawing.Point(8, 32)
		Me.txtWhatIsTheRegistry.MaxLength = 0
		Me.txtWhatIsTheRegistry.Multiline = True
		Me.txtWhatIsTheRegistry.Name = "txtWhatIsTheRegistry"
		Me.txtWhatIsTheRegistry.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtWhatIsTheRegistry.Size = New System.Drawing.Size(488, 65)
		Me.txtWhatIsTheRegistry.TabIndex = 192
		Me.txtWhatIsTheRegistry.Text = ""
		'
		'Image3
		'
		Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image3.Image = CType(resources.GetObject("Image3.Image"), System.Drawing.Image)
		Me.Image3.Location = New System.Drawing.Point(8, 16)
		Me.Image3.Name = "Image3"
		Me.Image3.Size = New System.Drawing.Size(490, 16)
		Me.Image3.TabIndex = 190
		Me.Image3.TabStop = False
		'
		'Image2
		'
		Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
		Me.Image2.Location = New System.Drawing.Point(8, 112)
		Me.Image2.Name = "Image2"
		Me.Image2.Size = New System.Drawing.Size(489, 15)
		Me.Image2.TabIndex = 191
		Me.Image2.TabStop = False
		'
		'frmServices2
		'
		Me.frmServices2.BackColor = System.Drawing.Color.Transparent
		Me.frmServices2.Controls.Add(Me.PictureBox7)
		Me.frmServices2.Controls.Add(Me.imgHelpDisableWirelessZeroConfigurationService)
		Me.frmServices2.Controls.Add(Me.imgHelpDisableTCPIPNetBIOSHelperService)
		Me.frmServices2.Controls.Add(Me.imgHelpDisableRemoteDesktopHelpSessionManagerService)
		Me.frmServices2.Controls.Add(Me.imgHelpDisableRoutingAndRemoteAccessService)
		Me.frmServices2.Controls.Add(Me.imgHelpDisableClipBookService)
		Me.frmServices2.Controls.Add(Me.imgHelpDisableIndexingService)
		Me.frmServices2.Controls.Add(Me.imgHelpDisableRemoteRegistryService)
		Me.frmServices2.Controls.Add(Me.imgHelpDisableUniversalPlugnPlayService)
		Me.frmServices2.Controls.Add(Me.imgHelpDisableWindowsTimeService)
		Me.frmServices2.Controls.Add(Me.imgHelpDisableTelephonyService)
		Me.frmServices2.Controls.Add(Me.chkDisableTelephonyService)
		Me.frmServices2.Controls.Add(Me.chkDisableWirelessZeroConfigurationService)
		Me.frmServices2.Controls.Add(Me.chkDisableSystemRestoreService)
		Me.frmServices2.Controls.Add(Me.chkDisableWindowsTimeService)
		Me.frmServices2.Controls.Add(Me.chkDisableUniversalPlugnPlayService)
		Me.frmServices2.Controls.Add(Me.chkDisableRemoteRegistryService)
		Me.frmServices2.Controls.Add(Me.chkDisableIndexingService)
		Me.frmServices2.Controls.Add(Me.chkDisableClipBookService)
		Me.frmServices2.Controls.Add(Me.chkDisableRoutingAndRemoteAccessService)
		Me.frmServices2.Controls.Add(Me.chkDisableRemoteDesktopHelpSessionManagerService)
		Me.frmServices2.Controls.Add(Me.chkDisableTCPIPNetBIOSHelperService)
		Me.frmServices2.Controls.Add(Me.imgServices2UnCheckAll)
		Me.frmServices2.Controls.Add(Me.imgServices2CheckAll)
		Me.frmServices2.Controls.Add(Me.imgServicesPage1)
		Me.frmServices2.Controls.Add(Me.imgServices2CheckHKLM)
		Me.frmServices2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmServices2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frmServices2.Location = New System.Drawing.Point(8, 143)
		Me.frmServices2.Name = "frmServices2"
		Me.frmServices2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmServices2.Size = New System.Drawing.Size(505, 441)
		Me.frmServices2.TabIndex = 134
		Me.frmServices2.TabStop = False
		Me.frmServices2.Text = "Services"
		'
		'imgHelpDisableWirelessZeroConfigurationService
		'
		Me.imgHelpDisableWirelessZeroConfigurationService.Image = CType(resources.GetObject("imgHelpDisableWirelessZeroConfigurationService.Image"), System.Drawing.Image)
		Me.imgHelpDisableWirelessZeroConfigurationService.Location = New System.Drawing.Point(16, 40)
		Me.imgHelpDisableWirelessZeroConfigurationService.Name = "imgHelpDisableWirelessZeroConfigurationService"
		Me.imgHelpDisableWirelessZeroConfigurationService.Size = New System.Drawing.Size(10, 11)
		Me.imgHelpDisableWirelessZeroConfigurationService.TabIndex = 262
		Me.imgHelpDisableWirelessZeroConfigurationService.TabStop = False
		'
		'imgHelpDisableTCPIPNetBIOSHelperService
		'
		Me.imgHelpDisableTCPIPNetBIOSHelperService.Image = CType(resources.GetObject("imgHelpDisableTCPIPNetBIOSHelperService.Image"), System.Drawing.Image)
		Me.imgHelpDisableTCPIPNetBIOSHelperService.Location = New System.Drawing.Point(16, 56)
		Me.imgHelpDisableTCPIPNetBIOSHelperService.Name = "imgHelpDisableTCPIPNetBIOSHelperService"
		Me.imgHelpDisableTCPIPNetBIOSHelperService.Size = New System.Drawing.Size(10, 11)
		Me.imgHelpDisableTCPIPNetBIOSHelperService.TabIndex = 261
		Me.imgHelpDisableTCPIPNetBIOSHelperService.TabStop = False
		'
		'imgHelpDisableRemoteDesktopHelpSessionManagerService
		'
		Me.imgHelpDisableRemoteDesktopHelpSessionManagerService.Image = CType(resources.GetObject("imgHelpDisableRemoteDesktopHelpSessionManagerService.Image"), System.Drawing.Image)
		Me.imgHelpDisableRemoteDesktopHelpSessionManagerService.Location = New System.Drawing.Point(16, 72)
		Me.imgHelpDisableRemoteDesktopHelpSessionManagerService.Name = "imgHelpDisableRemoteDesktopHelpSessionManagerService"
		Me.imgHelpDisableRemoteDesktopHelpSessionManagerService.Size = New System.Drawing.Size(10, 11)
		Me.imgHelpDisableRemoteDesktopHelpSessionManagerService.TabIndex = 260
		Me.imgHelpDisableRemoteDesktopHelpSessionManagerService.TabStop = False
		'
		'imgHelpDisableRoutingAndRemoteAccessService
		'
		Me.imgHelpDisableRoutingAndRemoteAccessService.Image = CType(resources.GetObject("imgHelpDisableRoutingAndRemoteAccessService.Image"), System.Drawing.Image)
		Me.imgHelpDisableRoutingAndRemoteAccessService.Location = New System.Drawing.Point(16, 88)
		Me.imgHelpDisableRoutingAndRemoteAccessService.Name = "imgHelpDisableRoutingAndRemoteAccessService"
		Me.imgHelpDisableRoutingAndRemoteAccessService.Size = New System.Drawing.Size(10, 11)
		Me.imgHelpDisableRoutingAndRemoteAccessService.TabIndex = 259
		Me.imgHelpDisableRoutingAndRemoteAccessService.TabStop = False
		'
		'imgHelpDisableClipBookService
		'
		Me.imgHelpDisableClipBookService.Image = CType(resources.GetObject("imgHelpDisableClipBookService.Image"), System.Drawing.Image)
		Me.imgHelpDisableClipBookService.Location = New System.Drawing.Point(16, 104)
		Me.imgHelpDisableClipBookService.Name = "imgHelpDisableClipBookService"
		Me.imgHelpDisableClipBookService.Size = New System.Drawing.Size(10, 11)
		Me.imgHelpDisableClipBookService.TabIndex = 258
		Me.imgHelpDisableClipBookService.TabStop = False
		'
		'imgHelpDisableIndexingService
		'
		Me.imgHelpDisableIndexingService.Image = CType(resources.GetObject("imgHelpDisableIndexingService.Image"), System.Drawing.Image)
		Me.imgHelpDisableIndexingService.Location = New System.Drawing.Point(16, 120)
		Me.imgHelpDisableIndexingService.Name = "imgHelpDisableIndexingService"
		Me.imgHelpDisableIndexingService.Size = New System.Drawing.Size(10, 11)
		Me.imgHelpDisableIndexingService.TabIndex = 257
		Me.imgHelpDisableIndexingService.TabStop = False
		'
		'imgHelpDisableRemoteRegistryService
		'
		Me.imgHelpDisableRemoteRegistryService.Image = CType(resources.GetObject("imgHelpDisableRemoteRegistryService.Image"), System.Drawing.Image)
		Me.imgHelpDisableRemoteRegistryService.Location = New System.Drawing.Point(16, 136)
		Me.imgHelpDisableRemoteRegistryService.Name = "imgHelpDisableRemoteRegistryService"
		Me.imgHelpDisableRemoteRegistryService.Size = New System.Drawing.Size(10, 11)
		Me.imgHelpDisableRemoteRegistryService.TabIndex = 256
		Me.imgHelpDisableRemoteRegistryService.TabStop = False
		'
		'imgHelpDisableUniversalPlugnPlayService
		'
		Me.imgHelpDisableUniversalPlugnPlayService.Image = CType(resources.GetObject("imgHelpDisableUniversalPlugnPlayService.Image"), System.Drawing.Image)
		Me.imgHelpDisableUniversalPlugnPlayService.Location = New System.Drawing.Point(16, 152)
		Me.imgHelpDisableUniversalPlugnPlayService.Name = "imgHelpDisableUniversalPlugnPlayService"
		Me.imgHelpDisableUniversalPlugnPlayService.Size = New System.Drawing.Size(10, 11)
		Me.imgHelpDisableUniversalPlugnPlayService.TabIndex = 255
		Me.imgHelpDisableUniversalPlugnPlayService.TabStop = False
		'
		'imgHelpDisableWindowsTimeService
		'
		Me.imgHelpDisableWindowsTimeService.Image = CType(resources.GetObject("imgHelpDisableWindowsTimeService.Image"), System.Drawing.Image)
		Me.imgHelpDisableWindowsTimeService.Location = New System.Drawing.Point(16, 168)
		Me.imgHelpDisableWindowsTimeService.Name = "imgHelpDisableWindowsTimeService"
		Me.imgHelpDisableWindowsTimeService.Size = New System.Drawing.Size(10, 11)
		Me.imgHelpDisableWindowsTimeService.TabIndex = 254
		Me.imgHelpDisableWindowsTimeService.TabStop = False
		'
		'imgHelpDisableTelephonyService
		'
		Me.imgHelpDisableTelephonyService.Image = CType(resources.GetObject("imgHelpDisableTelephonyService.Image"), System.Drawing.Image)
		Me.imgHelpDisableTelephonyService.Location = New System.Drawing.Point(16, 24)
		Me.imgHelpDisableTelephonyService.Name = "imgHelpDisableTelephonyService"
		Me.imgHelpDisableTelephonyService.Size = New System.Drawing.Size(10, 11)
		Me.imgHelpDisableTelephonyService.TabIndex = 251
		Me.imgHelpDisableTelephonyService.TabStop = False
		'
		'chkDisableTelephonyService
		'
		Me.chkDisableTelephonyService.BackColor = System.Drawing.Color.Transparent
		Me.chkDisableTelephonyService.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDisableTelephonyService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.chkDisableTelephonyService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDisableTelephonyService.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkDisableTelephonyService.Location = New System.Drawing.Point(32, 24)
		Me.chkDisableTelephonyService.Name = "chkDisableTelephonyService"
		Me.chkDisableTelephonyService.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDisableTelephonyService.Size = New System.Drawing.Size(192, 13)
		Me.chkDisableTelephonyService.TabIndex = 201
		Me.chkDisableTelephonyService.Text = "Disable Telephony Service (HKLM)"
		'
		'chkDisableWirelessZeroConfigurationService
		'
		Me.chkDisableWirelessZeroConfigurationService.BackColor = System.Drawing.Color.Transparent
		Me.chkDisableWirelessZeroConfigurationService.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDisableWirelessZeroConfigurationService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.chkDisableWirelessZeroConfigurationService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDisableWirelessZeroConfigurationService.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkDisableWirelessZeroConfigurationService.Location = New System.Drawing.Point(32, 40)
		Me.chkDisableWirelessZeroConfigurationService.Name = "chkDisableWirelessZeroConfigurationService"
		Me.chkDisableWirelessZeroConfigurationService.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDisableWirelessZeroConfigurationService.Size = New System.Drawing.Size(281, 13)
		Me.chkDisableWirelessZeroConfigurationService.TabIndex = 200
		Me.chkDisableWirelessZeroConfigurationService.Text = "Disable Wireless Zero Configuration Service (HKLM)"
		'
		'chkDisableSystemRestoreService
		'
		Me.chkDisableSystemRestoreService.BackColor = System.Drawing.Color.Transparent
		Me.chkDisableSystemRestoreService.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDisableSystemRestoreService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.chkDisableSystemRestoreService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDisableSystemRestoreService.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkDisableSystemRestoreService.Location = New System.Drawing.Point(32, 184)
		Me.chkDisableSystemRestoreService.Name = "chkDisableSystemRestoreService"
		Me.chkDisableSystemRestoreService.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDisableSystemRestoreService.Size = New System.Drawing.Size(225, 13)
		Me.chkDisableSystemRestoreService.TabIndex = 143
		Me.chkDisableSystemRestoreService.Text = "Disable System Restore Service (HKLM)"
		'
		'chkDisableWindowsTimeService
		'
		Me.chkDisableWindowsTimeService.BackColor = System.Drawing.Color.Transparent
		Me.chkDisableWindowsTimeService.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDisableWindowsTimeService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.InitializeComponentPart2()
		Me.InitializeComponentPart3()
		Me.InitializeComponentPart4()
		Me.InitializeComponentPart5()
		Me.InitializeComponentPart6()
		Me.InitializeComponentPart7()
		Me.InitializeComponentPart8()
		Me.InitializeComponentPart9()
		Me.InitializeComponentPart10()
		Me.InitializeComponentPart11()
	End Sub

#End Region

End Class
