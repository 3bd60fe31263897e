Imports Microsoft.VisualBasic
Imports Microsoft.Win32
Imports System.Windows.Forms

Partial Friend Class frmRegTweakage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the tick on every option the method lists and nothing else. It writes no registry
    ''' values and changes no services, so tweaks that were already applied stay in effect after
    ''' this runs. Any check box added to the form must also get a line here, or it stays ticked
    ''' after a clear.
    ''' </summary>
    Public Sub ClearAll()

        'Services
        chkEnableCategorisedHeaderInCompileTweaksServicePack2.Checked = False
        ' Setting Checked to False raises CheckedChanged only on boxes that were ticked, one at a
        ' time, in the order written here. Boxes that were already clear raise nothing, so a
        ' second call in a row raises no events at all.
        chkDisablePopupForRunningFilesYouDownloadFromInternet.Checked = False
        chkDisableSecurityCenter.Checked = False
        chkDisableInformationBarPromptInInternetExplorer.Checked = False
        chkDisableAntiVirusNotifications.Checked = False
        chkDisableFirewallNotifications.Checked = False
        chkOverrideAntiVirus.Checked = False
        chkOverrideWindowsFirewall.Checked = False
        chkDisableSearchingWindowsUpdateForDrivers.Checked = False
        chkRemoveDisplayOfZoneInfomationInFileProperties.Checked = False
        chkEnableCategorisedHeaderInCompileTweaksServices.Checked = False
        chkDisableAutomaticUpdatesService.Checked = False
        chkDisableBuiltInWindowsCDBurningService.Checked = False
        chkDisableWindowsFileProtectionService.Checked = False
        chkDisableMessengerService.Checked = False
        chkDisableErrorReportingService.Checked = False
        chkDisableUPSService.Checked = False
        chkDisableRemoteDesktopService.Checked = False
        chkDisableWindowsZIPService.Checked = False
        chkDisableNVIDIADriverHelperService.Checked = False
        chkDisableFirewallService.Checked = False
        chkDisableTelnetService.Checked = False
        chkDisableWebClientService.Checked = False
        chkDisableUploadManagerService.Checked = False
        chkDisableThemesService.Checked = False
        chkDisableProtectedStorageService.Checked = False
        chkDisableFastUserSwitchingService.Checked = False
        chkDisableComputerBrowserService.Checked = False
        chkDisableAlerterService.Checked = False
        chkDisableHelpAndSupportService.Checked = False
        chkDisableTaskSchedulerService.Checked = False
        chkDisableSecondaryLogOnService.Checked = False
        chkDisablePerformanceLogsAndAlertsService.Checked = False
        chkDisableTelephonyService.Checked = False
        chkDisableWirelessZeroConfigurationService.Checked = False
        chkDisableTCPIPNetBIOSHelperService.Checked = False
        chkDisableRemoteDesktopHelpSessionManagerService.Checked = False
        chkDisableRoutingAndRemoteAccessService.Checked = False
        chkDisableClipBookService.Checked = False
        chkDisableIndexingService.Checked = False
        chkDisableRemoteRegistryService.Checked = False
        chkDisableUniversalPlugnPlayService.Checked = False
        chkDisableWindowsTimeService.Checked = False
        chkDisableSystemRestoreService.Checked = False

        'Internet Explorer
        chkEnableCategorisedHeaderInCompileTweaksIE.Checked = False
        chkDisableInternetExplorerSendInformationToTheInternetPrompt.Checked = False
        chkDisableInternetExplorerAutoCompletePrompt.Checked = False
        chkDisableInternetExplorerCookiePrivacyIconPrompt.Checked = False
        ' Both Internet Connection options are listed under the browser group here. The comment
        ' headings in this method are only labels and have no link to how the form lays the boxes
        ' out.
        chkEnableInternetConnectionFirewall.Checked = False
        chkEnableInternetConnectionSharing.Checked = False
        chkAddGovernmentAndMilitaryToAutoURLSearches.Checked = False
        ' Only the tick is reset. Any title, page, size or other value entered elsewhere on the
        ' form for these options is left as it is, and it takes effect again as soon as the box is
        ' ticked.
        chkSetTheInternetExplorerWindowTitle.Checked = False
        chkSetTheInternetExplorerHomePage.Checked = False
        chkEmptyTemporaryInternetFilesFolderWhenBrowserIsClosed.Checked = False
        chkSkipInternetConnectionWizard.Checked = False
        chkMaxInternetExplorerSimultaneousDownloadsTo10.Checked = False
        chkDisableLinksFolderInFavorites.Checked = False
        chkDisableAutoReSizeOfImages.Checked = False
        chkDisableIEScriptDebugger.Checked = False
        chkRemoveAllInternetExplorerAddOns.Checked = False
        chkEnableInternetExplorerStatusBar.Checked = False
        chkDisableInstallOnDemandSettings.Checked = False
        chkRemoveGOButtonInAddressBar.Checked = False
        chkRemoveUnderlineFromLinks.Checked = False
        chkDisableSpyingByWebsites.Checked = False
        chkEnableGoogleAsMainDefaultSearchPage.Checked = False
        chkUseSmoothScrolling.Checked = False
        chkSetHowLongHistoryIsStored.Checked = False
        chkLaunchIEBrowserInSeperateProcesses.Checked = False
        chkRemoveNortonAntivirusFromIEToolbarList.Checked = False
        chkDisableIEWindowsFromBeingReUsed.Checked = False
        chkSetInternetExplorerToFullScreen.Checked = False
        chkLockDefaultBrowser.Checked = False

        'Networking
        chkEnableCategorisedHeaderInCompileTweaksNetworking.Checked = False
        chkRemoveSignUpWithPassportWizard.Checked = False
        chkStoreMoreDNSEntries.Checked = False
        chkMaximizeNumberOfSimultaneousConnections.Checked = False
        chkEnableFasterWebPageLoading.Checked = False
        chkDisableQualityOfServiceQoS.Checked = False
        chkShowLanErrors.Checked = False
        chkIncreaseNetworkThroughput.Checked = False
        chkIncreaseRemoteProcedureCallRPCPacketSize.Checked = False
        chkSpeedUpBrowsingRemoteComputers.Checked = False
        chkMountNetDrivesFirst.Checked = False
        chkRemoveSharedDocumentsFromMyComputer.Checked = False

        'Multimedia
        chkEnableCategorisedHeaderInCompileTweaksMultimedia.Checked = False
        chkMediaPlayerEULAAutoaccept.Checked = False
        chkDisableCodecDownloadsInWMP.Checked = False
        chkEnableDVDSupportInWMP.Checked = False
        chkEnableMP3EncodingFromRightClickWhileBrowsing.Checked = False
        chkDisablePreviewOfMovieFileFormats.Checked = False
        chkSpeedUpAccessToAVIMediaFiles.Checked = False
        chkDisableMediaPlayerRightClickOptions.Checked = False
        chkShowVolumeIconInTheTaskTray.Checked = False
        chkChangeTheWMPWindowTitle.Checked = False

        'Logon Screen
        chkEnableCategorisedHeaderInCompileTweaksLogon.Checked = False
        chkShowAdministratorOnTheWelcomeScreen.Checked = False
        chkHideWelcomeScreen.Checked = False
        ' As with the other options, clearing this box does not undo an auto logon that was
        ' already written. It only stops the option from being selected for the next apply.
        chkAutoLogonToAccount.Checked = False
        ' This is a different box from chkDisableFastUserSwitchingService in the services group.
        ' Clearing one has no effect on the other, so both need their own line.
        chkDisableFastUserSwitching.Checked = False
        chkDisableUnreadMailMessageAtWelcomeScreen.Checked = False
        chkSetCustomLogonBox.Checked = False
        chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt.Checked = False
        chkSetLogonBoxBackgroundImage.Checked = False

        'Startup and Shutdown
        chkEnableCategorisedHeaderInCompileTweaksStartupShutdown.Checked = False
        chkDisableWelcomeToWindowsSplashScreen.Checked = False
        chkSpeedUpShutdown.Checked = False
        chkDisableAutomaticRestartInTheEventOfABSOD.Checked = False
        chkPrefetcherTweak.Checked = False
        chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary.Checked = False
        chkDisableGroupPolicyDuplication.Checked = False
        chkClearThePageFileAtSystemShutdown.Checked = False
        chkDisableHibernation.Checked = False
        chkPowerComputerOffAfterShutdown.Checked = False
        chkDisableNeroCheckFromStartup.Checked = False
        chkDisableMSNFromStartup.Checked = False
        chkDisableAnyDVDFromStartup.Checked = False

        'Explorer
        chkEnableCategorisedHeaderInCompileTweaksExplorer.Checked = False
        ' The hide and show options for protected system files are opposites, and both are cleared
        ' here. After a clear, neither choice is selected, so neither state is requested.
        chkHideProtectedSystemFiles.Checked = False
        chkShowProtectedSystemFiles.Checked = False
        chkShowFileExtensions.Checked = False
        chkShowExtendedFileExtensions.Checked = False
        chkDisableScreenSaver.Checked = False
        chkDisableTheBalloonTips.Checked = False
        chkDisableWindowsTourBubblePopup.Checked = False
        chkForceTheControlPanelClassicDisplayStyle.Checked = False
        chkSpeedUpOpeningOfMYComputerAndExplorer.Checked = False
        chkEnableRenamingOfRecycleBin.Checked = False
        chkDisableRecycleBinDeleteConfirmation.Checked = False
        chkEnableDetailedInfoInDeviceManager.Checked = False
        chkDisableWindowsLogoKeys.Checked = False
        chkDisableSystemBeeps.Checked = False
        chkEnableKeyboardNumLock.Checked = False
        chkDisableBrowseWebForProgramToOpenUnknownExtensions.Checked = False
        chkChangeWindowsRegisteredOwnerOrganization.Checked = False
        chkEnableOpeningOf16bitAppsInSeperateMemorySpace.Checked = False
        chkRemoveAlexaSpyware.Checked = False
        chkDisableSearchDog.Checked = False
        chkEnableWindows2000FileSortingMethod.Checked = False
        chkForcedllsToUnloadFromMemory.Checked = False
        chkDisableToggleKeysShortcut.Checked = False
        chkDisableFilterKeysShortcut.Checked = False
        chkDisableStickyKeysShortcut.Checked = False
        chkRemoveSystemFoldersBaricade.Checked = False
        chkBypassTheRecycleBin.Checked = False
        ' Only the check state is cleared. Any amount chosen for this option elsewhere on the form
        ' keeps its last value.
        chkSetSpaceRecycleBinUses.Checked = False
        chkDisableWindowsPictureAndFaxViewer.Checked = False
        chkSetPowerScheme.Checked = False
        chkSetKeyboardLayout.Checked = False
        chkEnableCPUL2Cache.Checked = False

        'My Computer
        chkEnableCategorisedHeaderInCompileTweaksMYComp.Checked = False
        chkAddControlPanel.Checked = False
        chkAddAddRemovePrograms.Checked = False
        chkAddServices.Checked = False
        chkAddDeviceManager.Checked = False
        chkAddRegistryEditor.Checked = False
        chkAddLogOff.Checked = False
        chkAddReboot.Checked = False
        chkAddShutdown.Checked = False
        chkAddMsConfigToRightClickOfMYComputer.Checked = False
        chkAddSoundAndAudioDevicesToRightClickOfMYComputer.Checked = False
        chkAddInternetPropertiesToRightClickOfMYComputer.Checked = False
        chkAddWindowsSecurityCenterToRightClickOfMYComputer.Checked = False
        chkAddWindowsFirewallToRightClickOfMYComputer.Checked = False
        chkAddPrintersAndFaxesToMYComputer.Checked = False
        chkAddRecycleBinToMYComputer.Checked = False
        chkAddNetworkConnectionsToMYComputer.Checked = False
        chkAddAdministrativeToolsToMYComputer.Checked = False
        chkAddScheduledTasksToMYComputer.Checked = False

        'Menus
        chkEnableCategorisedHeaderInCompileTweaksStartMenuTaskBar.Checked = False
        chkDisableLanguageBarFromTaskbar.Checked = False
        chkDisableGroupingOfSimilarTaskbarButtons.Checked = False
        chkDisableAutoHidingOfInactiveTaskbarIcons.Checked = False
        chkSortStartMenuAndFavoritesInAlphabeticalOrder.Checked = False
        chkDisableStartMenuPoppingUpOnFirstBoot.Checked = False
        chkDisableHighlightingOfNewApplicationsInStartMenu.Checked = False
        chkAddAdministrativeToolsToTheStartMenu.Checked = False
        chkRemoveLogoffFromStartMenu.Checked = False
        chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu.Checked = False
        chkRemoveFrequentlyAccessedProgramsListFromStartMenu.Checked = False
        chkLockTheTaskBar.Checked = False
        chkRemoveUsernameFromTheStartMenu.Checked = False
        ' This header box sits partway through the block because the block covers two groups, the
        ' start menu and taskbar options and then the context menu options. Its place in the list
        ' only decides when its change event fires relative to the others.
        chkEnableCategorisedHeaderInCompileTweaksMenus.Checked = False
        chkAddCopyToToRightClickMenu.Checked = False
        chkAddMoveToToRightClickMenu.Checked = False
        chkRemoveNvidiaDesktopContextMenuForDigitalDisplays.Checked = False
        chkAddRegisterUnregisterToTheContextMenuFordllFiles.Checked = False
        chkAddRegisterUnregisterToTheContextMenuForocxFiles.Checked = False
        chkAddCommandPromptToRightClickMenu.Checked = False
        chkRemoveBriefcaseAndRichTextDocumentFromNewMenu.Checked = False
        chkRemoveToolbarsFromTaskbarRightClickMenu.Checked = False
        chkAddEmptyRecycleBinToRightClickMenu.Checked = False

        'Apps
        chkEnableCategorisedHeaderInCompileTweaksApps.Checked = False
        chkDisableAdobeEULA.Checked = False
        chkDisableAdobeAutomaticUpdates.Checked = False
        chkDisableAdobeSplashScreen.Checked = False
        chkEnableStatusBarInNotepad.Checked = False
        chkEnableTahomaFontInNotepad.Checked = False
        chkEnableWordWrapInNotepad.Checked = False
        chkEnableOpeningOfnfoFilesInNotepad.Checked = False
        chkDisableMSNMessengerLoadingWithOutlookExpress.Checked = False
        chkDisableMSNMessengerLoadingWithOutlook2003.Checked = False
        chkEnablePlexToolsUpgradeInstallAsFullVersion.Checked = False
        chkEnableRealCDRecordingSpeedInNero.Checked = False
        chkDisableTrayIconForTakingSurveyInOffice2k3.Checked = False
        chkEnableLiveScrollingInMicrosoftWord.Checked = False
        chkDisableEULADialogInMSPowerPointViewer2003.Checked = False

        'Register
        chkRegisterWinImage.Checked = False
        chkRegistermirc.Checked = False
        chkRegisterWinISO.Checked = False
        chkRegisterWinZIP.Checked = False
        chkRegistercoverXP.Checked = False

        'Desktop
        chkEnableCategorisedHeaderInCompileTweaksDesktop.Checked = False
        chkSortMYComputerAboveMYDocumentsOnDesktop.Checked = False
        chkDisableDesktopCleanupWizard.Checked = False
        chkRemoveShotcutToInNewShorcuts.Checked = False
        chkRemoveArrowsFromShortcuts.Checked = False
        chkPutMYComputerShortcutOnDesktop.Checked = False
        chkPutMYNetworkPlacesShortcutOnDesktop.Checked = False
        chkPutMYDocumentsShortcutOnDesktop.Checked = False
        chkPutPrintersShortcutOnDesktop.Checked = False
        chkPutControlPanelShortcutOnDesktop.Checked = False
        chkPutScheduledTasksShortcutOnDesktop.Checked = False
        chkPutOutlookInboxShortcutOnDesktop.Checked = False
        chkPutMSNShortcutOnDesktop.Checked = False
        chkPutAOLShortcutOnDesktop.Checked = False
        chkPutDialupShortcutOnDesktop.Checked = False
        chkPutMYBluetoothPlacesShortcutOnDesktop.Checked = False
        chkShowWindowsVersionOnDesktop.Checked = False

        'Security
        chkEnableCategorisedHeaderInCompileTweaksSecurity.Checked = False
        chkDisableRightClick.Checked = False
        chkDisableAllAccessToControlPanel.Checked = False
        chkDisableFolderOptions.Checked = False
        chkDisableInternetOptionsFromToolsMenu.Checked = False
        chkHideScreensaverSettings.Checked = False
        chkDisableDefaultHiddenShares.Checked = False
        ' The security group ends the method. Because nothing runs after the last assignment, the
        ' method has no return value or final step that depends on the order of the lines above.
        chkFixDSOExploit.Checked = False
        chkPromptForPasswordOnResume.Checked = False
        chkDisableCtrlAltDel.Checked = False
        chkDisableRegistryEditingTools.Checked = False
        chkDisableWindowsInstaller.Checked = False
    End Sub
End Class
