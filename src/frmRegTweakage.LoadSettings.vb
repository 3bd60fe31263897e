' Restores the tweak form's checkboxes, text boxes and combo boxes from a settings file the user
' picks, reading its fields one after another through a BinaryReader. Checkbox states come from
' single characters read with Read, and text and combo values come from length-prefixed strings
' read with ReadString. The file has no header, field names or markers, so the order of reads here
' is the whole file format and must match the order the file was written in, field for field. Any
' runtime error along the way jumps to one handler, which closes the file, shows a single error
' message and calls ClearAll.
Imports Microsoft.Win32
Imports System
Imports System.IO
Imports System.Drawing

Partial Friend Class frmRegTweakage
    Inherits System.Windows.Forms.Form

#Region " Load Settings "

    ''' <summary>
    ''' The form is changed in place as each field is read, not after the whole file has been read.
    ''' A failure part way through therefore leaves the earlier controls already set from the file
    ''' until the handler runs.
    ''' </summary>
    Private Sub imgLoadSettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgLoadSettings.Click
        ' Every runtime error later in this method jumps to Oops. That includes a failed open, a
        ' ReadString that meets the end of the file, and an error raised out of UnprotectPassword.
        On Error GoTo Oops
        ' Kept here so that Oops can close a file that a failed read leaves open.
        Dim fs As FileStream
        ' Only .rt03 files are listed. The extension is the only check on the file's kind, because
        ' nothing in the file's contents is checked before the reads start.
        OpenFileDialog1.Filter = "Registry Tweakage BETA 0.3 File (*.rt03)|*.rt03"
        ' Browsing starts in the folder that holds the running program.
        OpenFileDialog1.InitialDirectory = Application.StartupPath
        ' Cancelling the dialog returns before any file is read, even when the dialog still holds
        ' the name of an earlier load.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' An empty FileName skips the load.
        If OpenFileDialog1.FileName <> "" Then
            ' br is only assigned after the FileStream opens. Oops does not touch it, and closing
            ' fs there releases the file handle.
            Dim br As BinaryReader
            ' FileMode.Open raises an error when the file does not exist. Only read access is asked
            ' for, so a read-only file loads too.
            fs = New FileStream(OpenFileDialog1.FileName, FileMode.Open, FileAccess.Read)
            ' Without an encoding argument the reader uses UTF-8, and that decides how many bytes
            ' each Read below consumes. A character code below 128 takes one byte.
            br = New BinaryReader(fs)

            ' Read returns the next character's code as an Integer, and VB turns it into Boolean:
            ' 0 gives False and any other value gives True. For example, a stored character with
            ' code 1 checks the box. At the end of the stream Read returns -1 instead of raising
            ' an error, so a short file checks boxes until a ReadString needs data.
            chkEnableCategorisedHeaderInCompileTweaksServicePack2.Checked = br.Read
            chkDisablePopupForRunningFilesYouDownloadFromInternet.Checked = br.Read
            chkDisableSecurityCenter.Checked = br.Read
            chkDisableInformationBarPromptInInternetExplorer.Checked = br.Read
            chkDisableAntiVirusNotifications.Checked = br.Read
            chkDisableFirewallNotifications.Checked = br.Read
            ' Each checkbox read takes exactly one character, so a stored field one character too
            ' long or too short shifts every field after it.
            chkOverrideAntiVirus.Checked = br.Read
            chkOverrideWindowsFirewall.Checked = br.Read
            chkDisableSearchingWindowsUpdateForDrivers.Checked = br.Read
            chkRemoveDisplayOfZoneInfomationInFileProperties.Checked = br.Read
            ' The services group starts here with its own header box. Each later group is laid out
            ' the same way, with a chkEnableCategorisedHeaderInCompileTweaks box read before that
            ' group's tweaks.
            chkEnableCategorisedHeaderInCompileTweaksServices.Checked = br.Read
            chkDisableAutomaticUpdatesService.Checked = br.Read
            chkDisableBuiltInWindowsCDBurningService.Checked = br.Read
            chkDisableWindowsFileProtectionService.Checked = br.Read
            chkDisableMessengerService.Checked = br.Read
            chkDisableErrorReportingService.Checked = br.Read
            chkDisableUPSService.Checked = br.Read
            chkDisableRemoteDesktopService.Checked = br.Read
            chkDisableWindowsZIPService.Checked = br.Read
            chkDisableNVIDIADriverHelperService.Checked = br.Read
            chkDisableFirewallService.Checked = br.Read
            chkDisableTelnetService.Checked = br.Read
            chkDisableWebClientService.Checked = br.Read
            chkDisableUploadManagerService.Checked = br.Read
            chkDisableThemesService.Checked = br.Read
            chkDisableProtectedStorageService.Checked = br.Read
            chkDisableFastUserSwitchingService.Checked = br.Read
            chkDisableComputerBrowserService.Checked = br.Read
            chkDisableAlerterService.Checked = br.Read
            chkDisableHelpAndSupportService.Checked = br.Read
            chkDisableTaskSchedulerService.Checked = br.Read
            chkDisableSecondaryLogOnService.Checked = br.Read
            chkDisablePerformanceLogsAndAlertsService.Checked = br.Read
            chkDisableTelephonyService.Checked = br.Read
            chkDisableWirelessZeroConfigurationService.Checked = br.Read
            chkDisableTCPIPNetBIOSHelperService.Checked = br.Read
            chkDisableRemoteDesktopHelpSessionManagerService.Checked = br.Read
            chkDisableRoutingAndRemoteAccessService.Checked = br.Read
            chkDisableClipBookService.Checked = br.Read
            chkDisableIndexingService.Checked = br.Read
            chkDisableRemoteRegistryService.Checked = br.Read
            chkDisableUniversalPlugnPlayService.Checked = br.Read
            chkDisableWindowsTimeService.Checked = br.Read
            chkDisableSystemRestoreService.Checked = br.Read
            ' This is the Internet Explorer group's header box. Its own checkboxes and strings are
            ' mixed together in the order below.
            chkEnableCategorisedHeaderInCompileTweaksIE.Checked = br.Read
            chkDisableInternetExplorerSendInformationToTheInternetPrompt.Checked = br.Read
            chkDisableInternetExplorerAutoCompletePrompt.Checked = br.Read
            chkDisableInternetExplorerCookiePrivacyIconPrompt.Checked = br.Read
            chkEnableInternetConnectionFirewall.Checked = br.Read
            chkEnableInternetConnectionSharing.Checked = br.Read
            chkAddGovernmentAndMilitaryToAutoURLSearches.Checked = br.Read
            chkSetTheInternetExplorerWindowTitle.Checked = br.Read
            ' This is the first string in the file. ReadString reads a length stored in 7-bit
            ' chunks and then that many bytes of text. For example, a length byte of 5 followed by
            ' five ASCII bytes gives a five-character title. If an earlier field is out of step,
            ' this length is taken from the wrong bytes.
            txtIEWindowTitle.Text = br.ReadString
            chkSetTheInternetExplorerHomePage.Checked = br.Read
            ' A checkbox that enables a text value is followed directly by that value's string,
            ' here the home page. The string is read whether or not the box is checked, so the
            ' file always holds both.
            txtIEHomePage.Text = br.ReadString
            chkEmptyTemporaryInternetFilesFolderWhenBrowserIsClosed.Checked = br.Read
            chkSkipInternetConnectionWizard.Checked = br.Read
            chkMaxInternetExplorerSimultaneousDownloadsTo10.Checked = br.Read
            chkDisableLinksFolderInFavorites.Checked = br.Read
            chkDisableAutoReSizeOfImages.Checked = br.Read
            chkDisableIEScriptDebugger.Checked = br.Read
            chkRemoveAllInternetExplorerAddOns.Checked = br.Read
            chkEnableInternetExplorerStatusBar.Checked = br.Read
            chkDisableInstallOnDemandSettings.Checked = br.Read
            chkRemoveGOButtonInAddressBar.Checked = br.Read
            chkRemoveUnderlineFromLinks.Checked = br.Read
            chkDisableSpyingByWebsites.Checked = br.Read
            chkEnableGoogleAsMainDefaultSearchPage.Checked = br.Read
            chkUseSmoothScrolling.Checked = br.Read
            chkSetHowLongHistoryIsStored.Checked = br.Read
            ' The history combo box is restored through its Text property, read as a string like
            ' the text boxes.
            Combo1.Text = br.ReadString
            chkLaunchIEBrowserInSeperateProcesses.Checked = br.Read
            chkRemoveNortonAntivirusFromIEToolbarList.Checked = br.Read
            chkDisableIEWindowsFromBeingReUsed.Checked = br.Read
            chkSetInternetExplorerToFullScreen.Checked = br.Read
            chkLockDefaultBrowser.Checked = br.Read
            ' This is the networking group's header box. The group holds only checkboxes, one
            ' character each.
            chkEnableCategorisedHeaderInCompileTweaksNetworking.Checked = br.Read
            chkRemoveSignUpWithPassportWizard.Checked = br.Read
            chkStoreMoreDNSEntries.Checked = br.Read
            chkMaximizeNumberOfSimultaneousConnections.Checked = br.Read
            chkEnableFasterWebPageLoading.Checked = br.Read
            chkDisableQualityOfServiceQoS.Checked = br.Read
            chkShowLanErrors.Checked = br.Read
            chkIncreaseNetworkThroughput.Checked = br.Read
            chkIncreaseRemoteProcedureCallRPCPacketSize.Checked = br.Read
            chkSpeedUpBrowsingRemoteComputers.Checked = br.Read
            chkMountNetDrivesFirst.Checked = br.Read
            chkRemoveSharedDocumentsFromMyComputer.Checked = br.Read
            ' This is the multimedia group's header box. The window title string comes straight
            ' after its own checkbox at the end of the group.
            chkEnableCategorisedHeaderInCompileTweaksMultimedia.Checked = br.Read
            chkMediaPlayerEULAAutoaccept.Checked = br.Read
            chkDisableCodecDownloadsInWMP.Checked = br.Read
            chkEnableDVDSupportInWMP.Checked = br.Read
            chkEnableMP3EncodingFromRightClickWhileBrowsing.Checked = br.Read
            chkDisablePreviewOfMovieFileFormats.Checked = br.Read
            chkSpeedUpAccessToAVIMediaFiles.Checked = br.Read
            chkDisableMediaPlayerRightClickOptions.Checked = br.Read
            chkShowVolumeIconInTheTaskTray.Checked = br.Read
            chkChangeTheWMPWindowTitle.Checked = br.Read
            txtWMPWindowTitle.Text = br.ReadString
            ' This is the logon group's header box. Auto logon is followed by two strings, and the
            ' three path checkboxes below are each followed by one string.
            chkEnableCategorisedHeaderInCompileTweaksLogon.Checked = br.Read
            chkShowAdministratorOnTheWelcomeScreen.Checked = br.Read
            chkHideWelcomeScreen.Checked = br.Read
            chkAutoLogonToAccount.Checked = br.Read
            ' Username and password are two strings back to back. Swapping these reads would
            ' exchange the values without any error.
            txtUsername.Text = br.ReadString
            ' The password is stored encrypted for the current user; see UnprotectPassword.
            txtPassword.Text = UnprotectPassword(br.ReadString)
            ' Reading continues here only if UnprotectPassword returned, because any error it
            ' raised has already gone to Oops.
            chkDisableFastUserSwitching.Checked = br.Read
            chkDisableUnreadMailMessageAtWelcomeScreen.Checked = br.Read
            chkSetCustomLogonBox.Checked = br.Read
            ' The logon paths are restored as plain text. Nothing here checks that the files they
            ' name exist.
            txtCustomLogonBoxPath.Text = br.ReadString
            chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt.Checked = br.Read
            txtSetInfoAppearAboveNamePath.Text = br.ReadString
            chkSetLogonBoxBackgroundImage.Checked = br.Read
            txtSetLogonBoxBackgroundImagePath.Text = br.ReadString
            ' This is the startup and shutdown group's header box, followed only by checkboxes.
            chkEnableCategorisedHeaderInCompileTweaksStartupShutdown.Checked = br.Read
            chkDisableWelcomeToWindowsSplashScreen.Checked = br.Read
            chkSpeedUpShutdown.Checked = br.Read
            chkDisableAutomaticRestartInTheEventOfABSOD.Checked = br.Read
            chkPrefetcherTweak.Checked = br.Read
            chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary.Checked = br.Read
            chkDisableGroupPolicyDuplication.Checked = br.Read
            chkClearThePageFileAtSystemShutdown.Checked = br.Read
            chkDisableHibernation.Checked = br.Read
            chkPowerComputerOffAfterShutdown.Checked = br.Read
            chkDisableNeroCheckFromStartup.Checked = br.Read
            chkDisableMSNFromStartup.Checked = br.Read
            chkDisableAnyDVDFromStartup.Checked = br.Read
            ' This is the Explorer group's header box.
            chkEnableCategorisedHeaderInCompileTweaksExplorer.Checked = br.Read
            chkHideProtectedSystemFiles.Checked = br.Read
            ' The hide and show boxes for protected system files are read as two separate fields.
            ' The load does not stop both from ending up checked.
            chkShowProtectedSystemFiles.Checked = br.Read
            chkShowFileExtensions.Checked = br.Read
            chkShowExtendedFileExtensions.Checked = br.Read
            chkDisableScreenSaver.Checked = br.Read
            chkDisableTheBalloonTips.Checked = br.Read
            chkDisableWindowsTourBubblePopup.Checked = br.Read
            chkForceTheControlPanelClassicDisplayStyle.Checked = br.Read
            chkSpeedUpOpeningOfMYComputerAndExplorer.Checked = br.Read
            chkEnableRenamingOfRecycleBin.Checked = br.Read
            chkDisableRecycleBinDeleteConfirmation.Checked = br.Read
            chkEnableDetailedInfoInDeviceManager.Checked = br.Read
            chkDisableWindowsLogoKeys.Checked = br.Read
            chkDisableSystemBeeps.Checked = br.Read
            chkEnableKeyboardNumLock.Checked = br.Read
            chkDisableBrowseWebForProgramToOpenUnknownExtensions.Checked = br.Read
            chkChangeWindowsRegisteredOwnerOrganization.Checked = br.Read
            ' Owner and organisation share one checkbox, so two strings follow it: owner first,
            ' then organisation.
            txtRegisteredOwner.Text = br.ReadString
            txtRegisteredOrganization.Text = br.ReadString
            chkEnableOpeningOf16bitAppsInSeperateMemorySpace.Checked = br.Read
            chkRemoveAlexaSpyware.Checked = br.Read
            chkDisableSearchDog.Checked = br.Read
            chkEnableWindows2000FileSortingMethod.Checked = br.Read
            chkForcedllsToUnloadFromMemory.Checked = br.Read
            chkDisableToggleKeysShortcut.Checked = br.Read
            chkDisableFilterKeysShortcut.Checked = br.Read
            chkDisableStickyKeysShortcut.Checked = br.Read
            chkRemoveSystemFoldersBaricade.Checked = br.Read
            chkBypassTheRecycleBin.Checked = br.Read
            chkSetSpaceRecycleBinUses.Checked = br.Read
            ' The recycle bin space value is read as a string into the combo's Text, not as a
            ' number.
            Combo2.Text = br.ReadString
            chkDisableWindowsPictureAndFaxViewer.Checked = br.Read
            chkSetPowerScheme.Checked = br.Read
            ' The power scheme, keyboard layout and L2 cache settings each pair a checkbox with
            ' the string for its combo box.
            PowerComboBox.Text = br.ReadString
            chkSetKeyboardLayout.Checked = br.Read
            KeyboardCombo.Text = br.ReadString
            chkEnableCPUL2Cache.Checked = br.Read
            L2CacheCombo.Text = br.ReadString
            ' This is the My Computer group's header box, followed only by checkboxes.
            chkEnableCategorisedHeaderInCompileTweaksMYComp.Checked = br.Read
            chkAddControlPanel.Checked = br.Read
            chkAddAddRemovePrograms.Checked = br.Read
            chkAddServices.Checked = br.Read
            chkAddDeviceManager.Checked = br.Read
            chkAddRegistryEditor.Checked = br.Read
            chkAddLogOff.Checked = br.Read
            chkAddReboot.Checked = br.Read
            chkAddShutdown.Checked = br.Read
            chkAddMsConfigToRightClickOfMYComputer.Checked = br.Read
            chkAddSoundAndAudioDevicesToRightClickOfMYComputer.Checked = br.Read
            chkAddInternetPropertiesToRightClickOfMYComputer.Checked = br.Read
            chkAddWindowsSecurityCenterToRightClickOfMYComputer.Checked = br.Read
            chkAddWindowsFirewallToRightClickOfMYComputer.Checked = br.Read
            chkAddPrintersAndFaxesToMYComputer.Checked = br.Read
            chkAddRecycleBinToMYComputer.Checked = br.Read
            chkAddNetworkConnectionsToMYComputer.Checked = br.Read
            chkAddAdministrativeToolsToMYComputer.Checked = br.Read
            chkAddScheduledTasksToMYComputer.Checked = br.Read
            ' This is the start menu and taskbar group's header box.
            chkEnableCategorisedHeaderInCompileTweaksStartMenuTaskBar.Checked = br.Read
            chkDisableLanguageBarFromTaskbar.Checked = br.Read
            chkDisableGroupingOfSimilarTaskbarButtons.Checked = br.Read
            chkDisableAutoHidingOfInactiveTaskbarIcons.Checked = br.Read
            chkSortStartMenuAndFavoritesInAlphabeticalOrder.Checked = br.Read
            chkDisableStartMenuPoppingUpOnFirstBoot.Checked = br.Read
            chkDisableHighlightingOfNewApplicationsInStartMenu.Checked = br.Read
            chkAddAdministrativeToolsToTheStartMenu.Checked = br.Read
            chkRemoveLogoffFromStartMenu.Checked = br.Read
            chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu.Checked = br.Read
            chkRemoveFrequentlyAccessedProgramsListFromStartMenu.Checked = br.Read
            chkLockTheTaskBar.Checked = br.Read
            chkRemoveUsernameFromTheStartMenu.Checked = br.Read
            ' This is the menus group's header box.
            chkEnableCategorisedHeaderInCompileTweaksMenus.Checked = br.Read
            chkAddCopyToToRightClickMenu.Checked = br.Read
            chkAddMoveToToRightClickMenu.Checked = br.Read
            chkRemoveNvidiaDesktopContextMenuForDigitalDisplays.Checked = br.Read
            chkAddRegisterUnregisterToTheContextMenuFordllFiles.Checked = br.Read
            chkAddRegisterUnregisterToTheContextMenuForocxFiles.Checked = br.Read
            chkAddCommandPromptToRightClickMenu.Checked = br.Read
            chkRemoveBriefcaseAndRichTextDocumentFromNewMenu.Checked = br.Read
            chkRemoveToolbarsFromTaskbarRightClickMenu.Checked = br.Read
            chkAddEmptyRecycleBinToRightClickMenu.Checked = br.Read
            ' This is the applications group's header box. Its last five entries each carry two
            ' strings.
            chkEnableCategorisedHeaderInCompileTweaksApps.Checked = br.Read
            chkDisableAdobeEULA.Checked = br.Read
            chkDisableAdobeAutomaticUpdates.Checked = br.Read
            chkDisableAdobeSplashScreen.Checked = br.Read
            chkEnableStatusBarInNotepad.Checked = br.Read
            chkEnableTahomaFontInNotepad.Checked = br.Read
            chkEnableWordWrapInNotepad.Checked = br.Read
            chkEnableOpeningOfnfoFilesInNotepad.Checked = br.Read
            chkDisableMSNMessengerLoadingWithOutlookExpress.Checked = br.Read
            chkDisableMSNMessengerLoadingWithOutlook2003.Checked = br.Read
            chkEnablePlexToolsUpgradeInstallAsFullVersion.Checked = br.Read
            chkEnableRealCDRecordingSpeedInNero.Checked = br.Read
            chkDisableTrayIconForTakingSurveyInOffice2k3.Checked = br.Read
            chkEnableLiveScrollingInMicrosoftWord.Checked = br.Read
            chkDisableEULADialogInMSPowerPointViewer2003.Checked = br.Read
            ' Each registration entry is a checkbox followed by two strings, name first and then
            ' code. The same three-field pattern repeats for all five entries.
            chkRegisterWinImage.Checked = br.Read
            txtNameWinImage.Text = br.ReadString
            txtCodeWinImage.Text = br.ReadString
            chkRegistermirc.Checked = br.Read
            txtNamemirc.Text = br.ReadString
            txtCodemirc.Text = br.ReadString
            chkRegisterWinISO.Checked = br.Read
            txtNameWinISO.Text = br.ReadString
            txtCodeWinISO.Text = br.ReadString
            chkRegisterWinZIP.Checked = br.Read
            txtNameWinZIP.Text = br.ReadString
            txtCodeWinZIP.Text = br.ReadString
            chkRegistercoverXP.Checked = br.Read
            txtNamecoverXP.Text = br.ReadString
            txtCodecoverXP.Text = br.ReadString
            ' This is the desktop group's header box, followed only by checkboxes.
            chkEnableCategorisedHeaderInCompileTweaksDesktop.Checked = br.Read
            chkSortMYComputerAboveMYDocumentsOnDesktop.Checked = br.Read
            chkDisableDesktopCleanupWizard.Checked = br.Read
            chkRemoveShotcutToInNewShorcuts.Checked = br.Read
            chkRemoveArrowsFromShortcuts.Checked = br.Read
            chkPutMYComputerShortcutOnDesktop.Checked = br.Read
            chkPutMYNetworkPlacesShortcutOnDesktop.Checked = br.Read
            chkPutMYDocumentsShortcutOnDesktop.Checked = br.Read
            chkPutPrintersShortcutOnDesktop.Checked = br.Read
            chkPutControlPanelShortcutOnDesktop.Checked = br.Read
            chkPutScheduledTasksShortcutOnDesktop.Checked = br.Read
            chkPutOutlookInboxShortcutOnDesktop.Checked = br.Read
            chkPutMSNShortcutOnDesktop.Checked = br.Read
            chkPutAOLShortcutOnDesktop.Checked = br.Read
            chkPutDialupShortcutOnDesktop.Checked = br.Read
            chkPutMYBluetoothPlacesShortcutOnDesktop.Checked = br.Read
            chkShowWindowsVersionOnDesktop.Checked = br.Read
            ' This is the security group's header box. Its checkboxes are the last fields in the
            ' file.
            chkEnableCategorisedHeaderInCompileTweaksSecurity.Checked = br.Read
            chkDisableRightClick.Checked = br.Read
            chkDisableAllAccessToControlPanel.Checked = br.Read
            chkDisableFolderOptions.Checked = br.Read
            chkDisableInternetOptionsFromToolsMenu.Checked = br.Read
            chkHideScreensaverSettings.Checked = br.Read
            chkDisableDefaultHiddenShares.Checked = br.Read
            chkFixDSOExploit.Checked = br.Read
            chkPromptForPasswordOnResume.Checked = br.Read
            chkDisableCtrlAltDel.Checked = br.Read
            chkDisableRegistryEditingTools.Checked = br.Read
            ' This is the last field read. Any bytes left after it are ignored, so a file with
            ' extra data at the end still loads without error.
            chkDisableWindowsInstaller.Checked = br.Read
            ' By default, closing the reader also closes the FileStream under it. Calling Close
            ' again on fs then has no further effect.
            br.Close()
            fs.Close()
        End If
        ' The method leaves here so that a successful load does not fall through into the handler
        ' and show the error message.
        Exit Sub
Oops:
        '----error handler
        If fs IsNot Nothing Then fs.Close()
        ' One message covers every failure: a missing or locked file, a file that ends too early,
        ' or a string length read from the wrong bytes. It does not say which field failed.
        MsgBox("Invalid File", MsgBoxStyle.Critical, "Error")
        ' ClearAll runs after every failure, even one that comes after many controls were already
        ' set from the file. There is no Resume, so the handler ends the method here.
        ClearAll()
    End Sub
#End Region

End Class
