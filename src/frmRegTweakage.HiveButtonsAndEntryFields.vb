Imports Microsoft.Win32
Imports System.Security.Principal

Partial Friend Class frmRegTweakage
    Inherits System.Windows.Forms.Form

#Region "   Explorer   "
    '            Clicks             For ImageBoxes for %Tabs% = Explorer
    Private Sub imgExplorerCheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgExplorerCheckHKCU.Click
        ' Hive buttons only ever check boxes. Boxes of other hives, and boxes already checked,
        ' keep their state.
        chkHideProtectedSystemFiles.CheckState = System.Windows.Forms.CheckState.Checked
        ' The setter raises CheckStateChanged and CheckedChanged only when the value actually
        ' changes. A second click on the same hive button therefore raises no further events.
        chkShowProtectedSystemFiles.CheckState = System.Windows.Forms.CheckState.Checked
        ' The HKCU button on this tab sets seven boxes in all: the two above and the five from
        ' here down. None of them is touched by the HKCR handler below.
        chkShowFileExtensions.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableTheBalloonTips.CheckState = System.Windows.Forms.CheckState.Checked
        ' Each assignment that changes a box raises its events before the next line runs. A
        ' handler attached to one of these boxes therefore sees the boxes above it already checked
        ' and the ones below not yet.
        chkDisableRecycleBinDeleteConfirmation.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableSystemBeeps.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnableKeyboardNumLock.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
    ''' <summary>
    ''' The HKCR button on the Explorer tab sets only the two boxes below. Neither is in the HKCU
    ''' list, so pressing both buttons checks nine distinct boxes, in either order.
    ''' </summary>
    Private Sub imgExplorerCheckHKCR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgExplorerCheckHKCR.Click
        chkShowExtendedFileExtensions.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnableRenamingOfRecycleBin.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
#End Region

#Region "    Networking   "
    '            Clicks             For ImageBoxes for %Tabs% = Networking
    Private Sub imgNetworkingCheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgNetworkingCheckHKLM.Click
        ' The same check-only rule holds for every hive button. Nothing here clears a box that the
        ' user checked before.
        chkStoreMoreDNSEntries.CheckState = System.Windows.Forms.CheckState.Checked
        ' The HKLM button here sets nine boxes, the one above and the eight from here on. None of
        ' them appears in the HKCU handler below.
        chkEnableFasterWebPageLoading.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableQualityOfServiceQoS.CheckState = System.Windows.Forms.CheckState.Checked
        chkShowLanErrors.CheckState = System.Windows.Forms.CheckState.Checked
        chkIncreaseNetworkThroughput.CheckState = System.Windows.Forms.CheckState.Checked
        chkIncreaseRemoteProcedureCallRPCPacketSize.CheckState = System.Windows.Forms.CheckState.Checked
        chkSpeedUpBrowsingRemoteComputers.CheckState = System.Windows.Forms.CheckState.Checked
        chkMountNetDrivesFirst.CheckState = System.Windows.Forms.CheckState.Checked
        ' A box already checked by the user or by an earlier click stays checked. Its events do
        ' not fire again.
        chkRemoveSharedDocumentsFromMyComputer.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
    ''' <summary>
    ''' This handler sets two boxes. Both hive buttons only ever check, so pressing HKLM then HKCU
    ''' leaves the same eleven boxes checked as pressing them in the other order.
    ''' </summary>
    Private Sub imgNetworkingCheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgNetworkingCheckHKCU.Click
        chkRemoveSignUpWithPassportWizard.CheckState = System.Windows.Forms.CheckState.Checked
        chkMaximizeNumberOfSimultaneousConnections.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
#End Region

#Region "    Startup Shutdown     "
    '            Clicks             For ImageBoxes for %Tabs% = Startup Shutdown
    Private Sub imgStartUpShutdownCheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgStartUpShutdownCheckHKLM.Click
        ' The nine boxes from here to the end of the handler are independent assignments. Their
        ' order matters only to handlers attached to the boxes themselves.
        chkDisableAutomaticRestartInTheEventOfABSOD.CheckState = System.Windows.Forms.CheckState.Checked
        chkPrefetcherTweak.CheckState = System.Windows.Forms.CheckState.Checked
        chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableGroupPolicyDuplication.CheckState = System.Windows.Forms.CheckState.Checked
        chkClearThePageFileAtSystemShutdown.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableHibernation.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableNeroCheckFromStartup.CheckState = System.Windows.Forms.CheckState.Checked
        chkPowerComputerOffAfterShutdown.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableAnyDVDFromStartup.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
    ''' <summary>
    ''' This handler sets three boxes, none shared with the nine of the HKLM handler above. The two
    ''' Startup Shutdown hive buttons together check twelve.
    ''' </summary>
    Private Sub imgStartUpShutdownCheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgStartUpShutdownCheckHKCU.Click
        chkDisableWelcomeToWindowsSplashScreen.CheckState = System.Windows.Forms.CheckState.Checked
        chkSpeedUpShutdown.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableMSNFromStartup.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
#End Region

#Region "    Internet Explorer 2  "
    '            Clicks             For ImageBoxes for %Tabs% = Internet Explorer 2
    Private Sub imgInternetExplorer2CheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgInternetExplorer2CheckHKLM.Click
        ' The HKLM button on Internet Explorer 2 sets these two boxes only. The HKCU handler below
        ' sets seven others, so both together check nine.
        chkDisableSpyingByWebsites.CheckState = System.Windows.Forms.CheckState.Checked
        chkRemoveNortonAntivirusFromIEToolbarList.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
    Private Sub imgInternetExplorer2CheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgInternetExplorer2CheckHKCU.Click
        ' Checking a box changes only its state. No combo box or text field on this panel receives
        ' a value from this handler.
        chkEnableGoogleAsMainDefaultSearchPage.CheckState = System.Windows.Forms.CheckState.Checked
        chkUseSmoothScrolling.CheckState = System.Windows.Forms.CheckState.Checked
        chkSetHowLongHistoryIsStored.CheckState = System.Windows.Forms.CheckState.Checked
        chkLaunchIEBrowserInSeperateProcesses.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableIEWindowsFromBeingReUsed.CheckState = System.Windows.Forms.CheckState.Checked
        chkSetInternetExplorerToFullScreen.CheckState = System.Windows.Forms.CheckState.Checked
        chkLockDefaultBrowser.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
#End Region

#Region "    Internet Explorer  "
    '            Clicks             For ImageBoxes for %Tabs% = Internet Explorer
    Private Sub imgInternetExplorerCheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgInternetExplorerCheckHKLM.Click
        ' These six HKLM boxes share none with the thirteen HKCU boxes below, so the two Internet
        ' Explorer hive buttons together check nineteen.
        chkEnableInternetConnectionFirewall.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnableInternetConnectionSharing.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddGovernmentAndMilitaryToAutoURLSearches.CheckState = System.Windows.Forms.CheckState.Checked
        chkMaxInternetExplorerSimultaneousDownloadsTo10.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableAutoReSizeOfImages.CheckState = System.Windows.Forms.CheckState.Checked
        chkRemoveAllInternetExplorerAddOns.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
    ''' <summary>
    ''' This handler sets thirteen boxes, the largest hive list in this file.
    ''' </summary>
    Private Sub imgInternetExplorerCheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgInternetExplorerCheckHKCU.Click
        chkDisableInternetExplorerSendInformationToTheInternetPrompt.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableInternetExplorerAutoCompletePrompt.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableInternetExplorerCookiePrivacyIconPrompt.CheckState = System.Windows.Forms.CheckState.Checked
        ' The title and home page boxes are checked without touching txtIEWindowTitle or
        ' txtIEHomePage. Whatever those fields hold, prompt or typed text, stays as it is.
        chkSetTheInternetExplorerWindowTitle.CheckState = System.Windows.Forms.CheckState.Checked
        chkSetTheInternetExplorerHomePage.CheckState = System.Windows.Forms.CheckState.Checked
        chkEmptyTemporaryInternetFilesFolderWhenBrowserIsClosed.CheckState = System.Windows.Forms.CheckState.Checked
        chkSkipInternetConnectionWizard.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableLinksFolderInFavorites.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableIEScriptDebugger.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnableInternetExplorerStatusBar.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableInstallOnDemandSettings.CheckState = System.Windows.Forms.CheckState.Checked
        chkRemoveGOButtonInAddressBar.CheckState = System.Windows.Forms.CheckState.Checked
        chkRemoveUnderlineFromLinks.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
#End Region

#Region "    ServicePack2         "
    '            Clicks             For ImageBoxes for %Tabs% = Servicepack2
    Private Sub imgServicePack2CheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgServicePack2CheckHKLM.Click
        ' The ServicePack2 HKLM button sets these six boxes. None of them is repeated in the HKCU
        ' handler below.
        chkDisableSearchingWindowsUpdateForDrivers.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableSecurityCenter.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableAntiVirusNotifications.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableFirewallNotifications.CheckState = System.Windows.Forms.CheckState.Checked
        chkOverrideAntiVirus.CheckState = System.Windows.Forms.CheckState.Checked
        chkOverrideWindowsFirewall.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
    ''' <summary>
    ''' This handler sets three boxes, so the two ServicePack2 hive buttons together check nine.
    ''' </summary>
    Private Sub imgServicePack2CheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgServicePack2CheckHKCU.Click
        chkDisablePopupForRunningFilesYouDownloadFromInternet.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableInformationBarPromptInInternetExplorer.CheckState = System.Windows.Forms.CheckState.Checked
        chkRemoveDisplayOfZoneInfomationInFileProperties.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
#End Region

#Region "    Applications         "
    '            Clicks             For ImageBoxes for %Tabs% = Applications
    Private Sub imgAppsPage2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgAppsPage2.Click
        ' Tabs() runs before this panel is made visible. Every panel switch here uses that same
        ' two-step order.
        Tabs()
        ' This line only shows page 2 and hides no other panel here. What else stays visible
        ' afterwards depends on Tabs().
        frmApplications2.Visible = True
    End Sub
    ''' <summary>
    ''' The page buttons mirror each other. This one runs Tabs() and then shows frmApplications,
    ''' while the page 2 button shows frmApplications2.
    ''' </summary>
    Private Sub imgAppsPage1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgAppsPage1.Click
        Tabs()
        frmApplications.Visible = True
    End Sub
    ''' <summary>
    ''' Check-all and the HKCU button set the same two boxes. Pressing one after the other therefore
    ''' changes nothing and raises no events.
    ''' </summary>
    Private Sub imgApps2CheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgApps2CheckAll.Click
        ' This list is identical to the HKCU list below, so every option on Applications page 2 is
        ' set by the HKCU button. An option from another hive would go here and in UnCheckAll, but
        ' not in the HKCU handler.
        chkRegisterWinZIP.CheckState = System.Windows.Forms.CheckState.Checked
        chkRegistercoverXP.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
    ''' <summary>
    ''' These are the same two boxes Check-all sets, in the same order.
    ''' </summary>
    Private Sub imgApps2UnCheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgApps2UnCheckAll.Click
        ' This must clear exactly the boxes that Check-all sets. Otherwise a box checked by
        ' Check-all survives UnCheckAll.
        chkRegisterWinZIP.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkRegistercoverXP.CheckState = System.Windows.Forms.CheckState.Unchecked
    End Sub
    ''' <summary>
    ''' This list equals Check-all's, so a box added to Check-all on this page also goes here if it
    ''' belongs to HKCU.
    ''' </summary>
    Private Sub imgApps2CheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgApps2CheckHKCU.Click
        chkRegisterWinZIP.CheckState = System.Windows.Forms.CheckState.Checked
        chkRegistercoverXP.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
#End Region

#Region "    Start Menu-TaskBar         "
    '            Clicks             For ImageBoxes for %Tabs% = Start Menu-TaskBar
    Private Sub imgStartMenuTaskBarCheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgStartMenuTaskBarCheckAll.Click
        ' The twelve boxes here split exactly across the hive handlers: 3 HKLM + 8 HKCU + 1 HKCR =
        ' 12. A new option goes here, in UnCheckAll and in exactly one hive handler. Otherwise the
        ' three hive buttons together no longer match Check-all.
        chkDisableLanguageBarFromTaskbar.CheckState = System.Windows.Forms.CheckState.Checked
        ' The list order does not follow the hive grouping. The box above is in the HKCR handler,
        ' this one in HKCU, and the next in HKLM.
        chkDisableGroupingOfSimilarTaskbarButtons.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableAutoHidingOfInactiveTaskbarIcons.CheckState = System.Windows.Forms.CheckState.Checked
        chkSortStartMenuAndFavoritesInAlphabeticalOrder.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableStartMenuPoppingUpOnFirstBoot.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableHighlightingOfNewApplicationsInStartMenu.CheckState = System.Windows.Forms.CheckState.Checked
        ' This box and the next three alternate between the HKCU and HKLM handlers: HKCU, HKCU,
        ' HKLM, HKCU.
        chkAddAdministrativeToolsToTheStartMenu.CheckState = System.Windows.Forms.CheckState.Checked
        chkRemoveLogoffFromStartMenu.CheckState = System.Windows.Forms.CheckState.Checked
        chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu.CheckState = System.Windows.Forms.CheckState.Checked
        chkRemoveFrequentlyAccessedProgramsListFromStartMenu.CheckState = System.Windows.Forms.CheckState.Checked
        chkLockTheTaskBar.CheckState = System.Windows.Forms.CheckState.Checked
        chkRemoveUsernameFromTheStartMenu.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
    ''' <summary>
    ''' All twelve boxes are set to Unchecked, including any never checked. Those keep their state
    ''' and raise no events.
    ''' </summary>
    Private Sub imgStartMenuTaskBarUnCheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgStartMenuTaskBarUnCheckAll.Click
        ' This mirrors CheckAll box for box, setting Unchecked instead of Checked.
        chkDisableLanguageBarFromTaskbar.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableGroupingOfSimilarTaskbarButtons.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableAutoHidingOfInactiveTaskbarIcons.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSortStartMenuAndFavoritesInAlphabeticalOrder.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableStartMenuPoppingUpOnFirstBoot.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableHighlightingOfNewApplicationsInStartMenu.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkAddAdministrativeToolsToTheStartMenu.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkRemoveLogoffFromStartMenu.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkRemoveFrequentlyAccessedProgramsListFromStartMenu.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkLockTheTaskBar.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkRemoveUsernameFromTheStartMenu.CheckState = System.Windows.Forms.CheckState.Unchecked
    End Sub
    ''' <summary>
    ''' This handler sets the three boxes below, each also set by Check-all and by no other hive
    ''' handler.
    ''' </summary>
    Private Sub imgStartMenuTaskBarCheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgStartMenuTaskBarCheckHKLM.Click
        ' Keep the three hive lists disjoint. A box listed under two hives would be checked by
        ' either button, and the counts against CheckAll would no longer add up.
        chkDisableAutoHidingOfInactiveTaskbarIcons.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableStartMenuPoppingUpOnFirstBoot.CheckState = System.Windows.Forms.CheckState.Checked
        chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
    ''' <summary>
    ''' These eight boxes are the HKCU share of this tab. The HKLM and HKCR handlers set the other
    ''' four.
    ''' </summary>
    Private Sub imgStartMenuTaskBarCheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgStartMenuTaskBarCheckHKCU.Click
        chkDisableGroupingOfSimilarTaskbarButtons.CheckState = System.Windows.Forms.CheckState.Checked
        chkSortStartMenuAndFavoritesInAlphabeticalOrder.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableHighlightingOfNewApplicationsInStartMenu.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddAdministrativeToolsToTheStartMenu.CheckState = System.Windows.Forms.CheckState.Checked
        chkRemoveLogoffFromStartMenu.CheckState = System.Windows.Forms.CheckState.Checked
        chkRemoveFrequentlyAccessedProgramsListFromStartMenu.CheckState = System.Windows.Forms.CheckState.Checked
        chkLockTheTaskBar.CheckState = System.Windows.Forms.CheckState.Checked
        chkRemoveUsernameFromTheStartMenu.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
    ''' <summary>
    ''' Outside Check-all and UnCheckAll, this is the only handler in the file that changes
    ''' chkDisableLanguageBarFromTaskbar.
    ''' </summary>
    Private Sub imgStartMenuTaskBarCheckHKCR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgStartMenuTaskBarCheckHKCR.Click
        chkDisableLanguageBarFromTaskbar.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
#End Region

#Region "    Desktop              "
    '            Clicks             For ImageBoxes for %Tabs% = Desktop
    Private Sub imgDesktopCheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgDesktopCheckAll.Click
        ' There are sixteen boxes here, each covered once by the hive handlers: 12 HKLM + 2 HKCR +
        ' 2 HKCU = 16. A new option follows the same rule as on the Start Menu tab: add it here,
        ' in UnCheckAll and in one hive handler.
        chkSortMYComputerAboveMYDocumentsOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        ' The hives are mixed in this list as well. The box above goes to HKCR, this one to HKLM,
        ' the next to HKCU, and the one after to HKCR again.
        chkDisableDesktopCleanupWizard.CheckState = System.Windows.Forms.CheckState.Checked
        chkRemoveShotcutToInNewShorcuts.CheckState = System.Windows.Forms.CheckState.Checked
        chkRemoveArrowsFromShortcuts.CheckState = System.Windows.Forms.CheckState.Checked
        ' From here through the Bluetooth box, eleven lines run in the same order as the HKLM
        ' handler below. Comparing the two lists side by side is easy.
        chkPutMYComputerShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        chkPutMYNetworkPlacesShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        chkPutMYDocumentsShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        chkPutPrintersShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        chkPutControlPanelShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        chkPutScheduledTasksShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        chkPutOutlookInboxShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        chkPutMSNShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        chkPutAOLShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        chkPutDialupShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        chkPutMYBluetoothPlacesShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        ' This last box belongs to the HKCU handler, together with
        ' chkRemoveShotcutToInNewShorcuts.
        chkShowWindowsVersionOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
    ''' <summary>
    ''' All sixteen boxes from Check-all are set to Unchecked. Boxes already unchecked raise no
    ''' events.
    ''' </summary>
    Private Sub imgDesktopUnCheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgDesktopUnCheckAll.Click
        ' This mirrors CheckAll box for box, setting Unchecked instead of Checked.
        chkSortMYComputerAboveMYDocumentsOnDesktop.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableDesktopCleanupWizard.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkRemoveShotcutToInNewShorcuts.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkRemoveArrowsFromShortcuts.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPutMYComputerShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPutMYNetworkPlacesShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPutMYDocumentsShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPutPrintersShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPutControlPanelShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPutScheduledTasksShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPutOutlookInboxShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPutMSNShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPutAOLShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPutDialupShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPutMYBluetoothPlacesShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkShowWindowsVersionOnDesktop.CheckState = System.Windows.Forms.CheckState.Unchecked
    End Sub
    ''' <summary>
    ''' This handler sets twelve boxes: the cleanup wizard box, then the eleven shortcut boxes in
    ''' the same order as in Check-all.
    ''' </summary>
    Private Sub imgDesktopCheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgDesktopCheckHKLM.Click
        chkDisableDesktopCleanupWizard.CheckState = System.Windows.Forms.CheckState.Checked
        chkPutMYComputerShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        chkPutMYNetworkPlacesShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        chkPutMYDocumentsShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        chkPutPrintersShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        chkPutControlPanelShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        chkPutScheduledTasksShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        chkPutOutlookInboxShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        chkPutMSNShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        chkPutAOLShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        chkPutDialupShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        chkPutMYBluetoothPlacesShortcutOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
    ''' <summary>
    ''' These two boxes are the first and fourth lines of Check-all. Neither is in the HKLM or HKCU
    ''' lists.
    ''' </summary>
    Private Sub imgDesktopCheckHKCR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgDesktopCheckHKCR.Click
        chkSortMYComputerAboveMYDocumentsOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        chkRemoveArrowsFromShortcuts.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
    ''' <summary>
    ''' Both boxes here are also in Check-all, and in no other hive handler.
    ''' </summary>
    Private Sub imgDesktopCheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgDesktopCheckHKCU.Click
        chkRemoveShotcutToInNewShorcuts.CheckState = System.Windows.Forms.CheckState.Checked
        chkShowWindowsVersionOnDesktop.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
    Private Sub imgDesktop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgDesktop.Click
        ' The panel is shown only after Tabs() has run, the same order as the other panel
        ' switches.
        Tabs()
        ' frmDesktop is a GroupBox created in InitializeComponent. Setting Visible shows it along
        ' with every control it contains.
        frmDesktop.Visible = True
    End Sub
    ''' <summary>
    ''' This handler works like the desktop switch above, for frmStartMenuTaskBar. Both are bound by
    ''' Handles to their picture boxes' Click events.
    ''' </summary>
    Private Sub imgStartMenuTaskBar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgStartMenuTaskBar.Click
        Tabs()
        ' Making the GroupBox visible also shows the hive and check-all pictures on that panel.
        ' Their handlers are above.
        frmStartMenuTaskBar.Visible = True
    End Sub

#End Region

#Region "    User Info            "
    '            Clicks             For TextBoxex for when user Enters info for the first time

    '            For Information Tab---------------------------------------------------
    Private Sub txtRegisteredOwner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtRegisteredOwner.Click
        ' Click fires on every mouse click, not only the first, so anything typed is erased if the
        ' field is clicked again. Reaching the field with the Tab key raises no Click and leaves
        ' the prompt text in place. The same holds for every entry field below.
        txtRegisteredOwner.Text = ""
    End Sub
    ''' <summary>
    ''' No checkbox changes here. chkSetTheInternetExplorerHomePage keeps whatever state it has when
    ''' this field is cleared.
    ''' </summary>
    Private Sub txtIEHomePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtIEHomePage.Click
        ' Assigning an empty string to a field already empty changes nothing. Clearing a non-empty
        ' field raises TextChanged.
        txtIEHomePage.Text = ""
    End Sub
    Private Sub txtIEWindowTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtIEWindowTitle.Click
        ' Nothing in this handler restores the prompt. A field clicked and then left blank stays
        ' empty.
        txtIEWindowTitle.Text = ""
    End Sub
    '            For Codes Tab---------------------------------------------------
    Private Sub txtNamecoverXP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtNamecoverXP.Click
        ' Each name and code field on the Codes tab has its own handler. Clicking txtNamecoverXP
        ' leaves txtCodecoverXP untouched, and the reverse.
        txtNamecoverXP.Text = ""
    End Sub
    Private Sub txtNamemirc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtNamemirc.Click
        ' This clears the field only. chkRegistermirc, created with it in InitializeComponent,
        ' keeps its state.
        txtNamemirc.Text = ""
    End Sub
    Private Sub txtNameWinImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtNameWinImage.Click
        txtNameWinImage.Text = ""
    End Sub
    Private Sub txtNameWinISO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtNameWinISO.Click
        txtNameWinISO.Text = ""
    End Sub
    Private Sub txtNameWinZIP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtNameWinZIP.Click
        ' Clearing the name field does not clear txtCodeWinZIP. Each field must be clicked to lose
        ' its own text.
        txtNameWinZIP.Text = ""
    End Sub
    Private Sub txtPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtPassword.Click
        ' txtPassword and txtUsername clear independently. Clicking one leaves the other's text in
        ' place.
        txtPassword.Text = ""
    End Sub
    Private Sub txtRegisteredOrganization_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtRegisteredOrganization.Click
        ' Clearing here does not touch txtRegisteredOwner. Each of the two fields keeps its own
        ' text.
        txtRegisteredOrganization.Text = ""
    End Sub
    Private Sub txtCodecoverXP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtCodecoverXP.Click
        ' The code fields follow the same rule as the name fields above: cleared on every click,
        ' never restored.
        txtCodecoverXP.Text = ""
    End Sub
    Private Sub txtCodemirc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtCodemirc.Click
        txtCodemirc.Text = ""
    End Sub
    Private Sub txtCodeWinImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtCodeWinImage.Click
        txtCodeWinImage.Text = ""
    End Sub
    Private Sub txtCodeWinISO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtCodeWinISO.Click
        txtCodeWinISO.Text = ""
    End Sub
    Private Sub txtCodeWinZIP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtCodeWinZIP.Click
        ' Once this runs, the field is empty until the user types. No other handler in this file
        ' writes to it.
        txtCodeWinZIP.Text = ""
    End Sub
    Private Sub txtUsername_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtUsername.Click
        txtUsername.Text = ""
    End Sub
    Private Sub txtWMPWindowTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtWMPWindowTitle.Click
        ' The Multimedia window title field is cleared the same way as the Internet Explorer title
        ' field.
        txtWMPWindowTitle.Text = ""
    End Sub
#End Region

#Region "    Explorer 2           "
    '            Clicks             For ImageBoxes for %Tabs% = Explorer2
    Private Sub imgExplorer2CheckHKCR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgExplorer2CheckHKCR.Click
        ' The Explorer 2 HKCR button sets this single box. It appears in no other handler in this
        ' file.
        chkDisableWindowsPictureAndFaxViewer.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
    ''' <summary>
    ''' This handler sits in the Explorer 2 region, but imgMenusCheckHKCU and its box are created in
    ''' InitializeComponent next to frmContextMenus. Regions have no effect on binding, which the
    ''' Handles clause makes by field name.
    ''' </summary>
    Private Sub imgMenusCheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgMenusCheckHKCU.Click
        ' This is the only box set by this hive button, and no other handler in this file sets it.
        chkRemoveToolbarsFromTaskbarRightClickMenu.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
#End Region

#Region "    Custom Logonboxes    "
    '            Clicks for Custom LogonBoxes
    Private Sub txtSetLogonBoxBackgroundImagePath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtSetLogonBoxBackgroundImagePath.Click
        ' The logon box path fields follow the same every-click clearing rule as the user info
        ' fields.
        txtSetLogonBoxBackgroundImagePath.Text = ""
    End Sub
    Private Sub txtCustomLogonBoxPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtCustomLogonBoxPath.Click
        ' Clearing this path field leaves chkSetCustomLogonBox as it is. No handler here ties the
        ' two.
        txtCustomLogonBoxPath.Text = ""
    End Sub
    Private Sub txtSetInfoAppearAboveNamePath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtSetInfoAppearAboveNamePath.Click
        ' All three logon fields clear independently. Clicking one keeps the text in the other
        ' two.
        txtSetInfoAppearAboveNamePath.Text = ""
    End Sub
#End Region

#Region " Default Forms      "
    '            Clicks       For ImageBoxe and Forms
    Private Sub imgLogo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgLogo.Click
        ' The same Tabs()-then-show order as the other panel switches.
        Tabs()
        ' frmMain is a GroupBox at (8, 143) sized 505 by 441, the same bounds as frmServices2. The
        ' panels share one area, and visibility decides which one shows.
        frmMain.Visible = True
        ' Select comes after the panel is made visible. A control cannot take focus while it or a
        ' container is hidden, so calling it earlier can leave focus where it was.
        TextBox1.Select()
    End Sub
#End Region
End Class
