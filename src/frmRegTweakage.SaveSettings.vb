Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32
Imports System.IO.File
Imports System.Drawing.Image
Imports System.IO.BinaryReader
Imports System.IO.BinaryWriter
Imports System.IO.Stream
Imports System.IO.FileStream

Partial Friend Class frmRegTweakage
	Inherits System.Windows.Forms.Form
	
	Private Sub imgSaveSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgSaveSettings.Click
        ' The filter makes the dialog offer only the .rt03 extension, and a name typed without an
        ' extension gets .rt03 added to it.
        SaveFileDialog2.Filter = "Registry Tweakage BETA 0.3 File (*.rt03)|*.rt03"
        SaveFileDialog2.InitialDirectory = Application.StartupPath
        ' Cancelling the dialog returns before any stream is opened, so an existing file is never
        ' touched.
        If SaveFileDialog2.ShowDialog() <> DialogResult.OK Then
            
            Exit Sub
        
        End If
        
        ' This guard keeps an empty name from reaching the FileStream constructor, which does not
        ' accept an empty path.
        If SaveFileDialog2.FileName = "" Then
            
            Exit Sub
        
        End If

        Dim fs As System.IO.FileStream
        Dim bw As System.IO.BinaryWriter
        ' FileMode.Create truncates an existing file, so saving fewer bytes than before leaves no
        ' stale data from the old save at the end.
        fs = New System.IO.FileStream(SaveFileDialog2.FileName, System.IO.FileMode.Create)
        ' The file has no header, no version and no field names. Each value is identified only by
        ' its position and type, in the order written below, numbered 0 to 265 in the trailing
        ' comments (266 values in all). Any loader must read the values back in this exact order
        ' with matching calls. A control added in the middle shifts every later position, so new
        ' values belong after 265.
        bw = New System.IO.BinaryWriter(fs)

        'Service Pack 2
        bw.Write(chkEnableCategorisedHeaderInCompileTweaksServicePack2.Checked) '0
        ' A Boolean takes one byte, 0 for unchecked and 1 for checked. Ten checkboxes therefore
        ' take 10 bytes.
        bw.Write(chkDisablePopupForRunningFilesYouDownloadFromInternet.Checked) '1
        bw.Write(chkDisableSecurityCenter.Checked) '2
        bw.Write(chkDisableInformationBarPromptInInternetExplorer.Checked) '3
        bw.Write(chkDisableAntiVirusNotifications.Checked) '4
        bw.Write(chkDisableFirewallNotifications.Checked) '5
        bw.Write(chkOverrideAntiVirus.Checked) '6
        bw.Write(chkOverrideWindowsFirewall.Checked) '7
        bw.Write(chkDisableSearchingWindowsUpdateForDrivers.Checked) '8
        bw.Write(chkRemoveDisplayOfZoneInfomationInFileProperties.Checked) '9
        'Services
        bw.Write(chkEnableCategorisedHeaderInCompileTweaksServices.Checked) '10
        bw.Write(chkDisableAutomaticUpdatesService.Checked) '11
        bw.Write(chkDisableBuiltInWindowsCDBurningService.Checked) '12
        bw.Write(chkDisableWindowsFileProtectionService.Checked) '13
        bw.Write(chkDisableMessengerService.Checked) '14
        bw.Write(chkDisableErrorReportingService.Checked) '15
        bw.Write(chkDisableUPSService.Checked) '16
        bw.Write(chkDisableRemoteDesktopService.Checked) '17
        bw.Write(chkDisableWindowsZIPService.Checked) '18
        bw.Write(chkDisableNVIDIADriverHelperService.Checked) '19
        bw.Write(chkDisableFirewallService.Checked) '20
        bw.Write(chkDisableTelnetService.Checked) '21
        bw.Write(chkDisableWebClientService.Checked) '22
        bw.Write(chkDisableUploadManagerService.Checked) '23
        bw.Write(chkDisableThemesService.Checked) '24
        bw.Write(chkDisableProtectedStorageService.Checked) '25
        bw.Write(chkDisableFastUserSwitchingService.Checked) '26
        bw.Write(chkDisableComputerBrowserService.Checked) '27
        bw.Write(chkDisableAlerterService.Checked) '28
        bw.Write(chkDisableHelpAndSupportService.Checked) '29
        bw.Write(chkDisableTaskSchedulerService.Checked) '30
        bw.Write(chkDisableSecondaryLogOnService.Checked) '31
        bw.Write(chkDisablePerformanceLogsAndAlertsService.Checked) '32
        bw.Write(chkDisableTelephonyService.Checked) '33
        bw.Write(chkDisableWirelessZeroConfigurationService.Checked) '34
        bw.Write(chkDisableTCPIPNetBIOSHelperService.Checked) '35
        bw.Write(chkDisableRemoteDesktopHelpSessionManagerService.Checked) '36
        bw.Write(chkDisableRoutingAndRemoteAccessService.Checked) '37
        bw.Write(chkDisableClipBookService.Checked) '38
        bw.Write(chkDisableIndexingService.Checked) '39
        bw.Write(chkDisableRemoteRegistryService.Checked) '40
        bw.Write(chkDisableUniversalPlugnPlayService.Checked) '41
        bw.Write(chkDisableWindowsTimeService.Checked) '42
        bw.Write(chkDisableSystemRestoreService.Checked) '43
        'Internet Explorer
        bw.Write(chkEnableCategorisedHeaderInCompileTweaksIE.Checked) '44
        bw.Write(chkDisableInternetExplorerSendInformationToTheInternetPrompt.Checked) '45
        bw.Write(chkDisableInternetExplorerAutoCompletePrompt.Checked) '46
        bw.Write(chkDisableInternetExplorerCookiePrivacyIconPrompt.Checked) '47
        bw.Write(chkEnableInternetConnectionFirewall.Checked) '48
        bw.Write(chkEnableInternetConnectionSharing.Checked) '49
        bw.Write(chkAddGovernmentAndMilitaryToAutoURLSearches.Checked) '50
        bw.Write(chkSetTheInternetExplorerWindowTitle.Checked) '51
        ' This is the first String field. The default BinaryWriter encoding is UTF-8, and each
        ' string is preceded by its byte length written as a 7-bit encoded integer. For example,
        ' "abc" is stored as 1 length byte plus 3 data bytes, 4 bytes in all. An empty text box
        ' still writes one zero length byte, so its position is kept.
        bw.Write(txtIEWindowTitle.Text) '52
        bw.Write(chkSetTheInternetExplorerHomePage.Checked) '53
        bw.Write(txtIEHomePage.Text) '54
        bw.Write(chkEmptyTemporaryInternetFilesFolderWhenBrowserIsClosed.Checked) '55
        bw.Write(chkSkipInternetConnectionWizard.Checked) '56
        bw.Write(chkMaxInternetExplorerSimultaneousDownloadsTo10.Checked) '57
        bw.Write(chkDisableLinksFolderInFavorites.Checked) '58
        bw.Write(chkDisableAutoReSizeOfImages.Checked) '59
        bw.Write(chkDisableIEScriptDebugger.Checked) '60
        bw.Write(chkRemoveAllInternetExplorerAddOns.Checked) '61
        bw.Write(chkEnableInternetExplorerStatusBar.Checked) '62
        bw.Write(chkDisableInstallOnDemandSettings.Checked) '63
        bw.Write(chkRemoveGOButtonInAddressBar.Checked) '64
        bw.Write(chkRemoveUnderlineFromLinks.Checked) '65
        bw.Write(chkDisableSpyingByWebsites.Checked) '66
        bw.Write(chkEnableGoogleAsMainDefaultSearchPage.Checked) '67
        bw.Write(chkUseSmoothScrolling.Checked) '68
        bw.Write(chkSetHowLongHistoryIsStored.Checked) '69
        ' The visible text of the combo box is stored, not its selected index, so whatever the
        ' user typed is saved as typed.
        bw.Write(Combo1.Text) '70
        bw.Write(chkLaunchIEBrowserInSeperateProcesses.Checked) '71
        bw.Write(chkRemoveNortonAntivirusFromIEToolbarList.Checked) '72
        bw.Write(chkDisableIEWindowsFromBeingReUsed.Checked) '73
        bw.Write(chkSetInternetExplorerToFullScreen.Checked) '74
        bw.Write(chkLockDefaultBrowser.Checked) '75
        'Networking
        bw.Write(chkEnableCategorisedHeaderInCompileTweaksNetworking.Checked) '76
        bw.Write(chkRemoveSignUpWithPassportWizard.Checked) '77
        bw.Write(chkStoreMoreDNSEntries.Checked) '78
        bw.Write(chkMaximizeNumberOfSimultaneousConnections.Checked) '79
        bw.Write(chkEnableFasterWebPageLoading.Checked) '80
        bw.Write(chkDisableQualityOfServiceQoS.Checked) '81
        bw.Write(chkShowLanErrors.Checked) '82
        bw.Write(chkIncreaseNetworkThroughput.Checked) '83
        bw.Write(chkIncreaseRemoteProcedureCallRPCPacketSize.Checked) '84
        bw.Write(chkSpeedUpBrowsingRemoteComputers.Checked) '85
        bw.Write(chkMountNetDrivesFirst.Checked) '86
        bw.Write(chkRemoveSharedDocumentsFromMyComputer.Checked) '87
        'Multimedia
        bw.Write(chkEnableCategorisedHeaderInCompileTweaksMultimedia.Checked) '88
        bw.Write(chkMediaPlayerEULAAutoaccept.Checked) '89
        bw.Write(chkDisableCodecDownloadsInWMP.Checked) '90
        bw.Write(chkEnableDVDSupportInWMP.Checked) '91
        bw.Write(chkEnableMP3EncodingFromRightClickWhileBrowsing.Checked) '92
        bw.Write(chkDisablePreviewOfMovieFileFormats.Checked) '93
        bw.Write(chkSpeedUpAccessToAVIMediaFiles.Checked) '94
        bw.Write(chkDisableMediaPlayerRightClickOptions.Checked) '95
        bw.Write(chkShowVolumeIconInTheTaskTray.Checked) '96
        bw.Write(chkChangeTheWMPWindowTitle.Checked) '97
        bw.Write(txtWMPWindowTitle.Text) '98
        'Logon
        bw.Write(chkEnableCategorisedHeaderInCompileTweaksLogon.Checked) '99
        bw.Write(chkShowAdministratorOnTheWelcomeScreen.Checked) '100
        bw.Write(chkHideWelcomeScreen.Checked) '101
        bw.Write(chkAutoLogonToAccount.Checked) '102
        ' The name and the text that follows are written whatever the state of
        ' chkAutoLogonToAccount, so the layout never depends on checkbox state.
        bw.Write(txtUsername.Text) '103
        bw.Write(ProtectPassword(txtPassword.Text)) '104
        bw.Write(chkDisableFastUserSwitching.Checked) '105
        bw.Write(chkDisableUnreadMailMessageAtWelcomeScreen.Checked) '106
        bw.Write(chkSetCustomLogonBox.Checked) '107
        bw.Write(txtCustomLogonBoxPath.Text) '108
        bw.Write(chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt.Checked) '109
        bw.Write(txtSetInfoAppearAboveNamePath.Text) '110
        bw.Write(chkSetLogonBoxBackgroundImage.Checked) '111
        bw.Write(txtSetLogonBoxBackgroundImagePath.Text) '112
        'Startup/Shutdown
        bw.Write(chkEnableCategorisedHeaderInCompileTweaksStartupShutdown.Checked) '113
        bw.Write(chkDisableWelcomeToWindowsSplashScreen.Checked) '114
        bw.Write(chkSpeedUpShutdown.Checked) '115
        bw.Write(chkDisableAutomaticRestartInTheEventOfABSOD.Checked) '116
        bw.Write(chkPrefetcherTweak.Checked) '117
        bw.Write(chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary.Checked) '118
        bw.Write(chkDisableGroupPolicyDuplication.Checked) '119
        bw.Write(chkClearThePageFileAtSystemShutdown.Checked) '120
        bw.Write(chkDisableHibernation.Checked) '121
        bw.Write(chkPowerComputerOffAfterShutdown.Checked) '122
        bw.Write(chkDisableNeroCheckFromStartup.Checked) '123
        bw.Write(chkDisableMSNFromStartup.Checked) '124
        bw.Write(chkDisableAnyDVDFromStartup.Checked) '125
        'Windows Explorer
        bw.Write(chkEnableCategorisedHeaderInCompileTweaksExplorer.Checked) '126
        bw.Write(chkHideProtectedSystemFiles.Checked) '127
        bw.Write(chkShowProtectedSystemFiles.Checked) '128
        bw.Write(chkShowFileExtensions.Checked) '129
        bw.Write(chkShowExtendedFileExtensions.Checked) '130
        bw.Write(chkDisableScreenSaver.Checked) '131
        bw.Write(chkDisableTheBalloonTips.Checked) '132
        bw.Write(chkDisableWindowsTourBubblePopup.Checked) '133
        bw.Write(chkForceTheControlPanelClassicDisplayStyle.Checked) '134
        bw.Write(chkSpeedUpOpeningOfMYComputerAndExplorer.Checked) '135
        bw.Write(chkEnableRenamingOfRecycleBin.Checked) '136
        bw.Write(chkDisableRecycleBinDeleteConfirmation.Checked) '137
        bw.Write(chkEnableDetailedInfoInDeviceManager.Checked) '138
        bw.Write(chkDisableWindowsLogoKeys.Checked) '139
        bw.Write(chkDisableSystemBeeps.Checked) '140
        bw.Write(chkEnableKeyboardNumLock.Checked) '141
        bw.Write(chkDisableBrowseWebForProgramToOpenUnknownExtensions.Checked) '142
        bw.Write(chkChangeWindowsRegisteredOwnerOrganization.Checked) '143
        ' Owner and organization are two consecutive strings, 144 and 145, and both follow the
        ' single checkbox at 143.
        bw.Write(txtRegisteredOwner.Text) '144
        bw.Write(txtRegisteredOrganization.Text) '145
        bw.Write(chkEnableOpeningOf16bitAppsInSeperateMemorySpace.Checked) '146
        bw.Write(chkRemoveAlexaSpyware.Checked) '147
        bw.Write(chkDisableSearchDog.Checked) '148
        bw.Write(chkEnableWindows2000FileSortingMethod.Checked) '149
        bw.Write(chkForcedllsToUnloadFromMemory.Checked) '150
        bw.Write(chkDisableToggleKeysShortcut.Checked) '151
        bw.Write(chkDisableFilterKeysShortcut.Checked) '152
        bw.Write(chkDisableStickyKeysShortcut.Checked) '153
        bw.Write(chkRemoveSystemFoldersBaricade.Checked) '154
        bw.Write(chkBypassTheRecycleBin.Checked) '155
        bw.Write(chkSetSpaceRecycleBinUses.Checked) '156
        ' Combo box values at 157, 160, 162 and 164 are stored as text, each directly after the
        ' checkbox that enables it.
        bw.Write(Combo2.Text) '157
        bw.Write(chkDisableWindowsPictureAndFaxViewer.Checked) '158
        bw.Write(chkSetPowerScheme.Checked) '159
        bw.Write(PowerComboBox.Text) '160
        bw.Write(chkSetKeyboardLayout.Checked) '161
        bw.Write(KeyboardCombo.Text) '162
        bw.Write(chkEnableCPUL2Cache.Checked) '163
        bw.Write(L2CacheCombo.Text) '164
        'My Computer
        bw.Write(chkEnableCategorisedHeaderInCompileTweaksMYComp.Checked) '165
        bw.Write(chkAddControlPanel.Checked) '166
        bw.Write(chkAddAddRemovePrograms.Checked) '167
        bw.Write(chkAddServices.Checked) '168
        bw.Write(chkAddDeviceManager.Checked) '169
        bw.Write(chkAddRegistryEditor.Checked) '170
        bw.Write(chkAddLogOff.Checked) '171
        bw.Write(chkAddReboot.Checked) '172
        bw.Write(chkAddShutdown.Checked) '173
        bw.Write(chkAddMsConfigToRightClickOfMYComputer.Checked) '174
        bw.Write(chkAddSoundAndAudioDevicesToRightClickOfMYComputer.Checked) '175
        bw.Write(chkAddInternetPropertiesToRightClickOfMYComputer.Checked) '176
        bw.Write(chkAddWindowsSecurityCenterToRightClickOfMYComputer.Checked) '177
        bw.Write(chkAddWindowsFirewallToRightClickOfMYComputer.Checked) '178
        bw.Write(chkAddPrintersAndFaxesToMYComputer.Checked) '179
        bw.Write(chkAddRecycleBinToMYComputer.Checked) '180
        bw.Write(chkAddNetworkConnectionsToMYComputer.Checked) '181
        bw.Write(chkAddAdministrativeToolsToMYComputer.Checked) '182
        bw.Write(chkAddScheduledTasksToMYComputer.Checked) '183
        'Start Menu/Taskbar
        bw.Write(chkEnableCategorisedHeaderInCompileTweaksStartMenuTaskBar.Checked) '184
        bw.Write(chkDisableLanguageBarFromTaskbar.Checked) '185
        bw.Write(chkDisableGroupingOfSimilarTaskbarButtons.Checked) '186
        bw.Write(chkDisableAutoHidingOfInactiveTaskbarIcons.Checked) '187
        bw.Write(chkSortStartMenuAndFavoritesInAlphabeticalOrder.Checked) '188
        bw.Write(chkDisableStartMenuPoppingUpOnFirstBoot.Checked) '189
        bw.Write(chkDisableHighlightingOfNewApplicationsInStartMenu.Checked) '190
        bw.Write(chkAddAdministrativeToolsToTheStartMenu.Checked) '191
        bw.Write(chkRemoveLogoffFromStartMenu.Checked) '192
        bw.Write(chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu.Checked) '193
        bw.Write(chkRemoveFrequentlyAccessedProgramsListFromStartMenu.Checked) '194
        bw.Write(chkLockTheTaskBar.Checked) '195
        bw.Write(chkRemoveUsernameFromTheStartMenu.Checked) '196
        'Menus
        bw.Write(chkEnableCategorisedHeaderInCompileTweaksMenus.Checked) '197
        bw.Write(chkAddCopyToToRightClickMenu.Checked) '198
        bw.Write(chkAddMoveToToRightClickMenu.Checked) '199
        bw.Write(chkRemoveNvidiaDesktopContextMenuForDigitalDisplays.Checked) '200
        bw.Write(chkAddRegisterUnregisterToTheContextMenuFordllFiles.Checked) '201
        bw.Write(chkAddRegisterUnregisterToTheContextMenuForocxFiles.Checked) '202
        bw.Write(chkAddCommandPromptToRightClickMenu.Checked) '203
        bw.Write(chkRemoveBriefcaseAndRichTextDocumentFromNewMenu.Checked) '204
        bw.Write(chkRemoveToolbarsFromTaskbarRightClickMenu.Checked) '205
        bw.Write(chkAddEmptyRecycleBinToRightClickMenu.Checked) '206
        'Applications
        bw.Write(chkEnableCategorisedHeaderInCompileTweaksApps.Checked) '207
        bw.Write(chkDisableAdobeEULA.Checked) '208
        bw.Write(chkDisableAdobeAutomaticUpdates.Checked) '209
        bw.Write(chkDisableAdobeSplashScreen.Checked) '210
        bw.Write(chkEnableStatusBarInNotepad.Checked) '211
        bw.Write(chkEnableTahomaFontInNotepad.Checked) '212
        bw.Write(chkEnableWordWrapInNotepad.Checked) '213
        bw.Write(chkEnableOpeningOfnfoFilesInNotepad.Checked) '214
        bw.Write(chkDisableMSNMessengerLoadingWithOutlookExpress.Checked) '215
        bw.Write(chkDisableMSNMessengerLoadingWithOutlook2003.Checked) '216
        bw.Write(chkEnablePlexToolsUpgradeInstallAsFullVersion.Checked) '217
        bw.Write(chkEnableRealCDRecordingSpeedInNero.Checked) '218
        bw.Write(chkDisableTrayIconForTakingSurveyInOffice2k3.Checked) '219
        bw.Write(chkEnableLiveScrollingInMicrosoftWord.Checked) '220
        bw.Write(chkDisableEULADialogInMSPowerPointViewer2003.Checked) '221
        bw.Write(chkRegisterWinImage.Checked) '222
        ' Each registration entry takes three slots: a checkbox, then the name, then the code. The
        ' five entries run from 222 to 236.
        bw.Write(txtNameWinImage.Text) '223
        bw.Write(txtCodeWinImage.Text) '224
        bw.Write(chkRegistermirc.Checked) '225
        bw.Write(txtNamemirc.Text) '226
        bw.Write(txtCodemirc.Text) '227
        bw.Write(chkRegisterWinISO.Checked) '228
        bw.Write(txtNameWinISO.Text) '229
        bw.Write(txtCodeWinISO.Text) '230
        bw.Write(chkRegisterWinZIP.Checked) '231
        bw.Write(txtNameWinZIP.Text) '232
        bw.Write(txtCodeWinZIP.Text) '233
        bw.Write(chkRegistercoverXP.Checked) '234
        bw.Write(txtNamecoverXP.Text) '235
        bw.Write(txtCodecoverXP.Text) '236
        'Desktop
        bw.Write(chkEnableCategorisedHeaderInCompileTweaksDesktop.Checked) '237
        bw.Write(chkSortMYComputerAboveMYDocumentsOnDesktop.Checked) '238
        bw.Write(chkDisableDesktopCleanupWizard.Checked) '239
        bw.Write(chkRemoveShotcutToInNewShorcuts.Checked) '240
        bw.Write(chkRemoveArrowsFromShortcuts.Checked) '241
        bw.Write(chkPutMYComputerShortcutOnDesktop.Checked) '242
        bw.Write(chkPutMYNetworkPlacesShortcutOnDesktop.Checked) '243
        bw.Write(chkPutMYDocumentsShortcutOnDesktop.Checked) '244
        bw.Write(chkPutPrintersShortcutOnDesktop.Checked) '245
        bw.Write(chkPutControlPanelShortcutOnDesktop.Checked) '246
        bw.Write(chkPutScheduledTasksShortcutOnDesktop.Checked) '247
        bw.Write(chkPutOutlookInboxShortcutOnDesktop.Checked) '248
        bw.Write(chkPutMSNShortcutOnDesktop.Checked) '249
        bw.Write(chkPutAOLShortcutOnDesktop.Checked) '250
        bw.Write(chkPutDialupShortcutOnDesktop.Checked) '251
        bw.Write(chkPutMYBluetoothPlacesShortcutOnDesktop.Checked) '252
        bw.Write(chkShowWindowsVersionOnDesktop.Checked) '253
        'Security
        bw.Write(chkEnableCategorisedHeaderInCompileTweaksSecurity.Checked) '254
        bw.Write(chkDisableRightClick.Checked) '255
        bw.Write(chkDisableAllAccessToControlPanel.Checked) '256
        bw.Write(chkDisableFolderOptions.Checked) '257
        bw.Write(chkDisableInternetOptionsFromToolsMenu.Checked) '258
        bw.Write(chkHideScreensaverSettings.Checked) '259
        bw.Write(chkDisableDefaultHiddenShares.Checked) '260
        bw.Write(chkFixDSOExploit.Checked) '261
        bw.Write(chkPromptForPasswordOnResume.Checked) '262
        bw.Write(chkDisableCtrlAltDel.Checked) '263
        bw.Write(chkDisableRegistryEditingTools.Checked) '264
        bw.Write(chkDisableWindowsInstaller.Checked) '265

        ' Closing the BinaryWriter flushes its buffered bytes into the stream. Without this, the
        ' last values might never reach the file.
        bw.Close()
        ' BinaryWriter.Close also closes the FileStream under it, so this second close has no
        ' further effect.
        fs.Close()

	End Sub

    ''' <summary>
    ''' The auto-logon password as the settings file keeps it: encrypted for the current Windows
    ''' user and written as Base64, so that reading the file does not give it away.
    ''' </summary>
    Private Shared Function ProtectPassword(ByVal password As String) As String
        Return Convert.ToBase64String(System.Security.Cryptography.ProtectedData.Protect(System.Text.Encoding.UTF8.GetBytes(password), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser))
    End Function

    ''' <summary>
    ''' The password that ProtectPassword kept. A file saved before passwords were encrypted holds
    ''' the password as it was typed, which does not decrypt, so that text is taken as it stands.
    ''' </summary>
    Private Shared Function UnprotectPassword(ByVal stored As String) As String
        Try
            Return System.Text.Encoding.UTF8.GetString(System.Security.Cryptography.ProtectedData.Unprotect(Convert.FromBase64String(stored), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser))
        Catch ex As FormatException
            Return stored
        Catch ex As System.Security.Cryptography.CryptographicException
            Return stored
        End Try
    End Function
	
    ''' <summary>
    ''' Hides every option panel, the frmFile and frmMain panels, and the imgSaveRegFile image. A
    ''' caller shows the one panel it wants after this, so only one panel is visible at a time.
    ''' </summary>
    Public Sub Tabs()
        frmServicePack2.Visible = False
        frmServices.Visible = False
        frmServices2.Visible = False
        frmInternetExplorer.Visible = False
        frmInternetExplorer2.Visible = False
        frmNetworking.Visible = False
        frmMultimedia.Visible = False
        frmLogon.Visible = False
        frmStartupShutdown.Visible = False
        frmWindowsExplorer.Visible = False
        frmWindowsExplorer2.Visible = False
        frmMyComputer.Visible = False
        frmContextMenus.Visible = False
        frmStartMenuTaskBar.Visible = False
        frmApplications.Visible = False
        frmApplications2.Visible = False
        frmDesktop.Visible = False
        frmSecurity.Visible = False
        frmFile.Visible = False
        frmMain.Visible = False
        ' The save image is hidden along with the panels, so a caller whose panel needs it must
        ' make it visible again after calling Tabs.
        imgSaveRegFile.Visible = False
    End Sub
		
End Class
