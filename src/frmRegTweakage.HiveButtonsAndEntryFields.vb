Imports Microsoft.Win32
Imports System.Security.Principal

Partial Friend Class frmRegTweakage
    Inherits System.Windows.Forms.Form

#Region "   Explorer   "
    '            Clicks             For ImageBoxes for %Tabs% = Explorer
    Private Sub imgExplorerCheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgExplorerCheckHKCU.Click
        ' Assigning 1 converts to CheckState.Checked (0 is Unchecked, 2 Indeterminate). This
        ' implicit Integer-to-enum conversion compiles only with Option Strict Off. Hive buttons
        ' only ever check boxes. Boxes of other hives, and boxes already checked, keep their
        ' state.
        chkHideProtectedSystemFiles.CheckState = 1
        ' The setter raises CheckStateChanged and CheckedChanged only when the value actually
        ' changes. A second click on the same hive button therefore raises no further events.
        chkShowProtectedSystemFiles.CheckState = 1
        chkShowFileExtensions.CheckState = 1
        chkDisableTheBalloonTips.CheckState = 1
        chkDisableRecycleBinDeleteConfirmation.CheckState = 1
        chkDisableSystemBeeps.CheckState = 1
        chkEnableKeyboardNumLock.CheckState = 1
    End Sub
    Private Sub imgExplorerCheckHKCR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgExplorerCheckHKCR.Click
        chkShowExtendedFileExtensions.CheckState = 1
        chkEnableRenamingOfRecycleBin.CheckState = 1
    End Sub
#End Region

#Region "    Networking   "
    '            Clicks             For ImageBoxes for %Tabs% = Networking
    Private Sub imgNetworkingCheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgNetworkingCheckHKLM.Click
        ' The same check-only rule holds for every hive button. Nothing here clears a box that the
        ' user checked before.
        chkStoreMoreDNSEntries.CheckState = 1
        chkEnableFasterWebPageLoading.CheckState = 1
        chkDisableQualityOfServiceQoS.CheckState = 1
        chkShowLanErrors.CheckState = 1
        chkIncreaseNetworkThroughput.CheckState = 1
        chkIncreaseRemoteProcedureCallRPCPacketSize.CheckState = 1
        chkSpeedUpBrowsingRemoteComputers.CheckState = 1
        chkMountNetDrivesFirst.CheckState = 1
        chkRemoveSharedDocumentsFromMyComputer.CheckState = 1
    End Sub
    Private Sub imgNetworkingCheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgNetworkingCheckHKCU.Click
        chkRemoveSignUpWithPassportWizard.CheckState = 1
        chkMaximizeNumberOfSimultaneousConnections.CheckState = 1
    End Sub
#End Region

#Region "    Startup Shutdown     "
    '            Clicks             For ImageBoxes for %Tabs% = Startup Shutdown
    Private Sub imgStartUpShutdownCheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgStartUpShutdownCheckHKLM.Click
        chkDisableAutomaticRestartInTheEventOfABSOD.CheckState = 1
        chkPrefetcherTweak.CheckState = 1
        chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary.CheckState = 1
        chkDisableGroupPolicyDuplication.CheckState = 1
        chkClearThePageFileAtSystemShutdown.CheckState = 1
        chkDisableHibernation.CheckState = 1
        chkDisableNeroCheckFromStartup.CheckState = 1
        chkPowerComputerOffAfterShutdown.CheckState = 1
        chkDisableAnyDVDFromStartup.CheckState = 1
    End Sub
    Private Sub imgStartUpShutdownCheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgStartUpShutdownCheckHKCU.Click
        chkDisableWelcomeToWindowsSplashScreen.CheckState = 1
        chkSpeedUpShutdown.CheckState = 1
        chkDisableMSNFromStartup.CheckState = 1
    End Sub
#End Region

#Region "    Internet Explorer 2  "
    '            Clicks             For ImageBoxes for %Tabs% = Internet Explorer 2
    Private Sub imgInternetExplorer2CheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgInternetExplorer2CheckHKLM.Click
        chkDisableSpyingByWebsites.CheckState = 1
        chkRemoveNortonAntivirusFromIEToolbarList.CheckState = 1
    End Sub
    Private Sub imgInternetExplorer2CheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgInternetExplorer2CheckHKCU.Click
        chkEnableGoogleAsMainDefaultSearchPage.CheckState = 1
        chkUseSmoothScrolling.CheckState = 1
        chkSetHowLongHistoryIsStored.CheckState = 1
        chkLaunchIEBrowserInSeperateProcesses.CheckState = 1
        chkDisableIEWindowsFromBeingReUsed.CheckState = 1
        chkSetInternetExplorerToFullScreen.CheckState = 1
        chkLockDefaultBrowser.CheckState = 1
    End Sub
#End Region

#Region "    Internet Explorer  "
    '            Clicks             For ImageBoxes for %Tabs% = Internet Explorer
    Private Sub imgInternetExplorerCheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgInternetExplorerCheckHKLM.Click
        chkEnableInternetConnectionFirewall.CheckState = 1
        chkEnableInternetConnectionSharing.CheckState = 1
        chkAddGovernmentAndMilitaryToAutoURLSearches.CheckState = 1
        chkMaxInternetExplorerSimultaneousDownloadsTo10.CheckState = 1
        chkDisableAutoReSizeOfImages.CheckState = 1
        chkRemoveAllInternetExplorerAddOns.CheckState = 1
    End Sub
    Private Sub imgInternetExplorerCheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgInternetExplorerCheckHKCU.Click
        chkDisableInternetExplorerSendInformationToTheInternetPrompt.CheckState = 1
        chkDisableInternetExplorerAutoCompletePrompt.CheckState = 1
        chkDisableInternetExplorerCookiePrivacyIconPrompt.CheckState = 1
        chkSetTheInternetExplorerWindowTitle.CheckState = 1
        chkSetTheInternetExplorerHomePage.CheckState = 1
        chkEmptyTemporaryInternetFilesFolderWhenBrowserIsClosed.CheckState = 1
        chkSkipInternetConnectionWizard.CheckState = 1
        chkDisableLinksFolderInFavorites.CheckState = 1
        chkDisableIEScriptDebugger.CheckState = 1
        chkEnableInternetExplorerStatusBar.CheckState = 1
        chkDisableInstallOnDemandSettings.CheckState = 1
        chkRemoveGOButtonInAddressBar.CheckState = 1
        chkRemoveUnderlineFromLinks.CheckState = 1
    End Sub
#End Region

#Region "    ServicePack2         "
    '            Clicks             For ImageBoxes for %Tabs% = Servicepack2
    Private Sub imgServicePack2CheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgServicePack2CheckHKLM.Click
        chkDisableSearchingWindowsUpdateForDrivers.CheckState = 1
        chkDisableSecurityCenter.CheckState = 1
        chkDisableAntiVirusNotifications.CheckState = 1
        chkDisableFirewallNotifications.CheckState = 1
        chkOverrideAntiVirus.CheckState = 1
        chkOverrideWindowsFirewall.CheckState = 1
    End Sub
    Private Sub imgServicePack2CheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgServicePack2CheckHKCU.Click
        chkDisablePopupForRunningFilesYouDownloadFromInternet.CheckState = 1
        chkDisableInformationBarPromptInInternetExplorer.CheckState = 1
        chkRemoveDisplayOfZoneInfomationInFileProperties.CheckState = 1
    End Sub
#End Region

#Region "    Applications         "
    '            Clicks             For ImageBoxes for %Tabs% = Applications
    Private Sub imgAppsPage2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgAppsPage2.Click
        ' Tabs() runs before this panel is made visible. Every panel switch here uses that same
        ' two-step order.
        Tabs()
        frmApplications2.Visible = True
    End Sub
    Private Sub imgAppsPage1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgAppsPage1.Click
        Tabs()
        frmApplications.Visible = True
    End Sub
    Private Sub imgApps2CheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgApps2CheckAll.Click
        ' This list is identical to the HKCU list below, so every option on Applications page 2 is
        ' set by the HKCU button. An option from another hive would go here and in UnCheckAll, but
        ' not in the HKCU handler.
        chkRegisterWinZIP.CheckState = 1
        chkRegistercoverXP.CheckState = 1
    End Sub
    Private Sub imgApps2UnCheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgApps2UnCheckAll.Click
        ' This must clear exactly the boxes that Check-all sets. Otherwise a box checked by
        ' Check-all survives UnCheckAll.
        chkRegisterWinZIP.CheckState = 0
        chkRegistercoverXP.CheckState = 0
    End Sub
    Private Sub imgApps2CheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgApps2CheckHKCU.Click
        chkRegisterWinZIP.CheckState = 1
        chkRegistercoverXP.CheckState = 1
    End Sub
#End Region

#Region "    Start Menu-TaskBar         "
    '            Clicks             For ImageBoxes for %Tabs% = Start Menu-TaskBar
    Private Sub imgStartMenuTaskBarCheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgStartMenuTaskBarCheckAll.Click
        ' The twelve boxes here split exactly across the hive handlers: 3 HKLM + 8 HKCU + 1 HKCR =
        ' 12. A new option goes here, in UnCheckAll and in exactly one hive handler. Otherwise the
        ' three hive buttons together no longer match Check-all.
        chkDisableLanguageBarFromTaskbar.CheckState = 1
        chkDisableGroupingOfSimilarTaskbarButtons.CheckState = 1
        chkDisableAutoHidingOfInactiveTaskbarIcons.CheckState = 1
        chkSortStartMenuAndFavoritesInAlphabeticalOrder.CheckState = 1
        chkDisableStartMenuPoppingUpOnFirstBoot.CheckState = 1
        chkDisableHighlightingOfNewApplicationsInStartMenu.CheckState = 1
        chkAddAdministrativeToolsToTheStartMenu.CheckState = 1
        chkRemoveLogoffFromStartMenu.CheckState = 1
        chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu.CheckState = 1
        chkRemoveFrequentlyAccessedProgramsListFromStartMenu.CheckState = 1
        chkLockTheTaskBar.CheckState = 1
        chkRemoveUsernameFromTheStartMenu.CheckState = 1
    End Sub
    Private Sub imgStartMenuTaskBarUnCheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgStartMenuTaskBarUnCheckAll.Click
        ' This mirrors CheckAll box for box, setting 0 (Unchecked) instead of 1.
        chkDisableLanguageBarFromTaskbar.CheckState = 0
        chkDisableGroupingOfSimilarTaskbarButtons.CheckState = 0
        chkDisableAutoHidingOfInactiveTaskbarIcons.CheckState = 0
        chkSortStartMenuAndFavoritesInAlphabeticalOrder.CheckState = 0
        chkDisableStartMenuPoppingUpOnFirstBoot.CheckState = 0
        chkDisableHighlightingOfNewApplicationsInStartMenu.CheckState = 0
        chkAddAdministrativeToolsToTheStartMenu.CheckState = 0
        chkRemoveLogoffFromStartMenu.CheckState = 0
        chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu.CheckState = 0
        chkRemoveFrequentlyAccessedProgramsListFromStartMenu.CheckState = 0
        chkLockTheTaskBar.CheckState = 0
        chkRemoveUsernameFromTheStartMenu.CheckState = 0
    End Sub
    Private Sub imgStartMenuTaskBarCheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgStartMenuTaskBarCheckHKLM.Click
        ' Keep the three hive lists disjoint. A box listed under two hives would be checked by
        ' either button, and the counts against CheckAll would no longer add up.
        chkDisableAutoHidingOfInactiveTaskbarIcons.CheckState = 1
        chkDisableStartMenuPoppingUpOnFirstBoot.CheckState = 1
        chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu.CheckState = 1
    End Sub
    Private Sub imgStartMenuTaskBarCheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgStartMenuTaskBarCheckHKCU.Click
        chkDisableGroupingOfSimilarTaskbarButtons.CheckState = 1
        chkSortStartMenuAndFavoritesInAlphabeticalOrder.CheckState = 1
        chkDisableHighlightingOfNewApplicationsInStartMenu.CheckState = 1
        chkAddAdministrativeToolsToTheStartMenu.CheckState = 1
        chkRemoveLogoffFromStartMenu.CheckState = 1
        chkRemoveFrequentlyAccessedProgramsListFromStartMenu.CheckState = 1
        chkLockTheTaskBar.CheckState = 1
        chkRemoveUsernameFromTheStartMenu.CheckState = 1
    End Sub
    Private Sub imgStartMenuTaskBarCheckHKCR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgStartMenuTaskBarCheckHKCR.Click
        chkDisableLanguageBarFromTaskbar.CheckState = 1
    End Sub
#End Region

#Region "    Desktop              "
    '            Clicks             For ImageBoxes for %Tabs% = Desktop
    Private Sub imgDesktopCheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgDesktopCheckAll.Click
        ' There are sixteen boxes here, each covered once by the hive handlers: 12 HKLM + 2 HKCR +
        ' 2 HKCU = 16. A new option follows the same rule as on the Start Menu tab: add it here,
        ' in UnCheckAll and in one hive handler.
        chkSortMYComputerAboveMYDocumentsOnDesktop.CheckState = 1
        chkDisableDesktopCleanupWizard.CheckState = 1
        chkRemoveShotcutToInNewShorcuts.CheckState = 1
        chkRemoveArrowsFromShortcuts.CheckState = 1
        chkPutMYComputerShortcutOnDesktop.CheckState = 1
        chkPutMYNetworkPlacesShortcutOnDesktop.CheckState = 1
        chkPutMYDocumentsShortcutOnDesktop.CheckState = 1
        chkPutPrintersShortcutOnDesktop.CheckState = 1
        chkPutControlPanelShortcutOnDesktop.CheckState = 1
        chkPutScheduledTasksShortcutOnDesktop.CheckState = 1
        chkPutOutlookInboxShortcutOnDesktop.CheckState = 1
        chkPutMSNShortcutOnDesktop.CheckState = 1
        chkPutAOLShortcutOnDesktop.CheckState = 1
        chkPutDialupShortcutOnDesktop.CheckState = 1
        chkPutMYBluetoothPlacesShortcutOnDesktop.CheckState = 1
        chkShowWindowsVersionOnDesktop.CheckState = 1
    End Sub
    Private Sub imgDesktopUnCheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgDesktopUnCheckAll.Click
        ' This mirrors CheckAll box for box, setting 0 (Unchecked) instead of 1.
        chkSortMYComputerAboveMYDocumentsOnDesktop.CheckState = 0
        chkDisableDesktopCleanupWizard.CheckState = 0
        chkRemoveShotcutToInNewShorcuts.CheckState = 0
        chkRemoveArrowsFromShortcuts.CheckState = 0
        chkPutMYComputerShortcutOnDesktop.CheckState = 0
        chkPutMYNetworkPlacesShortcutOnDesktop.CheckState = 0
        chkPutMYDocumentsShortcutOnDesktop.CheckState = 0
        chkPutPrintersShortcutOnDesktop.CheckState = 0
        chkPutControlPanelShortcutOnDesktop.CheckState = 0
        chkPutScheduledTasksShortcutOnDesktop.CheckState = 0
        chkPutOutlookInboxShortcutOnDesktop.CheckState = 0
        chkPutMSNShortcutOnDesktop.CheckState = 0
        chkPutAOLShortcutOnDesktop.CheckState = 0
        chkPutDialupShortcutOnDesktop.CheckState = 0
        chkPutMYBluetoothPlacesShortcutOnDesktop.CheckState = 0
        chkShowWindowsVersionOnDesktop.CheckState = 0
    End Sub
    Private Sub imgDesktopCheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgDesktopCheckHKLM.Click
        chkDisableDesktopCleanupWizard.CheckState = 1
        chkPutMYComputerShortcutOnDesktop.CheckState = 1
        chkPutMYNetworkPlacesShortcutOnDesktop.CheckState = 1
        chkPutMYDocumentsShortcutOnDesktop.CheckState = 1
        chkPutPrintersShortcutOnDesktop.CheckState = 1
        chkPutControlPanelShortcutOnDesktop.CheckState = 1
        chkPutScheduledTasksShortcutOnDesktop.CheckState = 1
        chkPutOutlookInboxShortcutOnDesktop.CheckState = 1
        chkPutMSNShortcutOnDesktop.CheckState = 1
        chkPutAOLShortcutOnDesktop.CheckState = 1
        chkPutDialupShortcutOnDesktop.CheckState = 1
        chkPutMYBluetoothPlacesShortcutOnDesktop.CheckState = 1
    End Sub
    Private Sub imgDesktopCheckHKCR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgDesktopCheckHKCR.Click
        chkSortMYComputerAboveMYDocumentsOnDesktop.CheckState = 1
        chkRemoveArrowsFromShortcuts.CheckState = 1
    End Sub
    Private Sub imgDesktopCheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgDesktopCheckHKCU.Click
        chkRemoveShotcutToInNewShorcuts.CheckState = 1
        chkShowWindowsVersionOnDesktop.CheckState = 1
    End Sub
    Private Sub imgDesktop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgDesktop.Click
        ' The panel is shown only after Tabs() has run, the same order as the other panel
        ' switches.
        Tabs()
        frmDesktop.Visible = True
    End Sub
    Private Sub imgStartMenuTaskBar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgStartMenuTaskBar.Click
        Tabs()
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
    Private Sub txtIEHomePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtIEHomePage.Click
        txtIEHomePage.Text = ""
    End Sub
    Private Sub txtIEWindowTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtIEWindowTitle.Click
        txtIEWindowTitle.Text = ""
    End Sub
    '            For Codes Tab---------------------------------------------------
    Private Sub txtNamecoverXP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtNamecoverXP.Click
        txtNamecoverXP.Text = ""
    End Sub
    Private Sub txtNamemirc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtNamemirc.Click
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
        txtNameWinZIP.Text = ""
    End Sub
    Private Sub txtPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtPassword.Click
        txtPassword.Text = ""
    End Sub
    Private Sub txtRegisteredOrganization_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtRegisteredOrganization.Click
        txtRegisteredOrganization.Text = ""
    End Sub
    Private Sub txtCodecoverXP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtCodecoverXP.Click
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
        txtCodeWinZIP.Text = ""
    End Sub
    Private Sub txtUsername_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtUsername.Click
        txtUsername.Text = ""
    End Sub
    Private Sub txtWMPWindowTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtWMPWindowTitle.Click
        txtWMPWindowTitle.Text = ""
    End Sub
#End Region

#Region "    Explorer 2           "
    '            Clicks             For ImageBoxes for %Tabs% = Explorer2
    Private Sub imgExplorer2CheckHKCR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgExplorer2CheckHKCR.Click
        chkDisableWindowsPictureAndFaxViewer.CheckState = 1
    End Sub
    Private Sub imgMenusCheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles imgMenusCheckHKCU.Click
        chkRemoveToolbarsFromTaskbarRightClickMenu.CheckState = 1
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
        txtCustomLogonBoxPath.Text = ""
    End Sub
    Private Sub txtSetInfoAppearAboveNamePath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtSetInfoAppearAboveNamePath.Click
        txtSetInfoAppearAboveNamePath.Text = ""
    End Sub
#End Region

#Region " Default Forms      "
    '            Clicks       For ImageBoxe and Forms
    Private Sub imgLogo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgLogo.Click
        ' The same Tabs()-then-show order as the other panel switches.
        Tabs()
        frmMain.Visible = True
        ' Select comes after the panel is made visible. A control cannot take focus while it or a
        ' container is hidden, so calling it earlier can leave focus where it was.
        TextBox1.Select()
    End Sub
#End Region
End Class
