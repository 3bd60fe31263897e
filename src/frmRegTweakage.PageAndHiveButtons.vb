' Click handlers for the image buttons on the tweak form, which come in two kinds: page buttons
' that call Tabs and then make one panel visible, and bulk buttons that set a fixed list of check
' boxes to Checked or Unchecked. The bulk buttons are either Check All and Uncheck All pairs for
' one page, or check-only buttons named after a registry hive (HKLM, HKCU, HKCR, HKU) that tick
' one group of a page's boxes. The panels and check boxes are fields of the form shared across
' handlers, so a box named in one list usually has to be named in its partner lists too. Apart
' from whatever Tabs does, these handlers change only which panel is visible and which boxes are
' ticked; none of them touches the registry directly.
Partial Friend Class frmRegTweakage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the first services panel and has the same body as imgServicesPage1_Click, so the two
    ''' buttons give the same result only while both bodies stay in step. Tabs runs before the panel
    ''' is shown, so the visibility set here is what the user sees when the click returns.
    ''' </summary>
    Private Sub imgServices_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgServices.Click
        Tabs()
        ' This comes after Tabs on purpose: reversing the two steps would let Tabs act on
        ' frmServices after it had been made visible.
        frmServices.Visible = True
    End Sub

    ''' <summary>
    ''' Ticks all eleven boxes of the second services page. The list is identical to
    ''' imgServices2CheckHKLM_Click, so on this page Check All and the HKLM button have the same
    ''' effect. A box added to this page has to go into both lists and into
    ''' imgServices2UnCheckAll_Click.
    ''' </summary>
    Private Sub imgServices2CheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgServices2CheckAll.Click
        ' Assigning CheckState.Checked also makes Checked True, and WinForms raises a box's change
        ' events only when its state actually changes. A box that is already ticked therefore
        ' fires nothing.
        chkDisableTelephonyService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableWirelessZeroConfigurationService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableTCPIPNetBIOSHelperService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableRemoteDesktopHelpSessionManagerService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableRoutingAndRemoteAccessService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableClipBookService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableIndexingService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableRemoteRegistryService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableUniversalPlugnPlayService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableWindowsTimeService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableSystemRestoreService.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    ''' <summary>
    ''' Mirror of imgServices2CheckAll_Click, with the same eleven boxes in the same order, each set
    ''' to Unchecked. A box left in the Indeterminate state also ends Unchecked, because CheckState
    ''' is assigned directly.
    ''' </summary>
    Private Sub imgServices2UnCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgServices2UnCheckAll.Click
        chkDisableTelephonyService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableWirelessZeroConfigurationService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableTCPIPNetBIOSHelperService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableRemoteDesktopHelpSessionManagerService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableRoutingAndRemoteAccessService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableClipBookService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableIndexingService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableRemoteRegistryService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableUniversalPlugnPlayService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableWindowsTimeService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableSystemRestoreService.CheckState = System.Windows.Forms.CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' Ticks the twenty-two boxes of the first services page. The set is exactly the union of
    ''' imgServicesCheckHKLM_Click (twenty-one boxes) and imgServicesCheckHKCR_Click (one box).
    ''' Pressing both hive buttons therefore leaves the boxes as this button does, since 21 + 1 = 22
    ''' with no overlap.
    ''' </summary>
    Private Sub imgServicesCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgServicesCheckAll.Click
        chkDisableAutomaticUpdatesService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableBuiltInWindowsCDBurningService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableWindowsFileProtectionService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableMessengerService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableErrorReportingService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableUPSService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableRemoteDesktopService.CheckState = System.Windows.Forms.CheckState.Checked
        ' chkDisableWindowsZIPService is the one box in this list that the HKLM button leaves out;
        ' only imgServicesCheckHKCR_Click ticks it on its own.
        chkDisableWindowsZIPService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableNVIDIADriverHelperService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableFirewallService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableTelnetService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableWebClientService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableUploadManagerService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableThemesService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableProtectedStorageService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableFastUserSwitchingService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableComputerBrowserService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableAlerterService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableHelpAndSupportService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableTaskSchedulerService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableSecondaryLogOnService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisablePerformanceLogsAndAlertsService.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    ''' <summary>
    ''' Selects the first services page, with the same two steps as imgServices_Click, so both
    ''' buttons lead to frmServices.
    ''' </summary>
    Private Sub imgServicesPage1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgServicesPage1.Click
        Tabs()
        frmServices.Visible = True
    End Sub

    ''' <summary>
    ''' Selects the second services page. Tabs is called before frmServices2 is made visible,
    ''' following the same order as every other page button in this file.
    ''' </summary>
    Private Sub imgServicesPage2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgServicesPage2.Click
        Tabs()
        frmServices2.Visible = True
    End Sub

    ''' <summary>
    ''' Clears the same twenty-two boxes that imgServicesCheckAll_Click ticks, in the same order. No
    ''' hive button clears boxes, so a box ticked by imgServicesCheckHKLM_Click or
    ''' imgServicesCheckHKCR_Click is reset only by this handler or by the user.
    ''' </summary>
    Private Sub imgServicesUnCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgServicesUnCheckAll.Click
        chkDisableAutomaticUpdatesService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableBuiltInWindowsCDBurningService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableWindowsFileProtectionService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableMessengerService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableErrorReportingService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableUPSService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableRemoteDesktopService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableWindowsZIPService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableNVIDIADriverHelperService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableFirewallService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableTelnetService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableWebClientService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableUploadManagerService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableThemesService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableProtectedStorageService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableFastUserSwitchingService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableComputerBrowserService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableAlerterService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableHelpAndSupportService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableTaskSchedulerService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableSecondaryLogOnService.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisablePerformanceLogsAndAlertsService.CheckState = System.Windows.Forms.CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' Shows the startup and shutdown panel, calling Tabs first like the other page buttons.
    ''' </summary>
    Private Sub imgStartupShutdown_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgStartupShutdown.Click
        Tabs()
        frmStartupShutdown.Visible = True
    End Sub

    ''' <summary>
    ''' Ticks all twelve startup and shutdown boxes. This handler and
    ''' imgStartupShutdownUnCheckAll_Click must list the same boxes to stay true opposites.
    ''' </summary>
    Private Sub imgStartupShutdownCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgStartupShutdownCheckAll.Click
        chkDisableWelcomeToWindowsSplashScreen.CheckState = System.Windows.Forms.CheckState.Checked
        chkSpeedUpShutdown.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableAutomaticRestartInTheEventOfABSOD.CheckState = System.Windows.Forms.CheckState.Checked
        chkPrefetcherTweak.CheckState = System.Windows.Forms.CheckState.Checked
        chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableGroupPolicyDuplication.CheckState = System.Windows.Forms.CheckState.Checked
        chkClearThePageFileAtSystemShutdown.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableHibernation.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableNeroCheckFromStartup.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableMSNFromStartup.CheckState = System.Windows.Forms.CheckState.Checked
        chkPowerComputerOffAfterShutdown.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableAnyDVDFromStartup.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    ''' <summary>
    ''' Clears the twelve boxes ticked by imgStartupShutdownCheckAll_Click, in the same order, and
    ''' leaves each one Unchecked even if it was Indeterminate.
    ''' </summary>
    Private Sub imgStartupShutdownUnCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgStartupShutdownUnCheckAll.Click
        chkDisableWelcomeToWindowsSplashScreen.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSpeedUpShutdown.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableAutomaticRestartInTheEventOfABSOD.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPrefetcherTweak.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableGroupPolicyDuplication.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkClearThePageFileAtSystemShutdown.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableHibernation.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableNeroCheckFromStartup.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableMSNFromStartup.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPowerComputerOffAfterShutdown.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableAnyDVDFromStartup.CheckState = System.Windows.Forms.CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' Ticks all seventeen application boxes. The list splits exactly between
    ''' imgAppsCheckHKLM_Click (five boxes) and imgAppsCheckHKCU_Click (twelve boxes), and no box is
    ''' in both (5 + 12 = 17). Pressing both hive buttons therefore matches this button.
    ''' </summary>
    Private Sub imgAppsCheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAppsCheckAll.Click
        chkDisableAdobeEULA.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnablePlexToolsUpgradeInstallAsFullVersion.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableMSNMessengerLoadingWithOutlookExpress.CheckState = System.Windows.Forms.CheckState.Checked
        ' This box sits next to its Outlook Express sibling here, but the two belong to different
        ' hive groups: the Outlook Express box is in the HKLM list and this one is in the HKCU
        ' list.
        chkDisableMSNMessengerLoadingWithOutlook2003.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnableStatusBarInNotepad.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnableTahomaFontInNotepad.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnableWordWrapInNotepad.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnableOpeningOfnfoFilesInNotepad.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableAdobeAutomaticUpdates.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableAdobeSplashScreen.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnableRealCDRecordingSpeedInNero.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableTrayIconForTakingSurveyInOffice2k3.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnableLiveScrollingInMicrosoftWord.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableEULADialogInMSPowerPointViewer2003.CheckState = System.Windows.Forms.CheckState.Checked
        chkRegisterWinImage.CheckState = System.Windows.Forms.CheckState.Checked
        chkRegistermirc.CheckState = System.Windows.Forms.CheckState.Checked
        chkRegisterWinISO.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    ''' <summary>
    ''' Clears the seventeen boxes set by imgAppsCheckAll_Click. Nothing derives one list from the
    ''' other, so adding or removing an application box means editing both, and also the hive list
    ''' it belongs to.
    ''' </summary>
    Private Sub imgAppsUnCheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAppsUnCheckAll.Click
        chkDisableAdobeEULA.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkEnablePlexToolsUpgradeInstallAsFullVersion.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableMSNMessengerLoadingWithOutlookExpress.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableMSNMessengerLoadingWithOutlook2003.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkEnableStatusBarInNotepad.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkEnableTahomaFontInNotepad.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkEnableWordWrapInNotepad.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkEnableOpeningOfnfoFilesInNotepad.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableAdobeAutomaticUpdates.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableAdobeSplashScreen.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkEnableRealCDRecordingSpeedInNero.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableTrayIconForTakingSurveyInOffice2k3.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkEnableLiveScrollingInMicrosoftWord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableEULADialogInMSPowerPointViewer2003.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkRegisterWinImage.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkRegistermirc.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkRegisterWinISO.CheckState = System.Windows.Forms.CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' Shows frmApplications, after Tabs has run.
    ''' </summary>
    Private Sub imgApps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgApps.Click
        Tabs()
        frmApplications.Visible = True
    End Sub

    ''' <summary>
    ''' Ticks the nine boxes of the second Internet Explorer page. It pairs with
    ''' imgInternetExplorer2UnCheckAll_Click, which has to name the same nine boxes.
    ''' </summary>
    Private Sub imgInternetExplorer2CheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgInternetExplorer2CheckAll.Click
        chkDisableSpyingByWebsites.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnableGoogleAsMainDefaultSearchPage.CheckState = System.Windows.Forms.CheckState.Checked
        chkUseSmoothScrolling.CheckState = System.Windows.Forms.CheckState.Checked
        chkSetHowLongHistoryIsStored.CheckState = System.Windows.Forms.CheckState.Checked
        chkLaunchIEBrowserInSeperateProcesses.CheckState = System.Windows.Forms.CheckState.Checked
        chkRemoveNortonAntivirusFromIEToolbarList.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableIEWindowsFromBeingReUsed.CheckState = System.Windows.Forms.CheckState.Checked
        chkSetInternetExplorerToFullScreen.CheckState = System.Windows.Forms.CheckState.Checked
        chkLockDefaultBrowser.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    ''' <summary>
    ''' Clears the same nine boxes that imgInternetExplorer2CheckAll_Click ticks, in the same order.
    ''' </summary>
    Private Sub imgInternetExplorer2UnCheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgInternetExplorer2UnCheckAll.Click
        chkDisableSpyingByWebsites.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkEnableGoogleAsMainDefaultSearchPage.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkUseSmoothScrolling.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSetHowLongHistoryIsStored.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkLaunchIEBrowserInSeperateProcesses.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkRemoveNortonAntivirusFromIEToolbarList.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDisableIEWindowsFromBeingReUsed.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSetInternetExplorerToFullScreen.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkLockDefaultBrowser.CheckState = System.Windows.Forms.CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' Shows the second Internet Explorer panel, calling Tabs first so that this assignment is the
    ''' last change to the panels on this click.
    ''' </summary>
    Private Sub imgInternetExplorerPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgInternetExplorerPage2.Click
        Tabs()
        frmInternetExplorer2.Visible = True
    End Sub

    ''' <summary>
    ''' Counterpart of imgInternetExplorerPage2_Click for the first Internet Explorer panel,
    ''' frmInternetExplorer, using the same Tabs-then-show order.
    ''' </summary>
    Private Sub imgInternetExplorerPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgInternetExplorerPage1.Click
        Tabs()
        frmInternetExplorer.Visible = True
    End Sub

    ''' <summary>
    ''' Ticks the HKLM group of the first services page: every box in imgServicesCheckAll_Click
    ''' except chkDisableWindowsZIPService, giving twenty-one boxes. The order is the Check All
    ''' order with that one box removed, so any change events fire in that sequence.
    ''' </summary>
    Private Sub imgServicesCheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgServicesCheckHKLM.Click
        chkDisableAutomaticUpdatesService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableBuiltInWindowsCDBurningService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableWindowsFileProtectionService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableMessengerService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableErrorReportingService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableUPSService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableRemoteDesktopService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableNVIDIADriverHelperService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableFirewallService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableTelnetService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableWebClientService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableUploadManagerService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableThemesService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableProtectedStorageService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableFastUserSwitchingService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableComputerBrowserService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableAlerterService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableHelpAndSupportService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableTaskSchedulerService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableSecondaryLogOnService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisablePerformanceLogsAndAlertsService.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    ''' <summary>
    ''' Ticks the only first-page services box grouped under HKCR. Together with
    ''' imgServicesCheckHKLM_Click it covers the whole Check All list.
    ''' </summary>
    Private Sub imgServicesCheckHKCR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgServicesCheckHKCR.Click
        chkDisableWindowsZIPService.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    ''' <summary>
    ''' Ticks the same eleven boxes as imgServices2CheckAll_Click. Every box on the second services
    ''' page is in the HKLM group, so this button and Check All have the same effect.
    ''' </summary>
    Private Sub imgServices2CheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgServices2CheckHKLM.Click
        chkDisableTelephonyService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableWirelessZeroConfigurationService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableTCPIPNetBIOSHelperService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableRemoteDesktopHelpSessionManagerService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableRoutingAndRemoteAccessService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableClipBookService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableIndexingService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableRemoteRegistryService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableUniversalPlugnPlayService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableWindowsTimeService.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableSystemRestoreService.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    ''' <summary>
    ''' Ticks the seven My Computer boxes grouped under HKLM. It only ticks boxes, so any box it
    ''' sets stays ticked until the user clears it.
    ''' </summary>
    Private Sub imgMYCompCheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMYCompCheckHKLM.Click
        chkAddControlPanel.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddDeviceManager.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddPrintersAndFaxesToMYComputer.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddRecycleBinToMYComputer.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddNetworkConnectionsToMYComputer.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddAdministrativeToolsToMYComputer.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddScheduledTasksToMYComputer.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    ''' <summary>
    ''' Ticks the HKCR group of My Computer boxes, eleven distinct boxes in all. Setting a box that
    ''' is already Checked changes nothing and raises no event, so naming a box again in the list
    ''' gives the same end state as naming it once.
    ''' </summary>
    Private Sub imgMYCompCheckHKCR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMYCompCheckHKCR.Click
        chkAddServices.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddAddRemovePrograms.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddServices.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddRegistryEditor.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddLogOff.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddReboot.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddShutdown.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddMsConfigToRightClickOfMYComputer.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddSoundAndAudioDevicesToRightClickOfMYComputer.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddInternetPropertiesToRightClickOfMYComputer.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddWindowsSecurityCenterToRightClickOfMYComputer.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddWindowsFirewallToRightClickOfMYComputer.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    ''' <summary>
    ''' Ticks five security boxes. None of them is also in imgSecurityCheckHKCU_Click, so pressing
    ''' both security hive buttons ticks eleven distinct boxes (5 + 6).
    ''' </summary>
    Private Sub imgSecurityCheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgSecurityCheckHKLM.Click
        chkDisableRightClick.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableAllAccessToControlPanel.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableDefaultHiddenShares.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableCtrlAltDel.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableWindowsInstaller.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    ''' <summary>
    ''' Checks the six security boxes filed under HKCU. chkDisableAllAccessToControlPanel is filed
    ''' under HKLM, so only imgSecurityCheckHKLM_Click checks it.
    ''' </summary>
    Private Sub imgSecurityCheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgSecurityCheckHKCU.Click
        chkDisableFolderOptions.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableInternetOptionsFromToolsMenu.CheckState = System.Windows.Forms.CheckState.Checked
        chkHideScreensaverSettings.CheckState = System.Windows.Forms.CheckState.Checked
        chkFixDSOExploit.CheckState = System.Windows.Forms.CheckState.Checked
        chkPromptForPasswordOnResume.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableRegistryEditingTools.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    ''' <summary>
    ''' Ticks the three multimedia boxes grouped under HKCR. Each of the three multimedia hive
    ''' buttons (HKCR, HKCU, HKLM) sets three boxes, and no box is in more than one of them, nine in
    ''' total.
    ''' </summary>
    Private Sub imgMultimediaCheckHKCR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMultimediaCheckHKCR.Click
        chkDisablePreviewOfMovieFileFormats.CheckState = System.Windows.Forms.CheckState.Checked
        chkSpeedUpAccessToAVIMediaFiles.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableMediaPlayerRightClickOptions.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    ''' <summary>
    ''' Ticks the three multimedia boxes grouped under HKCU; they do not overlap with the HKCR or
    ''' HKLM multimedia lists.
    ''' </summary>
    Private Sub imgMultimediaCheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMultimediaCheckHKCU.Click
        chkShowVolumeIconInTheTaskTray.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnableDVDSupportInWMP.CheckState = System.Windows.Forms.CheckState.Checked
        chkChangeTheWMPWindowTitle.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    ''' <summary>
    ''' Ticks the three multimedia boxes grouped under HKLM, completing the nine multimedia boxes
    ''' set by the hive buttons.
    ''' </summary>
    Private Sub imgMultimediaCheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMultimediaCheckHKLM.Click
        chkMediaPlayerEULAAutoaccept.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableCodecDownloadsInWMP.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnableMP3EncodingFromRightClickWhileBrowsing.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    ''' <summary>
    ''' Ticks the seven logon boxes grouped under HKLM. chkSetLogonBoxBackgroundImage is left to
    ''' imgLogonCheckHKU_Click, so the two logon buttons together tick eight distinct boxes.
    ''' </summary>
    Private Sub imgLogonCheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLogonCheckHKLM.Click
        chkShowAdministratorOnTheWelcomeScreen.CheckState = System.Windows.Forms.CheckState.Checked
        chkHideWelcomeScreen.CheckState = System.Windows.Forms.CheckState.Checked
        chkAutoLogonToAccount.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableFastUserSwitching.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableUnreadMailMessageAtWelcomeScreen.CheckState = System.Windows.Forms.CheckState.Checked
        chkSetCustomLogonBox.CheckState = System.Windows.Forms.CheckState.Checked
        chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    ''' <summary>
    ''' Ticks the single logon box grouped under HKU. This is the only handler here named after HKU
    ''' rather than HKCU.
    ''' </summary>
    Private Sub imgLogonCheckHKU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLogonCheckHKU.Click
        chkSetLogonBoxBackgroundImage.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    ''' <summary>
    ''' Ticks the five application boxes grouped under HKLM, a subset of imgAppsCheckAll_Click that
    ''' shares no box with imgAppsCheckHKCU_Click.
    ''' </summary>
    Private Sub imgAppsCheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAppsCheckHKLM.Click
        chkDisableAdobeEULA.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnablePlexToolsUpgradeInstallAsFullVersion.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableMSNMessengerLoadingWithOutlookExpress.CheckState = System.Windows.Forms.CheckState.Checked
        ' The WinImage and WinISO boxes belong to this group, while chkRegistermirc belongs to the
        ' HKCU group, so pressing one of the two hive buttons ticks only part of the Register
        ' boxes.
        chkRegisterWinImage.CheckState = System.Windows.Forms.CheckState.Checked
        chkRegisterWinISO.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    ''' <summary>
    ''' Ticks the twelve application boxes grouped under HKCU. The order differs from
    ''' imgAppsCheckAll_Click, with the Outlook 2003 box near the end. The final states are the
    ''' same, but any change events fire in this order.
    ''' </summary>
    Private Sub imgAppsCheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAppsCheckHKCU.Click
        chkEnableStatusBarInNotepad.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnableTahomaFontInNotepad.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnableWordWrapInNotepad.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnableOpeningOfnfoFilesInNotepad.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableAdobeAutomaticUpdates.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableAdobeSplashScreen.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnableRealCDRecordingSpeedInNero.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableTrayIconForTakingSurveyInOffice2k3.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnableLiveScrollingInMicrosoftWord.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableEULADialogInMSPowerPointViewer2003.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableMSNMessengerLoadingWithOutlook2003.CheckState = System.Windows.Forms.CheckState.Checked
        chkRegistermirc.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    ''' <summary>
    ''' Ticks the four boxes of the second Explorer page that are grouped under HKLM. Its partner,
    ''' imgExplorer2CheckHKCU_Click, holds a separate list of eight boxes.
    ''' </summary>
    Private Sub imgExplorer2CheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgExplorer2CheckHKLM.Click
        chkForcedllsToUnloadFromMemory.CheckState = System.Windows.Forms.CheckState.Checked
        chkBypassTheRecycleBin.CheckState = System.Windows.Forms.CheckState.Checked
        chkSetSpaceRecycleBinUses.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnableCPUL2Cache.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    ''' <summary>
    ''' Ticks the eight boxes of the second Explorer page that are grouped under HKCU. There is no
    ''' overlap with the HKLM list, so the two buttons together tick twelve boxes.
    ''' </summary>
    Private Sub imgExplorer2CheckHKCU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgExplorer2CheckHKCU.Click
        chkDisableSearchDog.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableToggleKeysShortcut.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableFilterKeysShortcut.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableStickyKeysShortcut.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnableWindows2000FileSortingMethod.CheckState = System.Windows.Forms.CheckState.Checked
        chkRemoveSystemFoldersBaricade.CheckState = System.Windows.Forms.CheckState.Checked
        chkSetPowerScheme.CheckState = System.Windows.Forms.CheckState.Checked
        chkSetKeyboardLayout.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    ''' <summary>
    ''' Ticks the eight right-click and New menu boxes grouped under HKCR. Like every hive button
    ''' here, it sets Checked only and never clears a box.
    ''' </summary>
    Private Sub imgMenusCheckHKCR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMenusCheckHKCR.Click
        chkAddCopyToToRightClickMenu.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddMoveToToRightClickMenu.CheckState = System.Windows.Forms.CheckState.Checked
        chkRemoveNvidiaDesktopContextMenuForDigitalDisplays.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddRegisterUnregisterToTheContextMenuFordllFiles.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddRegisterUnregisterToTheContextMenuForocxFiles.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddCommandPromptToRightClickMenu.CheckState = System.Windows.Forms.CheckState.Checked
        chkRemoveBriefcaseAndRichTextDocumentFromNewMenu.CheckState = System.Windows.Forms.CheckState.Checked
        chkAddEmptyRecycleBinToRightClickMenu.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    ''' <summary>
    ''' Ticks the ten boxes of the first Explorer page that are grouped under HKLM. A box that is
    ''' already ticked is left as it is and raises no change event.
    ''' </summary>
    Private Sub imgExplorerCheckHKLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgExplorerCheckHKLM.Click
        chkDisableScreenSaver.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableWindowsTourBubblePopup.CheckState = System.Windows.Forms.CheckState.Checked
        chkForceTheControlPanelClassicDisplayStyle.CheckState = System.Windows.Forms.CheckState.Checked
        chkSpeedUpOpeningOfMYComputerAndExplorer.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnableDetailedInfoInDeviceManager.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableWindowsLogoKeys.CheckState = System.Windows.Forms.CheckState.Checked
        chkDisableBrowseWebForProgramToOpenUnknownExtensions.CheckState = System.Windows.Forms.CheckState.Checked
        chkChangeWindowsRegisteredOwnerOrganization.CheckState = System.Windows.Forms.CheckState.Checked
        chkEnableOpeningOf16bitAppsInSeperateMemorySpace.CheckState = System.Windows.Forms.CheckState.Checked
        chkRemoveAlexaSpyware.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
End Class
