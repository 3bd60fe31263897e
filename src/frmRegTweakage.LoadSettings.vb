Imports Microsoft.Win32
Imports System
Imports System.IO
Imports System.Drawing

Partial Friend Class frmRegTweakage
    Inherits System.Windows.Forms.Form

#Region " Load Settings "

    ''' <summary>
    ''' Restores every form option from a settings file in one fixed sequence. The format has no
    ''' names, tags or count, so this sequence must match the writer's field for field. Inserting,
    ''' removing or reordering any line shifts every value after it.
    ''' </summary>
    Private Sub imgLoadSettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgLoadSettings.Click
        ' Any runtime error from here on jumps to Oops and is never rethrown. That includes a
        ' missing file, a failed open and a short read.
        On Error GoTo Oops
        ' Kept here so that Oops can close a file that a failed read leaves open.
        Dim fs As FileStream
        ' Only files with the .rt03 extension are listed by default.
        OpenFileDialog1.Filter = "Registry Tweakage BETA 0.3 File (*.rt03)|*.rt03"
        OpenFileDialog1.InitialDirectory = Application.StartupPath
        ' Cancelling the dialog returns before any file is read, even when the dialog still holds
        ' the name of an earlier load.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' An empty FileName skips the load.
        If OpenFileDialog1.FileName <> "" Then
            Dim bw As BinaryReader
            ' FileMode.Open raises an error when the file does not exist. Only read access is asked
            ' for, so a read-only file loads too.
            fs = New FileStream(OpenFileDialog1.FileName, FileMode.Open, FileAccess.Read)
            bw = New BinaryReader(fs)

            ' Each checkbox takes one character from Read, which returns an Integer that converts
            ' to Boolean. A byte of 0x00 gives 0 and unchecks; 0x01 gives 1 and checks. Read
            ' decodes UTF-8 by default, so a byte of 0x80 or above can pull the following bytes
            ' into the same character and shift every later field. At end of stream Read returns
            ' -1, which also converts to True instead of raising an error.
            chkEnableCategorisedHeaderInCompileTweaksServicePack2.Checked = bw.Read
            chkDisablePopupForRunningFilesYouDownloadFromInternet.Checked = bw.Read
            chkDisableSecurityCenter.Checked = bw.Read
            chkDisableInformationBarPromptInInternetExplorer.Checked = bw.Read
            chkDisableAntiVirusNotifications.Checked = bw.Read
            chkDisableFirewallNotifications.Checked = bw.Read
            chkOverrideAntiVirus.Checked = bw.Read
            chkOverrideWindowsFirewall.Checked = bw.Read
            chkDisableSearchingWindowsUpdateForDrivers.Checked = bw.Read
            chkRemoveDisplayOfZoneInfomationInFileProperties.Checked = bw.Read
            chkEnableCategorisedHeaderInCompileTweaksServices.Checked = bw.Read
            chkDisableAutomaticUpdatesService.Checked = bw.Read
            chkDisableBuiltInWindowsCDBurningService.Checked = bw.Read
            chkDisableWindowsFileProtectionService.Checked = bw.Read
            chkDisableMessengerService.Checked = bw.Read
            chkDisableErrorReportingService.Checked = bw.Read
            chkDisableUPSService.Checked = bw.Read
            chkDisableRemoteDesktopService.Checked = bw.Read
            chkDisableWindowsZIPService.Checked = bw.Read
            chkDisableNVIDIADriverHelperService.Checked = bw.Read
            chkDisableFirewallService.Checked = bw.Read
            chkDisableTelnetService.Checked = bw.Read
            chkDisableWebClientService.Checked = bw.Read
            chkDisableUploadManagerService.Checked = bw.Read
            chkDisableThemesService.Checked = bw.Read
            chkDisableProtectedStorageService.Checked = bw.Read
            chkDisableFastUserSwitchingService.Checked = bw.Read
            chkDisableComputerBrowserService.Checked = bw.Read
            chkDisableAlerterService.Checked = bw.Read
            chkDisableHelpAndSupportService.Checked = bw.Read
            chkDisableTaskSchedulerService.Checked = bw.Read
            chkDisableSecondaryLogOnService.Checked = bw.Read
            chkDisablePerformanceLogsAndAlertsService.Checked = bw.Read
            chkDisableTelephonyService.Checked = bw.Read
            chkDisableWirelessZeroConfigurationService.Checked = bw.Read
            chkDisableTCPIPNetBIOSHelperService.Checked = bw.Read
            chkDisableRemoteDesktopHelpSessionManagerService.Checked = bw.Read
            chkDisableRoutingAndRemoteAccessService.Checked = bw.Read
            chkDisableClipBookService.Checked = bw.Read
            chkDisableIndexingService.Checked = bw.Read
            chkDisableRemoteRegistryService.Checked = bw.Read
            chkDisableUniversalPlugnPlayService.Checked = bw.Read
            chkDisableWindowsTimeService.Checked = bw.Read
            chkDisableSystemRestoreService.Checked = bw.Read
            chkEnableCategorisedHeaderInCompileTweaksIE.Checked = bw.Read
            chkDisableInternetExplorerSendInformationToTheInternetPrompt.Checked = bw.Read
            chkDisableInternetExplorerAutoCompletePrompt.Checked = bw.Read
            chkDisableInternetExplorerCookiePrivacyIconPrompt.Checked = bw.Read
            chkEnableInternetConnectionFirewall.Checked = bw.Read
            chkEnableInternetConnectionSharing.Checked = bw.Read
            chkAddGovernmentAndMilitaryToAutoURLSearches.Checked = bw.Read
            chkSetTheInternetExplorerWindowTitle.Checked = bw.Read
            ' Text fields are length-prefixed strings read by ReadString, so "abc" is stored as 03
            ' 61 62 63. Unlike Read, ReadString raises an error at end of stream. A truncated file
            ' is only caught when it stops before one of these strings.
            txtIEWindowTitle.Text = bw.ReadString
            chkSetTheInternetExplorerHomePage.Checked = bw.Read
            txtIEHomePage.Text = bw.ReadString
            chkEmptyTemporaryInternetFilesFolderWhenBrowserIsClosed.Checked = bw.Read
            chkSkipInternetConnectionWizard.Checked = bw.Read
            chkMaxInternetExplorerSimultaneousDownloadsTo10.Checked = bw.Read
            chkDisableLinksFolderInFavorites.Checked = bw.Read
            chkDisableAutoReSizeOfImages.Checked = bw.Read
            chkDisableIEScriptDebugger.Checked = bw.Read
            chkRemoveAllInternetExplorerAddOns.Checked = bw.Read
            chkEnableInternetExplorerStatusBar.Checked = bw.Read
            chkDisableInstallOnDemandSettings.Checked = bw.Read
            chkRemoveGOButtonInAddressBar.Checked = bw.Read
            chkRemoveUnderlineFromLinks.Checked = bw.Read
            chkDisableSpyingByWebsites.Checked = bw.Read
            chkEnableGoogleAsMainDefaultSearchPage.Checked = bw.Read
            chkUseSmoothScrolling.Checked = bw.Read
            chkSetHowLongHistoryIsStored.Checked = bw.Read
            ' The combo box text is a length-prefixed string as well, so it consumes a prefix and
            ' its characters, not a single character.
            Combo1.Text = bw.ReadString
            chkLaunchIEBrowserInSeperateProcesses.Checked = bw.Read
            chkRemoveNortonAntivirusFromIEToolbarList.Checked = bw.Read
            chkDisableIEWindowsFromBeingReUsed.Checked = bw.Read
            chkSetInternetExplorerToFullScreen.Checked = bw.Read
            chkLockDefaultBrowser.Checked = bw.Read
            chkchkEnableCategorisedHeaderInCompileTweaksNetworking.Checked = bw.Read
            chkRemoveSignUpWithPassportWizard.Checked = bw.Read
            chkStoreMoreDNSEntries.Checked = bw.Read
            chkMaximizeNumberOfSimultaneousConnections.Checked = bw.Read
            chkEnableFasterWebPageLoading.Checked = bw.Read
            chkDisableQualityOfServiceQoS.Checked = bw.Read
            chkShowLanErrors.Checked = bw.Read
            chkIncreaseNetworkThroughput.Checked = bw.Read
            chkIncreaseRemoteProcedureCallRPCPacketSize.Checked = bw.Read
            chkSpeedUpBrowsingRemoteComputers.Checked = bw.Read
            chkMountNetDrivesFirst.Checked = bw.Read
            chkRemoveSharedDocumentsFromMyComputer.Checked = bw.Read
            chkEnableCategorisedHeaderInCompileTweaksMultimedia.Checked = bw.Read
            chkMediaPlayerEULAAutoaccept.Checked = bw.Read
            chkDisableCodecDownloadsInWMP.Checked = bw.Read
            chkEnableDVDSupportInWMP.Checked = bw.Read
            chkEnableMP3EncodingFromRightClickWhileBrowsing.Checked = bw.Read
            chkDisablePreviewOfMovieFileFormats.Checked = bw.Read
            chkSpeedUpAccessToAVIMediaFiles.Checked = bw.Read
            chkDisableMediaPlayerRightClickOptions.Checked = bw.Read
            chkShowVolumeIconInTheTaskTray.Checked = bw.Read
            chkChangeTheWMPWindowTitle.Checked = bw.Read
            txtWMPWindowTitle.Text = bw.ReadString
            chkEnableCategorisedHeaderInCompileTweaksLogon.Checked = bw.Read
            chkShowAdministratorOnTheWelcomeScreen.Checked = bw.Read
            chkHideWelcomeScreen.Checked = bw.Read
            chkAutoLogonToAccount.Checked = bw.Read
            ' Username and password are two strings back to back. Swapping these reads would
            ' exchange the values without any error.
            txtUsername.Text = bw.ReadString
            ' The password is stored encrypted for the current user; see UnprotectPassword.
            txtPassword.Text = UnprotectPassword(bw.ReadString)
            chkDisableFastUserSwitching.Checked = bw.Read
            chkDisableUnreadMailMessageAtWelcomeScreen.Checked = bw.Read
            chkSetCustomLogonBox.Checked = bw.Read
            txtCustomLogonBoxPath.Text = bw.ReadString
            chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt.Checked = bw.Read
            txtSetInfoAppearAboveNamePath.Text = bw.ReadString
            chkSetLogonBoxBackgroundImage.Checked = bw.Read
            txtSetLogonBoxBackgroundImagePath.Text = bw.ReadString
            chkEnableCategorisedHeaderInCompileTweaksStartupShutdown.Checked = bw.Read
            chkDisableWelcomeToWindowsSplashScreen.Checked = bw.Read
            chkSpeedUpShutdown.Checked = bw.Read
            chkDisableAutomaticRestartInTheEventOfABSOD.Checked = bw.Read
            chkPrefetcherTweak.Checked = bw.Read
            chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary.Checked = bw.Read
            chkDisableGroupPolicyDuplication.Checked = bw.Read
            chkClearThePageFileAtSystemShutdown.Checked = bw.Read
            chkDisableHibernation.Checked = bw.Read
            chkPowerComputerOffAfterShutdown.Checked = bw.Read
            chkDisableNeroCheckFromStartup.Checked = bw.Read
            chkDisableMSNFromStartup.Checked = bw.Read
            chkDisableAnyDVDFromStartup.Checked = bw.Read
            chkchkEnableCategorisedHeaderInCompileTweaksExplorer.Checked = bw.Read
            chkHideProtectedSystemFiles.Checked = bw.Read
            chkShowProtectedSystemFiles.Checked = bw.Read
            chkShowFileExtensions.Checked = bw.Read
            chkShowExtendedFileExtensions.Checked = bw.Read
            chkDisableScreenSaver.Checked = bw.Read
            chkDisableTheBalloonTips.Checked = bw.Read
            chkDisableWindowsTourBubblePopup.Checked = bw.Read
            chkForceTheControlPanelClassicDisplayStyle.Checked = bw.Read
            chkSpeedUpOpeningOfMYComputerAndExplorer.Checked = bw.Read
            chkEnableRenamingOfRecycleBin.Checked = bw.Read
            chkDisableRecycleBinDeleteConfirmation.Checked = bw.Read
            chkEnableDetailedInfoInDeviceManager.Checked = bw.Read
            chkDisableWindowsLogoKeys.Checked = bw.Read
            chkDisableSystemBeeps.Checked = bw.Read
            chkEnableKeyboardNumLock.Checked = bw.Read
            chkDisableBrowseWebForProgramToOpenUnknownExtensions.Checked = bw.Read
            chkChangeWindowsRegisteredOwnerOrganization.Checked = bw.Read
            txtRegisteredOwner.Text = bw.ReadString
            txtRegisteredOrganization.Text = bw.ReadString
            chkEnableOpeningOf16bitAppsInSeperateMemorySpace.Checked = bw.Read
            chkRemoveAlexaSpyware.Checked = bw.Read
            chkDisableSearchDog.Checked = bw.Read
            chkEnableWindows2000FileSortingMethod.Checked = bw.Read
            chkForcedllsToUnloadFromMemory.Checked = bw.Read
            chkDisableToggleKeysShortcut.Checked = bw.Read
            chkDisableFilterKeysShortcut.Checked = bw.Read
            chkDisableStickyKeysShortcut.Checked = bw.Read
            chkRemoveSystemFoldersBaricade.Checked = bw.Read
            chkBypassTheRecycleBin.Checked = bw.Read
            chkSetSpaceRecycleBinUses.Checked = bw.Read
            Combo2.Text = bw.ReadString
            chkDisableWindowsPictureAndFaxViewer.Checked = bw.Read
            chkSetPowerScheme.Checked = bw.Read
            PowerComboBox.Text = bw.ReadString
            chkSetKeyboardLayout.Checked = bw.Read
            KeyboardCombo.Text = bw.ReadString
            chkEnableCPUL2Cache.Checked = bw.Read
            L2CacheCombo.Text = bw.ReadString
            chkEnableCategorisedHeaderInCompileTweaksMYComp.Checked = bw.Read
            chkAddControlPanel.Checked = bw.Read
            chkAddAddRemovePrograms.Checked = bw.Read
            chkAddServices.Checked = bw.Read
            chkAddDeviceManager.Checked = bw.Read
            chkAddRegistryEditor.Checked = bw.Read
            chkAddLogOff.Checked = bw.Read
            chkAddReboot.Checked = bw.Read
            chkAddShutdown.Checked = bw.Read
            chkAddMsConfigToRightClickOfMYComputer.Checked = bw.Read
            chkAddSoundAndAudioDevicesToRightClickOfMYComputer.Checked = bw.Read
            chkAddInternetPropertiesToRightClickOfMYComputer.Checked = bw.Read
            chkAddWindowsSecurityCenterToRightClickOfMYComputer.Checked = bw.Read
            chkAddWindowsFirewallToRightClickOfMYComputer.Checked = bw.Read
            chkAddPrintersAndFaxesToMYComputer.Checked = bw.Read
            chkAddRecycleBinToMYComputer.Checked = bw.Read
            chkAddNetworkConnectionsToMYComputer.Checked = bw.Read
            chkAddAdministrativeToolsToMYComputer.Checked = bw.Read
            chkAddScheduledTasksToMYComputer.Checked = bw.Read
            chkEnableCategorisedHeaderInCompileTweaksStartMenuTaskBar.Checked = bw.Read
            chkDisableLanguageBarFromTaskbar.Checked = bw.Read
            chkDisableGroupingOfSimilarTaskbarButtons.Checked = bw.Read
            chkDisableAutoHidingOfInactiveTaskbarIcons.Checked = bw.Read
            chkSortStartMenuAndFavoritesInAlphabeticalOrder.Checked = bw.Read
            chkDisableStartMenuPoppingUpOnFirstBoot.Checked = bw.Read
            chkDisableHighlightingOfNewApplicationsInStartMenu.Checked = bw.Read
            chkAddAdministrativeToolsToTheStartMenu.Checked = bw.Read
            chkRemoveLogoffFromStartMenu.Checked = bw.Read
            chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu.Checked = bw.Read
            chkRemoveFrequentlyAccessedProgramsListFromStartMenu.Checked = bw.Read
            chkLockTheTaskBar.Checked = bw.Read
            chkRemoveUsernameFromTheStartMenu.Checked = bw.Read
            chkEnableCategorisedHeaderInCompileTweaksMenus.Checked = bw.Read
            chkAddCopyToToRightClickMenu.Checked = bw.Read
            chkAddMoveToToRightClickMenu.Checked = bw.Read
            chkRemoveNvidiaDesktopContextMenuForDigitalDisplays.Checked = bw.Read
            chkAddRegisterUnregisterToTheContextMenuFordllFiles.Checked = bw.Read
            chkAddRegisterUnregisterToTheContextMenuForocxFiles.Checked = bw.Read
            chkAddCommandPromptToRightClickMenu.Checked = bw.Read
            chkRemoveBriefcaseAndRichTextDocumentFromNewMenu.Checked = bw.Read
            chkRemoveToolbarsFromTaskbarRightClickMenu.Checked = bw.Read
            chkAddEmptyRecycleBinToRightClickMenu.Checked = bw.Read
            chkEnableCategorisedHeaderInCompileTweaksApps.Checked = bw.Read
            chkDisableAdobeEULA.Checked = bw.Read
            chkDisableAdobeAutomaticUpdates.Checked = bw.Read
            chkDisableAdobeSplashScreen.Checked = bw.Read
            chkEnableStatusBarInNotepad.Checked = bw.Read
            chkEnableTahomaFontInNotepad.Checked = bw.Read
            chkEnableWordWrapInNotepad.Checked = bw.Read
            chkEnableOpeningOfnfoFilesInNotepad.Checked = bw.Read
            chkDisableMSNMessengerLoadingWithOutlookExpress.Checked = bw.Read
            chkDisableMSNMessengerLoadingWithOutlook2003.Checked = bw.Read
            chkEnablePlexToolsUpgradeInstallAsFullVersion.Checked = bw.Read
            chkEnableRealCDRecordingSpeedInNero.Checked = bw.Read
            chkDisableTrayIconForTakingSurveyInOffice2k3.Checked = bw.Read
            chkEnableLiveScrollingInMicrosoftWord.Checked = bw.Read
            chkDisableEULADialogInMSPowerPointViewer2003.Checked = bw.Read
            chkRegisterWinImage.Checked = bw.Read
            ' Each registration entry is one checkbox followed by two strings, name first and code
            ' second.
            txtNameWinImage.Text = bw.ReadString
            txtCodeWinImage.Text = bw.ReadString
            chkRegistermirc.Checked = bw.Read
            txtNamemirc.Text = bw.ReadString
            txtCodemirc.Text = bw.ReadString
            chkRegisterWinISO.Checked = bw.Read
            txtNameWinISO.Text = bw.ReadString
            txtCodeWinISO.Text = bw.ReadString
            chkRegisterWinZIP.Checked = bw.Read
            txtNameWinZIP.Text = bw.ReadString
            txtCodeWinZIP.Text = bw.ReadString
            chkRegistercoverXP.Checked = bw.Read
            txtNamecoverXP.Text = bw.ReadString
            txtCodecoverXP.Text = bw.ReadString
            ' No string is read from here on. A file that ends anywhere in this last run loads
            ' without error, and every remaining checkbox gets True from the -1 that Read returns.
            chkEnableCategorisedHeaderInCompileTweaksDesktop.Checked = bw.Read
            chkSortMYComputerAboveMYDocumentsOnDesktop.Checked = bw.Read
            chkDisableDesktopCleanupWizard.Checked = bw.Read
            chkRemoveShotcutToInNewShorcuts.Checked = bw.Read
            chkRemoveArrowsFromShortcuts.Checked = bw.Read
            chkPutMYComputerShortcutOnDesktop.Checked = bw.Read
            chkPutMYNetworkPlacesShortcutOnDesktop.Checked = bw.Read
            chkPutMYDocumentsShortcutOnDesktop.Checked = bw.Read
            chkPutPrintersShortcutOnDesktop.Checked = bw.Read
            chkPutControlPanelShortcutOnDesktop.Checked = bw.Read
            chkPutScheduledTasksShortcutOnDesktop.Checked = bw.Read
            chkPutOutlookInboxShortcutOnDesktop.Checked = bw.Read
            chkPutMSNShortcutOnDesktop.Checked = bw.Read
            chkPutAOLShortcutOnDesktop.Checked = bw.Read
            chkPutDialupShortcutOnDesktop.Checked = bw.Read
            chkPutMYBluetoothPlacesShortcutOnDesktop.Checked = bw.Read
            chkShowWindowsVersionOnDesktop.Checked = bw.Read
            chkEnableCategorisedHeaderInCompileTweaksSecurity.Checked = bw.Read
            chkDisableRightClick.Checked = bw.Read
            chkDisableAllAccessToControlPanel.Checked = bw.Read
            chkDisableFolderOptions.Checked = bw.Read
            chkDisableInternetOptionsFromToolsMenu.Checked = bw.Read
            chkHideScreensaverSettings.Checked = bw.Read
            chkDisableDefaultHiddenShares.Checked = bw.Read
            chkFixDSOExploit.Checked = bw.Read
            chkPromptForPasswordOnResume.Checked = bw.Read
            chkDisableCtrlAltDel.Checked = bw.Read
            chkDisableRegistryEditingTools.Checked = bw.Read
            chkDisableWindowsInstaller.Checked = bw.Read
            ' Bytes after the last field are never read, so a longer file loads without complaint.
            bw.Close()
            fs.Close()
        End If
        Exit Sub
Oops:
        '----error handler
        If fs IsNot Nothing Then fs.Close()
        MsgBox("Invalid File", MsgBoxStyle.Critical, "Error")
        ' Controls assigned before the failing read already hold values from the file by the time
        ' ClearAll runs.
        ClearAll()
    End Sub
#End Region

End Class
