Partial Friend Class frmRegTweakage
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' The lines of one tweak in .reg syntax, each ended by a line break, and the empty line that
	''' closes the tweak.
	''' </summary>
	Private Function Tweak(ByVal ParamArray Lines() As String) As String
		Return Join(Lines, vbCrLf) & vbCrLf & vbCrLf
	End Function
	
	''' <summary>
	''' A service is disabled by setting its Start value to 4.
	''' </summary>
	Private Function DisableService(ByVal Service As String) As String
		Return Tweak("[HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\" & Service & "]", """Start""=dword:00000004")
	End Function
	
	''' <summary>
	''' A number at the start of a field's text ("5 Days", "10%", "256KB") as a .reg DWORD value.
	''' </summary>
	Private Function DwordOf(ByVal FieldText As String) As String
		Return "dword:" & Hex(Val(FieldText)).PadLeft(8, "0"c)
	End Function
	
	''' <summary>
	''' Builds the text of a .reg file from the ticked tweaks and shows it on the File page, where
	''' imgSaveRegFile saves it. Categories come in the order of the settings file; a category
	''' whose header box is ticked starts with a comment line naming it. An unticked tweak writes
	''' nothing. Values from the entry fields are written as the user left them.
	''' </summary>
	Private Sub imgCompile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgCompile.Click
		Dim RegFile As String = "Windows Registry Editor Version 5.00" & vbCrLf & vbCrLf
		
		'Service Pack 2
		If chkEnableCategorisedHeaderInCompileTweaksServicePack2.Checked Then RegFile &= Tweak("; Service Pack 2")
		If chkDisablePopupForRunningFilesYouDownloadFromInternet.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Attachments]", """SaveZoneInformation""=dword:00000001")
		If chkDisableSecurityCenter.Checked Then RegFile &= DisableService("wscsvc")
		If chkDisableInformationBarPromptInInternetExplorer.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\InformationBar]", """FirstTime""=dword:00000000")
		If chkDisableAntiVirusNotifications.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Security Center]", """AntiVirusDisableNotify""=dword:00000001")
		If chkDisableFirewallNotifications.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Security Center]", """FirewallDisableNotify""=dword:00000001")
		If chkOverrideAntiVirus.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Security Center]", """AntiVirusOverride""=dword:00000001")
		If chkOverrideWindowsFirewall.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Security Center]", """FirewallOverride""=dword:00000001")
		If chkDisableSearchingWindowsUpdateForDrivers.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\Windows\DriverSearching]", """DontSearchWindowsUpdate""=dword:00000001")
		If chkRemoveDisplayOfZoneInfomationInFileProperties.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Attachments]", """HideZoneInfoOnProperties""=dword:00000001")
		
		'Services
		If chkEnableCategorisedHeaderInCompileTweaksServices.Checked Then RegFile &= Tweak("; Services")
		If chkDisableAutomaticUpdatesService.Checked Then RegFile &= DisableService("wuauserv")
		If chkDisableBuiltInWindowsCDBurningService.Checked Then RegFile &= DisableService("ImapiService")
		If chkDisableWindowsFileProtectionService.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon]", """SFCDisable""=dword:ffffff9d")
		If chkDisableMessengerService.Checked Then RegFile &= DisableService("Messenger")
		If chkDisableErrorReportingService.Checked Then RegFile &= DisableService("ERSvc")
		If chkDisableUPSService.Checked Then RegFile &= DisableService("UPS")
		If chkDisableRemoteDesktopService.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Terminal Server]", """fDenyTSConnections""=dword:00000001")
		If chkDisableWindowsZIPService.Checked Then RegFile &= Tweak("[-HKEY_CLASSES_ROOT\CLSID\{E88DCCE0-B7B3-11d1-A9F0-00AA0060FA31}]")
		If chkDisableNVIDIADriverHelperService.Checked Then RegFile &= DisableService("NVSvc")
		If chkDisableFirewallService.Checked Then RegFile &= DisableService("SharedAccess")
		If chkDisableTelnetService.Checked Then RegFile &= DisableService("TlntSvr")
		If chkDisableWebClientService.Checked Then RegFile &= DisableService("WebClient")
		If chkDisableUploadManagerService.Checked Then RegFile &= DisableService("uploadmgr")
		If chkDisableThemesService.Checked Then RegFile &= DisableService("Themes")
		If chkDisableProtectedStorageService.Checked Then RegFile &= DisableService("ProtectedStorage")
		If chkDisableFastUserSwitchingService.Checked Then RegFile &= DisableService("FastUserSwitchingCompatibility")
		If chkDisableComputerBrowserService.Checked Then RegFile &= DisableService("Browser")
		If chkDisableAlerterService.Checked Then RegFile &= DisableService("Alerter")
		If chkDisableHelpAndSupportService.Checked Then RegFile &= DisableService("helpsvc")
		If chkDisableTaskSchedulerService.Checked Then RegFile &= DisableService("Schedule")
		If chkDisableSecondaryLogOnService.Checked Then RegFile &= DisableService("seclogon")
		If chkDisablePerformanceLogsAndAlertsService.Checked Then RegFile &= DisableService("SysmonLog")
		If chkDisableTelephonyService.Checked Then RegFile &= DisableService("TapiSrv")
		If chkDisableWirelessZeroConfigurationService.Checked Then RegFile &= DisableService("WZCSVC")
		If chkDisableTCPIPNetBIOSHelperService.Checked Then RegFile &= DisableService("LmHosts")
		If chkDisableRemoteDesktopHelpSessionManagerService.Checked Then RegFile &= DisableService("RDSessMgr")
		If chkDisableRoutingAndRemoteAccessService.Checked Then RegFile &= DisableService("RemoteAccess")
		If chkDisableClipBookService.Checked Then RegFile &= DisableService("ClipSrv")
		If chkDisableIndexingService.Checked Then RegFile &= DisableService("cisvc")
		If chkDisableRemoteRegistryService.Checked Then RegFile &= DisableService("RemoteRegistry")
		If chkDisableUniversalPlugnPlayService.Checked Then RegFile &= DisableService("upnphost")
		If chkDisableWindowsTimeService.Checked Then RegFile &= DisableService("W32Time")
		If chkDisableSystemRestoreService.Checked Then RegFile &= DisableService("srservice")
		
		'Internet Explorer
		If chkEnableCategorisedHeaderInCompileTweaksIE.Checked Then RegFile &= Tweak("; Internet Explorer")
		If chkDisableInternetExplorerSendInformationToTheInternetPrompt.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings\Zones\3]", """1601""=dword:00000000")
		If chkDisableInternetExplorerAutoCompletePrompt.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\IntelliForms]", """AskUser""=dword:00000000")
		If chkDisableInternetExplorerCookiePrivacyIconPrompt.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings]", """PrivDiscUiShown""=dword:00000001")
		If chkEnableInternetConnectionFirewall.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\SharedAccess\Parameters\FirewallPolicy\StandardProfile]", """EnableFirewall""=dword:00000001")
		If chkEnableInternetConnectionSharing.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\SharedAccess]", """Start""=dword:00000002", "", "[HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\Windows\Network Connections]", """NC_ShowSharedAccessUI""=dword:00000001")
		If chkAddGovernmentAndMilitaryToAutoURLSearches.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Internet Explorer\Main\UrlTemplate]", """5""=""www.%s.gov""", """6""=""www.%s.mil""")
		If chkSetTheInternetExplorerWindowTitle.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main]", """Window Title""=""" & txtIEWindowTitle.Text & """")
		If chkSetTheInternetExplorerHomePage.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main]", """Start Page""=""" & txtIEHomePage.Text & """")
		If chkEmptyTemporaryInternetFilesFolderWhenBrowserIsClosed.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings\Cache]", """Persistent""=dword:00000000")
		If chkSkipInternetConnectionWizard.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Internet Connection Wizard]", """Completed""=hex:01,00,00,00")
		If chkMaxInternetExplorerSimultaneousDownloadsTo10.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Internet Settings]", """MaxConnectionsPerServer""=dword:0000000a", """MaxConnectionsPer1_0Server""=dword:0000000a")
		If chkDisableLinksFolderInFavorites.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Toolbar]", """LinksFolderName""=""""")
		If chkDisableAutoReSizeOfImages.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Internet Explorer\Main]", """Enable AutoImageResize""=""no""")
		If chkDisableIEScriptDebugger.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main]", """Disable Script Debugger""=""yes""")
		If chkRemoveAllInternetExplorerAddOns.Checked Then RegFile &= Tweak("[-HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\Browser Helper Objects]", "[-HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Internet Explorer\Extensions]", "[-HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Internet Explorer\Toolbar]")
		If chkEnableInternetExplorerStatusBar.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main]", """Show_StatusBar""=""yes""")
		If chkDisableInstallOnDemandSettings.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main]", """NoJITSetup""=dword:00000001", """NoWebJITSetup""=dword:00000001")
		If chkRemoveGOButtonInAddressBar.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main]", """ShowGoButton""=""no""")
		If chkRemoveUnderlineFromLinks.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main]", """Anchor Underline""=""no""")
		If chkDisableSpyingByWebsites.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Internet Settings\Zones\3]", """1A05""=dword:00000003", """1A06""=dword:00000003")
		If chkEnableGoogleAsMainDefaultSearchPage.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main]", """Search Page""=""http://www.google.com""", """Search Bar""=""http://www.google.com/ie""", "", "[HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\SearchURL]", "@=""http://www.google.com/search?q=%s""")
		If chkUseSmoothScrolling.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main]", """SmoothScroll""=dword:00000001")
		If chkSetHowLongHistoryIsStored.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings\Url History]", """DaysToKeep""=" & DwordOf(Combo1.Text))
		If chkLaunchIEBrowserInSeperateProcesses.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\BrowseNewProcess]", """BrowseNewProcess""=""yes""")
		If chkRemoveNortonAntivirusFromIEToolbarList.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Internet Explorer\Toolbar]", """{42CDD1BF-3FFB-4238-8AD1-7859DF00B1D6}""=-")
		If chkDisableIEWindowsFromBeingReUsed.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main]", """AllowWindowReuse""=dword:00000000")
		If chkSetInternetExplorerToFullScreen.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main]", """FullScreen""=""yes""")
		If chkLockDefaultBrowser.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main]", """Check_Associations""=""yes""", "", "[HKEY_CURRENT_USER\Software\Policies\Microsoft\Internet Explorer\Control Panel]", """Check_If_Default""=dword:00000001")
		
		'Networking
		If chkEnableCategorisedHeaderInCompileTweaksNetworking.Checked Then RegFile &= Tweak("; Networking")
		If chkRemoveSignUpWithPassportWizard.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\MessengerService]", """PassportBalloon""=hex:0a,00,00,00")
		If chkStoreMoreDNSEntries.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Dnscache\Parameters]", """CacheHashTableBucketSize""=dword:00000001", """CacheHashTableSize""=dword:00000180", """MaxCacheEntryTtlLimit""=dword:0000fa00", """MaxSOACacheEntryTtlLimit""=dword:0000012d")
		If chkMaximizeNumberOfSimultaneousConnections.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings]", """MaxConnectionsPerServer""=dword:00000010", """MaxConnectionsPer1_0Server""=dword:00000010")
		If chkEnableFasterWebPageLoading.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\ServiceProvider]", """LocalPriority""=dword:00000004", """HostsPriority""=dword:00000005", """DnsPriority""=dword:00000006", """NetbtPriority""=dword:00000007")
		If chkDisableQualityOfServiceQoS.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\Windows\Psched]", """NonBestEffortLimit""=dword:00000000")
		If chkShowLanErrors.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Network\Connections]", """ShowLanErrors""=dword:00000001")
		If chkIncreaseNetworkThroughput.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\LanmanServer\Parameters]", """IRPStackSize""=dword:00000020", """SizReqBuf""=dword:0000ffff")
		If chkIncreaseRemoteProcedureCallRPCPacketSize.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Rpc]", """MaxRpcSize""=dword:0000ffff")
		If chkSpeedUpBrowsingRemoteComputers.Checked Then RegFile &= Tweak("[-HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\RemoteComputer\NameSpace\{D6277990-4C6A-11CF-8D87-00AA0060F5BF}]", "[-HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\RemoteComputer\NameSpace\{2227A280-3AEA-1069-A2DE-08002B30309D}]")
		If chkMountNetDrivesFirst.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\Windows NT\CurrentVersion\Winlogon]", """SyncForegroundPolicy""=dword:00000001")
		If chkRemoveSharedDocumentsFromMyComputer.Checked Then RegFile &= Tweak("[-HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\MyComputer\NameSpace\DelegateFolders\{59031a47-3f72-44a7-89c5-5595fe6b30ee}]")
		
		'Multimedia
		If chkEnableCategorisedHeaderInCompileTweaksMultimedia.Checked Then RegFile &= Tweak("; Multimedia")
		If chkMediaPlayerEULAAutoaccept.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\MediaPlayer\Preferences]", """AcceptedEULA""=dword:00000001", "", "[HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\WindowsMediaPlayer]", """GroupPrivacyAcceptance""=dword:00000001")
		If chkDisableCodecDownloadsInWMP.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\WindowsMediaPlayer]", """PreventCodecDownload""=dword:00000001")
		If chkEnableDVDSupportInWMP.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\MediaPlayer\Player\Settings]", """EnableDVDUI""=""Yes""")
		If chkEnableMP3EncodingFromRightClickWhileBrowsing.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\MediaPlayer\Settings\MP3Encoding]", """LowRate""=dword:0000dac0", """MediumRate""=dword:0000fa00", """MediumHighRate""=dword:0001f400", """HighRate""=dword:0002ee00")
		If chkDisablePreviewOfMovieFileFormats.Checked Then RegFile &= Tweak("[-HKEY_CLASSES_ROOT\.avi\ShellEx\{BB2E617C-0920-11d1-9A0B-00C04FC2D6C1}]", "[-HKEY_CLASSES_ROOT\.mpg\ShellEx\{BB2E617C-0920-11d1-9A0B-00C04FC2D6C1}]", "[-HKEY_CLASSES_ROOT\.mpeg\ShellEx\{BB2E617C-0920-11d1-9A0B-00C04FC2D6C1}]", "[-HKEY_CLASSES_ROOT\.wmv\ShellEx\{BB2E617C-0920-11d1-9A0B-00C04FC2D6C1}]")
		If chkSpeedUpAccessToAVIMediaFiles.Checked Then RegFile &= Tweak("[-HKEY_CLASSES_ROOT\CLSID\{87D62D94-71B3-4b9a-9489-5FE6850DC73E}\InProcServer32]")
		If chkDisableMediaPlayerRightClickOptions.Checked Then RegFile &= Tweak("[-HKEY_CLASSES_ROOT\SystemFileAssociations\audio\shell\Enqueue]", "[-HKEY_CLASSES_ROOT\SystemFileAssociations\audio\shell\Play]", "[-HKEY_CLASSES_ROOT\SystemFileAssociations\Directory.Audio\shell\Enqueue]", "[-HKEY_CLASSES_ROOT\SystemFileAssociations\Directory.Audio\shell\Play]")
		If chkShowVolumeIconInTheTaskTray.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Applets\SysTray]", """Services""=dword:0000001f")
		If chkChangeTheWMPWindowTitle.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Policies\Microsoft\WindowsMediaPlayer]", """TitleBar""=""" & txtWMPWindowTitle.Text & """")
		
		'Logon
		If chkEnableCategorisedHeaderInCompileTweaksLogon.Checked Then RegFile &= Tweak("; Logon")
		If chkShowAdministratorOnTheWelcomeScreen.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon\SpecialAccounts\UserList]", """Administrator""=dword:00000001")
		If chkHideWelcomeScreen.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon]", """LogonType""=dword:00000000")
		If chkAutoLogonToAccount.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon]", """AutoAdminLogon""=""1""", """DefaultUserName""=""" & txtUsername.Text & """", """DefaultPassword""=""" & txtPassword.Text & """")
		If chkDisableFastUserSwitching.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon]", """AllowMultipleTSSessions""=dword:00000000")
		If chkDisableUnreadMailMessageAtWelcomeScreen.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\UnreadMail]", """MessageExpiryDays""=dword:00000000")
		If chkSetCustomLogonBox.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon]", """GinaDLL""=""" & txtCustomLogonBoxPath.Text & """")
		If chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon]", """LogonPrompt""=""" & txtSetInfoAppearAboveNamePath.Text & """")
		If chkSetLogonBoxBackgroundImage.Checked Then RegFile &= Tweak("[HKEY_USERS\.DEFAULT\Control Panel\Desktop]", """Wallpaper""=""" & txtSetLogonBoxBackgroundImagePath.Text & """")
		
		'Startup/Shutdown
		If chkEnableCategorisedHeaderInCompileTweaksStartupShutdown.Checked Then RegFile &= Tweak("; Startup/Shutdown")
		If chkDisableWelcomeToWindowsSplashScreen.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Tips]", """Show""=hex:00,00,00,00")
		If chkSpeedUpShutdown.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Control Panel\Desktop]", """AutoEndTasks""=""1""", """HungAppTimeout""=""1000""", """WaitToKillAppTimeout""=""1000""")
		If chkDisableAutomaticRestartInTheEventOfABSOD.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\CrashControl]", """AutoReboot""=dword:00000000")
		If chkPrefetcherTweak.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters]", """EnablePrefetcher""=dword:00000003")
		If chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion]", """RegDone""=""1""")
		If chkDisableGroupPolicyDuplication.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\Windows\Group Policy\{35378EAC-683F-11D2-A89A-00C04FBBCFA2}]", """NoGPOListChanges""=dword:00000001")
		If chkClearThePageFileAtSystemShutdown.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management]", """ClearPageFileAtShutdown""=dword:00000001")
		If chkDisableHibernation.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Power]", """HibernateEnabled""=dword:00000000")
		If chkPowerComputerOffAfterShutdown.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon]", """PowerdownAfterShutdown""=""1""")
		If chkDisableNeroCheckFromStartup.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Run]", """NeroCheck""=-")
		If chkDisableMSNFromStartup.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run]", """MsnMsgr""=-")
		If chkDisableAnyDVDFromStartup.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Run]", """AnyDVD""=-")
		
		'Windows Explorer
		If chkEnableCategorisedHeaderInCompileTweaksExplorer.Checked Then RegFile &= Tweak("; Windows Explorer")
		If chkHideProtectedSystemFiles.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced]", """ShowSuperHidden""=dword:00000000")
		If chkShowProtectedSystemFiles.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced]", """ShowSuperHidden""=dword:00000001")
		If chkShowFileExtensions.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced]", """HideFileExt""=dword:00000000")
		If chkShowExtendedFileExtensions.Checked Then RegFile &= Tweak("[HKEY_CLASSES_ROOT\lnkfile]", """NeverShowExt""=-", "", "[HKEY_CLASSES_ROOT\piffile]", """NeverShowExt""=-", "", "[HKEY_CLASSES_ROOT\InternetShortcut]", """NeverShowExt""=-")
		If chkDisableScreenSaver.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\Windows\Control Panel\Desktop]", """ScreenSaveActive""=""0""")
		If chkDisableTheBalloonTips.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced]", """EnableBalloonTips""=dword:00000000")
		If chkDisableWindowsTourBubblePopup.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Applets\Tour]", """RunCount""=dword:00000000")
		If chkForceTheControlPanelClassicDisplayStyle.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\Explorer]", """ForceClassicControlPanel""=dword:00000001")
		If chkSpeedUpOpeningOfMYComputerAndExplorer.Checked Then RegFile &= Tweak("[-HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\MyComputer\NameSpace\DelegateFolders\{D6277990-4C6A-11CF-8D87-00AA0060F5BF}]")
		If chkEnableRenamingOfRecycleBin.Checked Then RegFile &= Tweak("[HKEY_CLASSES_ROOT\CLSID\{645FF040-5081-101B-9F08-00AA002F954E}\ShellFolder]", """Attributes""=hex:50,01,00,20")
		If chkDisableRecycleBinDeleteConfirmation.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer]", """ConfirmFileDelete""=dword:00000000")
		If chkEnableDetailedInfoInDeviceManager.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Environment]", """DEVMGR_SHOW_DETAILS""=""1""")
		If chkDisableWindowsLogoKeys.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Keyboard Layout]", """Scancode Map""=hex:00,00,00,00,00,00,00,00,03,00,00,00,00,00,5b,e0,00,00,5c,e0,00,00,00,00")
		If chkDisableSystemBeeps.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Control Panel\Sound]", """Beep""=""no""")
		If chkEnableKeyboardNumLock.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Control Panel\Keyboard]", """InitialKeyboardIndicators""=""2""")
		If chkDisableBrowseWebForProgramToOpenUnknownExtensions.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\Explorer]", """NoInternetOpenWith""=dword:00000001")
		If chkChangeWindowsRegisteredOwnerOrganization.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion]", """RegisteredOwner""=""" & txtRegisteredOwner.Text & """", """RegisteredOrganization""=""" & txtRegisteredOrganization.Text & """")
		If chkEnableOpeningOf16bitAppsInSeperateMemorySpace.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\WOW]", """DefaultSeparateVDM""=""yes""")
		If chkRemoveAlexaSpyware.Checked Then RegFile &= Tweak("[-HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Internet Explorer\Extensions\{c95fe080-8f5d-11d2-a20b-00aa003c157a}]")
		If chkDisableSearchDog.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\CabinetState]", """Use Search Asst""=""no""")
		If chkEnableWindows2000FileSortingMethod.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer]", """NoStrCmpLogical""=dword:00000001")
		If chkForcedllsToUnloadFromMemory.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\AlwaysUnloadDLL]", "@=""1""")
		If chkDisableToggleKeysShortcut.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Control Panel\Accessibility\ToggleKeys]", """Flags""=""58""")
		If chkDisableFilterKeysShortcut.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Control Panel\Accessibility\Keyboard Response]", """Flags""=""122""")
		If chkDisableStickyKeysShortcut.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Control Panel\Accessibility\StickyKeys]", """Flags""=""506""")
		If chkRemoveSystemFoldersBaricade.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\WebView\BarricadedFolders]", """shell:ControlPanelFolder""=dword:00000000", """shell:programfiles""=dword:00000000", """shell:systemdriverootfolder""=dword:00000000", """shell:windows""=dword:00000000", """shell:system""=dword:00000000")
		If chkBypassTheRecycleBin.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\BitBucket]", """UseGlobalSettings""=dword:00000001", """NukeOnDelete""=dword:00000001")
		If chkSetSpaceRecycleBinUses.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\BitBucket]", """UseGlobalSettings""=dword:00000001", """Percent""=" & DwordOf(Combo2.Text))
		If chkDisableWindowsPictureAndFaxViewer.Checked Then RegFile &= Tweak("[-HKEY_CLASSES_ROOT\SystemFileAssociations\image\ShellEx\ContextMenuHandlers\ShellImagePreview]", "[-HKEY_CLASSES_ROOT\CLSID\{e84fda7c-1d6a-45f6-b725-cb260c236066}]")
		' The power schemes are numbered in the order the list shows them.
		If chkSetPowerScheme.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Control Panel\PowerCfg]", """CurrentPowerPolicy""=""" & PowerComboBox.Items.IndexOf(PowerComboBox.Text) & """")
		If chkSetKeyboardLayout.Checked Then
			' Layout codes in the order of KeyboardCombo's list: American, British, Irish, Canadian English.
			Dim Layouts() As String = {"00000409", "00000809", "00001809", "00001009"}
			RegFile &= Tweak("[HKEY_CURRENT_USER\Keyboard Layout\Preload]", """1""=""" & Layouts(KeyboardCombo.Items.IndexOf(KeyboardCombo.Text)) & """")
		End If
		If chkEnableCPUL2Cache.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management]", """SecondLevelDataCache""=" & DwordOf(L2CacheCombo.Text))
		
		'My Computer
		Const MyComputerMenu As String = "[HKEY_CLASSES_ROOT\CLSID\{20D04FE0-3AEA-1069-A2D8-08002B30309D}\shell\"
		Const MyComputerMenuHKLM As String = "[HKEY_LOCAL_MACHINE\SOFTWARE\Classes\CLSID\{20D04FE0-3AEA-1069-A2D8-08002B30309D}\shell\"
		Const MyComputerNameSpace As String = "[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\MyComputer\NameSpace\"
		If chkEnableCategorisedHeaderInCompileTweaksMYComp.Checked Then RegFile &= Tweak("; My Computer")
		If chkAddControlPanel.Checked Then RegFile &= Tweak(MyComputerMenuHKLM & "Control Panel\command]", "@=""rundll32.exe shell32.dll,Control_RunDLL""")
		If chkAddAddRemovePrograms.Checked Then RegFile &= Tweak(MyComputerMenu & "Add/Remove Programs\command]", "@=""rundll32.exe shell32.dll,Control_RunDLL appwiz.cpl""")
		If chkAddServices.Checked Then RegFile &= Tweak(MyComputerMenu & "Services\command]", "@=""mmc.exe services.msc""")
		If chkAddDeviceManager.Checked Then RegFile &= Tweak(MyComputerMenuHKLM & "Device Manager\command]", "@=""mmc.exe devmgmt.msc""")
		If chkAddRegistryEditor.Checked Then RegFile &= Tweak(MyComputerMenu & "Registry Editor\command]", "@=""regedit.exe""")
		If chkAddLogOff.Checked Then RegFile &= Tweak(MyComputerMenu & "Log Off\command]", "@=""shutdown.exe -l""")
		If chkAddReboot.Checked Then RegFile &= Tweak(MyComputerMenu & "Reboot\command]", "@=""shutdown.exe -r -t 00""")
		If chkAddShutdown.Checked Then RegFile &= Tweak(MyComputerMenu & "Shutdown\command]", "@=""shutdown.exe -s -t 00""")
		If chkAddMsConfigToRightClickOfMYComputer.Checked Then RegFile &= Tweak(MyComputerMenu & "Microsoft Configurator\command]", "@=""msconfig.exe""")
		If chkAddSoundAndAudioDevicesToRightClickOfMYComputer.Checked Then RegFile &= Tweak(MyComputerMenu & "Sound And Audio Devices\command]", "@=""rundll32.exe shell32.dll,Control_RunDLL mmsys.cpl""")
		If chkAddInternetPropertiesToRightClickOfMYComputer.Checked Then RegFile &= Tweak(MyComputerMenu & "Internet Properties\command]", "@=""rundll32.exe shell32.dll,Control_RunDLL inetcpl.cpl""")
		If chkAddWindowsSecurityCenterToRightClickOfMYComputer.Checked Then RegFile &= Tweak(MyComputerMenu & "Windows Security Center\command]", "@=""rundll32.exe shell32.dll,Control_RunDLL wscui.cpl""")
		If chkAddWindowsFirewallToRightClickOfMYComputer.Checked Then RegFile &= Tweak(MyComputerMenu & "Windows Firewall\command]", "@=""rundll32.exe shell32.dll,Control_RunDLL firewall.cpl""")
		If chkAddPrintersAndFaxesToMYComputer.Checked Then RegFile &= Tweak(MyComputerNameSpace & "{2227A280-3AEA-1069-A2DE-08002B30309D}]")
		If chkAddRecycleBinToMYComputer.Checked Then RegFile &= Tweak(MyComputerNameSpace & "{645FF040-5081-101B-9F08-00AA002F954E}]")
		If chkAddNetworkConnectionsToMYComputer.Checked Then RegFile &= Tweak(MyComputerNameSpace & "{7007ACC7-3202-11D1-AAD2-00805FC1270E}]")
		If chkAddAdministrativeToolsToMYComputer.Checked Then RegFile &= Tweak(MyComputerNameSpace & "{D20EA4E1-3957-11d2-A40B-0C5020524153}]")
		If chkAddScheduledTasksToMYComputer.Checked Then RegFile &= Tweak(MyComputerNameSpace & "{D6277990-4C6A-11CF-8D87-00AA0060F5BF}]")
		
		'Start Menu/Taskbar
		If chkEnableCategorisedHeaderInCompileTweaksStartMenuTaskBar.Checked Then RegFile &= Tweak("; Start Menu/Taskbar")
		If chkDisableLanguageBarFromTaskbar.Checked Then RegFile &= Tweak("[-HKEY_CLASSES_ROOT\CLSID\{540D8A8B-1C3F-4E32-8132-530F6A502090}]")
		If chkDisableGroupingOfSimilarTaskbarButtons.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced]", """TaskbarGlomming""=dword:00000000")
		If chkDisableAutoHidingOfInactiveTaskbarIcons.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\Explorer]", """NoAutoTrayNotify""=dword:00000001")
		If chkSortStartMenuAndFavoritesInAlphabeticalOrder.Checked Then RegFile &= Tweak("[-HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\MenuOrder]")
		If chkDisableStartMenuPoppingUpOnFirstBoot.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\Advanced]", """StartMenuInit""=dword:00000002")
		If chkDisableHighlightingOfNewApplicationsInStartMenu.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced]", """Start_NotifyNewApps""=dword:00000000")
		If chkAddAdministrativeToolsToTheStartMenu.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced]", """StartMenuAdminTools""=""YES""")
		If chkRemoveLogoffFromStartMenu.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer]", """StartMenuLogoff""=dword:00000001")
		If chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\Explorer]", """NoSMMyPictures""=dword:00000001", """NoStartMenuMyMusic""=dword:00000001", """NoRecentDocsMenu""=dword:00000001")
		If chkRemoveFrequentlyAccessedProgramsListFromStartMenu.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer]", """NoStartMenuMFUprogramsList""=dword:00000001")
		If chkLockTheTaskBar.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced]", """TaskbarSizeMove""=dword:00000000")
		If chkRemoveUsernameFromTheStartMenu.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer]", """NoUserNameInStartMenu""=dword:00000001")
		
		'Menus
		If chkEnableCategorisedHeaderInCompileTweaksMenus.Checked Then RegFile &= Tweak("; Menus")
		If chkAddCopyToToRightClickMenu.Checked Then RegFile &= Tweak("[HKEY_CLASSES_ROOT\AllFilesystemObjects\shellex\ContextMenuHandlers\Copy To]", "@=""{C2FBB630-2971-11D1-A18C-00C04FD75D13}""")
		If chkAddMoveToToRightClickMenu.Checked Then RegFile &= Tweak("[HKEY_CLASSES_ROOT\AllFilesystemObjects\shellex\ContextMenuHandlers\Move To]", "@=""{C2FBB631-2971-11D1-A18C-00C04FD75D13}""")
		If chkRemoveNvidiaDesktopContextMenuForDigitalDisplays.Checked Then RegFile &= Tweak("[-HKEY_CLASSES_ROOT\Directory\Background\shellex\ContextMenuHandlers\NvCplDesktopContext]")
		If chkAddRegisterUnregisterToTheContextMenuFordllFiles.Checked Then RegFile &= Tweak("[HKEY_CLASSES_ROOT\dllfile\shell\Register\command]", "@=""regsvr32.exe \""%1\""""", "", "[HKEY_CLASSES_ROOT\dllfile\shell\Unregister\command]", "@=""regsvr32.exe /u \""%1\""""")
		If chkAddRegisterUnregisterToTheContextMenuForocxFiles.Checked Then RegFile &= Tweak("[HKEY_CLASSES_ROOT\ocxfile\shell\Register\command]", "@=""regsvr32.exe \""%1\""""", "", "[HKEY_CLASSES_ROOT\ocxfile\shell\Unregister\command]", "@=""regsvr32.exe /u \""%1\""""")
		If chkAddCommandPromptToRightClickMenu.Checked Then RegFile &= Tweak("[HKEY_CLASSES_ROOT\Directory\shell\Command Prompt\command]", "@=""cmd.exe /k cd \""%1\""""")
		If chkRemoveBriefcaseAndRichTextDocumentFromNewMenu.Checked Then RegFile &= Tweak("[-HKEY_CLASSES_ROOT\.bfc\ShellNew]", "[-HKEY_CLASSES_ROOT\.rtf\ShellNew]")
		If chkRemoveToolbarsFromTaskbarRightClickMenu.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer]", """NoToolbarsOnTaskbar""=dword:00000001")
		If chkAddEmptyRecycleBinToRightClickMenu.Checked Then RegFile &= Tweak("[HKEY_CLASSES_ROOT\Directory\Background\shellex\ContextMenuHandlers\EmptyRecycleBin]", "@=""{645FF040-5081-101B-9F08-00AA002F954E}""")
		
		'Applications
		If chkEnableCategorisedHeaderInCompileTweaksApps.Checked Then RegFile &= Tweak("; Applications")
		If chkDisableAdobeEULA.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Adobe\Acrobat Reader\7.0\AdobeViewer]", """EULA""=dword:00000001")
		If chkDisableAdobeAutomaticUpdates.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Adobe\Acrobat Reader\7.0\AVGeneral]", """bCheckForUpdatesAtStartup""=dword:00000000")
		If chkDisableAdobeSplashScreen.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Adobe\Acrobat Reader\7.0\AVGeneral]", """bDisplayAboutDialog""=dword:00000000")
		If chkEnableStatusBarInNotepad.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Notepad]", """StatusBar""=dword:00000001")
		If chkEnableTahomaFontInNotepad.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Notepad]", """lfFaceName""=""Tahoma""")
		If chkEnableWordWrapInNotepad.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Notepad]", """fWrap""=dword:00000001")
		If chkEnableOpeningOfnfoFilesInNotepad.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Classes\.nfo]", "@=""txtfile""")
		If chkDisableMSNMessengerLoadingWithOutlookExpress.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Outlook Express]", """Hide Messenger""=dword:00000002")
		If chkDisableMSNMessengerLoadingWithOutlook2003.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Office\11.0\Outlook\IM]", """Enabled""=dword:00000000")
		If chkEnablePlexToolsUpgradeInstallAsFullVersion.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\PLEXTOR\PlexTools Professional]", """Installed""=dword:00000001")
		If chkEnableRealCDRecordingSpeedInNero.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\ahead\Nero - Burning Rom\General]", """ShowSingleRecorderSpeed""=dword:00000001")
		If chkDisableTrayIconForTakingSurveyInOffice2k3.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Office\11.0\Common]", """QMEnable""=dword:00000000")
		If chkEnableLiveScrollingInMicrosoftWord.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Office\11.0\Word\Options]", """LiveScrolling""=""1""")
		If chkDisableEULADialogInMSPowerPointViewer2003.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Office\11.0\PPTView]", """IAgree""=dword:00000001")
		If chkRegisterWinImage.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\WinImage]", """Name""=""" & txtNameWinImage.Text & """", """Code""=""" & txtCodeWinImage.Text & """")
		If chkRegistermirc.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\mIRC\UserName]", "@=""" & txtNamemirc.Text & """", "", "[HKEY_CURRENT_USER\Software\mIRC\License]", "@=""" & txtCodemirc.Text & """")
		If chkRegisterWinISO.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\WinISO]", """Name""=""" & txtNameWinISO.Text & """", """Code""=""" & txtCodeWinISO.Text & """")
		If chkRegisterWinZIP.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Nico Mak Computing\WinZip\WinIni]", """Name""=""" & txtNameWinZIP.Text & """", """SN""=""" & txtCodeWinZIP.Text & """")
		If chkRegistercoverXP.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\coverXP]", """Name""=""" & txtNamecoverXP.Text & """", """Code""=""" & txtCodecoverXP.Text & """")
		
		'Desktop
		Const DesktopNameSpace As String = "[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\Desktop\NameSpace\"
		If chkEnableCategorisedHeaderInCompileTweaksDesktop.Checked Then RegFile &= Tweak("; Desktop")
		If chkSortMYComputerAboveMYDocumentsOnDesktop.Checked Then RegFile &= Tweak("[HKEY_CLASSES_ROOT\CLSID\{450D8FBA-AD25-11D0-98A8-0800361B1103}]", """SortOrderIndex""=dword:00000054")
		If chkDisableDesktopCleanupWizard.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\Explorer]", """NoDesktopCleanupWizard""=dword:00000001")
		If chkRemoveShotcutToInNewShorcuts.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer]", """link""=hex:00,00,00,00")
		If chkRemoveArrowsFromShortcuts.Checked Then RegFile &= Tweak("[HKEY_CLASSES_ROOT\lnkfile]", """IsShortcut""=-", "", "[HKEY_CLASSES_ROOT\piffile]", """IsShortcut""=-")
		If chkPutMYComputerShortcutOnDesktop.Checked Then RegFile &= Tweak(DesktopNameSpace & "{20D04FE0-3AEA-1069-A2D8-08002B30309D}]")
		If chkPutMYNetworkPlacesShortcutOnDesktop.Checked Then RegFile &= Tweak(DesktopNameSpace & "{208D2C60-3AEA-1069-A2D7-08002B30309D}]")
		If chkPutMYDocumentsShortcutOnDesktop.Checked Then RegFile &= Tweak(DesktopNameSpace & "{450D8FBA-AD25-11D0-98A8-0800361B1103}]")
		If chkPutPrintersShortcutOnDesktop.Checked Then RegFile &= Tweak(DesktopNameSpace & "{2227A280-3AEA-1069-A2DE-08002B30309D}]")
		If chkPutControlPanelShortcutOnDesktop.Checked Then RegFile &= Tweak(DesktopNameSpace & "{21EC2020-3AEA-1069-A2DD-08002B30309D}]")
		If chkPutScheduledTasksShortcutOnDesktop.Checked Then RegFile &= Tweak(DesktopNameSpace & "{D6277990-4C6A-11CF-8D87-00AA0060F5BF}]")
		If chkPutOutlookInboxShortcutOnDesktop.Checked Then RegFile &= Tweak(DesktopNameSpace & "{00020D75-0000-0000-C000-000000000046}]")
		If chkPutMSNShortcutOnDesktop.Checked Then RegFile &= Tweak(DesktopNameSpace & "{88667D10-10F0-11D0-8150-00AA00BF8457}]")
		If chkPutAOLShortcutOnDesktop.Checked Then RegFile &= Tweak(DesktopNameSpace & "{955B7B84-5308-419C-8ED8-0B9CA3C56985}]")
		If chkPutDialupShortcutOnDesktop.Checked Then RegFile &= Tweak(DesktopNameSpace & "{992CFFA0-F557-101A-88EC-00DD010CCC48}]")
		If chkPutMYBluetoothPlacesShortcutOnDesktop.Checked Then RegFile &= Tweak(DesktopNameSpace & "{6AF09EC9-B429-11D4-A1FB-0090960218CB}]")
		If chkShowWindowsVersionOnDesktop.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Control Panel\Desktop]", """PaintDesktopVersion""=dword:00000001")
		
		'Security
		If chkEnableCategorisedHeaderInCompileTweaksSecurity.Checked Then RegFile &= Tweak("; Security")
		If chkDisableRightClick.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\Explorer]", """NoViewContextMenu""=dword:00000001")
		If chkDisableAllAccessToControlPanel.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\Explorer]", """NoControlPanel""=dword:00000001")
		If chkDisableFolderOptions.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer]", """NoFolderOptions""=dword:00000001")
		If chkDisableInternetOptionsFromToolsMenu.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Policies\Microsoft\Internet Explorer\Restrictions]", """NoBrowserOptions""=dword:00000001")
		If chkHideScreensaverSettings.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\System]", """NoDispScrSavPage""=dword:00000001")
		If chkDisableDefaultHiddenShares.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\LanmanServer\Parameters]", """AutoShareWks""=dword:00000000")
		If chkFixDSOExploit.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings\Zones\0]", """1004""=dword:00000003")
		If chkPromptForPasswordOnResume.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Policies\Microsoft\Windows\System\Power]", """PromptPasswordOnResume""=dword:00000001")
		If chkDisableCtrlAltDel.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon]", """DisableCAD""=dword:00000001")
		If chkDisableRegistryEditingTools.Checked Then RegFile &= Tweak("[HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\System]", """DisableRegistryTools""=dword:00000001")
		If chkDisableWindowsInstaller.Checked Then RegFile &= Tweak("[HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\Windows\Installer]", """DisableMSI""=dword:00000002")
		
		Call Tabs()
		frmFile.Visible = True
		imgSaveRegFile.Visible = True
		txtfinished.Text = RegFile
	End Sub
End Class
