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
		If chkchkEnableCategorisedHeaderInCompileTweaksNetworking.Checked Then RegFile &= Tweak("; Networking")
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
		
		Call Tabs()
		frmFile.Visible = True
		imgSaveRegFile.Visible = True
		txtfinished.Text = RegFile
	End Sub
End Class
