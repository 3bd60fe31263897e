Partial Friend Class frmRegTweakage
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Opens the first Explorer page. imgExplorerPage1_Click does the same thing, so keep the two
	''' handlers alike.
	''' </summary>
	Private Sub imgExplorer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgExplorer.Click
		' Tabs runs before the page is made visible. Whatever Tabs sets is applied first, and the
		' Visible = True below has the final say for this page.
		Call Tabs()
		frmWindowsExplorer.Visible = True
	End Sub
	
	''' <summary>
	''' Ticks all 13 boxes on Explorer page 2. imgExplorer2UnCheckAll_Click must list the same 13
	''' boxes, so a box added to the page goes into both handlers. Setting CheckState raises
	''' CheckStateChanged only on boxes whose state actually changes. Boxes that are already ticked
	''' fire nothing.
	''' </summary>
	Private Sub imgExplorer2CheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgExplorer2CheckAll.Click
		' Each assignment finishes before the next line runs, including any CheckedChanged or
		' CheckStateChanged handler it sets off. The boxes therefore change one at a time in this
		' order, and a handler on an earlier box still sees the later boxes in their old state.
		chkDisableSearchDog.CheckState = System.Windows.Forms.CheckState.Checked
		' Setting CheckState works whether or not the box has ThreeState set, and moves an
		' Indeterminate box straight to Checked. From Indeterminate, the Checked property stays
		' True throughout, so that case raises CheckStateChanged but not CheckedChanged.
		chkEnableWindows2000FileSortingMethod.CheckState = System.Windows.Forms.CheckState.Checked
		chkForcedllsToUnloadFromMemory.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableToggleKeysShortcut.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableFilterKeysShortcut.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableStickyKeysShortcut.CheckState = System.Windows.Forms.CheckState.Checked
		chkRemoveSystemFoldersBaricade.CheckState = System.Windows.Forms.CheckState.Checked
		chkBypassTheRecycleBin.CheckState = System.Windows.Forms.CheckState.Checked
		chkSetSpaceRecycleBinUses.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableWindowsPictureAndFaxViewer.CheckState = System.Windows.Forms.CheckState.Checked
		chkSetPowerScheme.CheckState = System.Windows.Forms.CheckState.Checked
		chkSetKeyboardLayout.CheckState = System.Windows.Forms.CheckState.Checked
		' Worked case: if 4 of the 13 were already ticked, 9 of these assignments change a box and
		' 4 change nothing. Either way all 13 end up ticked.
		chkEnableCPUL2Cache.CheckState = System.Windows.Forms.CheckState.Checked
	End Sub
	
	''' <summary>
	''' Clears the same 13 boxes that imgExplorer2CheckAll_Click ticks. Keep the two lists in step.
	''' </summary>
	Private Sub imgExplorer2UnCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgExplorer2UnCheckAll.Click
		' Unchecked is the only state in which Checked is False. Any box that was Checked or
		' Indeterminate before this line raises both CheckedChanged and CheckStateChanged, and a
		' box that was already clear raises neither.
		chkDisableSearchDog.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkEnableWindows2000FileSortingMethod.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkForcedllsToUnloadFromMemory.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableToggleKeysShortcut.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableFilterKeysShortcut.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableStickyKeysShortcut.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRemoveSystemFoldersBaricade.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBypassTheRecycleBin.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSetSpaceRecycleBinUses.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableWindowsPictureAndFaxViewer.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSetPowerScheme.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSetKeyboardLayout.CheckState = System.Windows.Forms.CheckState.Unchecked
		' This list uses the same order as the tick-all list, so change events fire in the same
		' box order in both directions. Code that listens to several of these boxes sees the same
		' sequence whether the user ticks or clears.
		chkEnableCPUL2Cache.CheckState = System.Windows.Forms.CheckState.Unchecked
	End Sub
	
	''' <summary>
	''' Ticks all 19 boxes on Explorer page 1, and only those. Page 2 boxes are left as they are.
	''' imgExplorerUnCheckAll_Click must cover the same 19 boxes.
	''' </summary>
	Private Sub imgExplorerCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgExplorerCheckAll.Click
		' Each box is set to a fixed value, with no test of its current state or of any other box.
		' Pressing the button twice gives the same result as pressing it once, and the second
		' press raises no change events.
		chkHideProtectedSystemFiles.CheckState = System.Windows.Forms.CheckState.Checked
		chkShowProtectedSystemFiles.CheckState = System.Windows.Forms.CheckState.Checked
		chkShowFileExtensions.CheckState = System.Windows.Forms.CheckState.Checked
		chkShowExtendedFileExtensions.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableScreenSaver.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableTheBalloonTips.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableWindowsTourBubblePopup.CheckState = System.Windows.Forms.CheckState.Checked
		chkForceTheControlPanelClassicDisplayStyle.CheckState = System.Windows.Forms.CheckState.Checked
		chkSpeedUpOpeningOfMYComputerAndExplorer.CheckState = System.Windows.Forms.CheckState.Checked
		chkEnableRenamingOfRecycleBin.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableRecycleBinDeleteConfirmation.CheckState = System.Windows.Forms.CheckState.Checked
		chkEnableDetailedInfoInDeviceManager.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableWindowsLogoKeys.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableSystemBeeps.CheckState = System.Windows.Forms.CheckState.Checked
		chkEnableKeyboardNumLock.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableBrowseWebForProgramToOpenUnknownExtensions.CheckState = System.Windows.Forms.CheckState.Checked
		chkChangeWindowsRegisteredOwnerOrganization.CheckState = System.Windows.Forms.CheckState.Checked
		chkEnableOpeningOf16bitAppsInSeperateMemorySpace.CheckState = System.Windows.Forms.CheckState.Checked
		' Last of the 19. A page 1 box missing from this list keeps its old state when the button
		' is pressed, while every listed box turns on.
		chkRemoveAlexaSpyware.CheckState = System.Windows.Forms.CheckState.Checked
	End Sub
	
	''' <summary>
	''' Same as imgExplorer_Click: the Explorer icon and the page 1 button both lead to
	''' frmWindowsExplorer.
	''' </summary>
	Private Sub imgExplorerPage1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgExplorerPage1.Click
		' These are the same two steps, in the same order, as imgExplorer_Click. If one handler is
		' changed and the other is not, the Explorer icon and the page 1 button leave the form in
		' different states.
		Call Tabs()
		frmWindowsExplorer.Visible = True
	End Sub
	
	''' <summary>
	''' Page 2 of the Explorer tweaks uses its own frame, frmWindowsExplorer2, and its own check and
	''' clear buttons.
	''' </summary>
	Private Sub imgExplorerPage2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgExplorerPage2.Click
		' Tabs runs before frmWindowsExplorer2 is shown, as it does for page 1. This handler sets
		' nothing on frmWindowsExplorer, so whether page 1 stays showing depends only on what Tabs
		' does.
		Call Tabs()
		frmWindowsExplorer2.Visible = True
	End Sub
	
	''' <summary>
	''' Clears the 19 Explorer page 1 boxes that imgExplorerCheckAll_Click ticks. Page 2 is not
	''' affected.
	''' </summary>
	Private Sub imgExplorerUnCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgExplorerUnCheckAll.Click
		' Worked case: if the user ticked 7 of the 19 page 1 boxes, these lines change those 7 and
		' leave the other 12 as they are, since those are already clear. Ticks on page 2 stay.
		chkHideProtectedSystemFiles.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkShowProtectedSystemFiles.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkShowFileExtensions.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkShowExtendedFileExtensions.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableScreenSaver.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableTheBalloonTips.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableWindowsTourBubblePopup.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkForceTheControlPanelClassicDisplayStyle.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSpeedUpOpeningOfMYComputerAndExplorer.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkEnableRenamingOfRecycleBin.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableRecycleBinDeleteConfirmation.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkEnableDetailedInfoInDeviceManager.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableWindowsLogoKeys.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableSystemBeeps.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkEnableKeyboardNumLock.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableBrowseWebForProgramToOpenUnknownExtensions.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkChangeWindowsRegisteredOwnerOrganization.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkEnableOpeningOf16bitAppsInSeperateMemorySpace.CheckState = System.Windows.Forms.CheckState.Unchecked
		' If imgExplorerCheckAll_Click gains a box and this list does not, that box can be ticked
		' by the tick-all button but never cleared by this one.
		chkRemoveAlexaSpyware.CheckState = System.Windows.Forms.CheckState.Unchecked
	End Sub
	
	''' <summary>
	''' Ticks all 19 Internet Explorer boxes. imgIEUnCheckAll_Click must list the same 19.
	''' </summary>
	Private Sub imgIECheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgIECheckAll.Click
		' This follows the same pattern as the Explorer handlers: a fixed list, a fixed value and
		' no reading of the current state. Reordering these lines leaves the end state unchanged
		' but changes the order in which any change events fire.
		chkDisableInternetExplorerSendInformationToTheInternetPrompt.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableInternetExplorerAutoCompletePrompt.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableInternetExplorerCookiePrivacyIconPrompt.CheckState = System.Windows.Forms.CheckState.Checked
		chkEnableInternetConnectionFirewall.CheckState = System.Windows.Forms.CheckState.Checked
		chkEnableInternetConnectionSharing.CheckState = System.Windows.Forms.CheckState.Checked
		chkAddGovernmentAndMilitaryToAutoURLSearches.CheckState = System.Windows.Forms.CheckState.Checked
		chkSetTheInternetExplorerWindowTitle.CheckState = System.Windows.Forms.CheckState.Checked
		chkSetTheInternetExplorerHomePage.CheckState = System.Windows.Forms.CheckState.Checked
		chkEmptyTemporaryInternetFilesFolderWhenBrowserIsClosed.CheckState = System.Windows.Forms.CheckState.Checked
		chkSkipInternetConnectionWizard.CheckState = System.Windows.Forms.CheckState.Checked
		chkMaxInternetExplorerSimultaneousDownloadsTo10.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableLinksFolderInFavorites.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableAutoReSizeOfImages.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableIEScriptDebugger.CheckState = System.Windows.Forms.CheckState.Checked
		chkRemoveAllInternetExplorerAddOns.CheckState = System.Windows.Forms.CheckState.Checked
		chkEnableInternetExplorerStatusBar.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableInstallOnDemandSettings.CheckState = System.Windows.Forms.CheckState.Checked
		chkRemoveGOButtonInAddressBar.CheckState = System.Windows.Forms.CheckState.Checked
		chkRemoveUnderlineFromLinks.CheckState = System.Windows.Forms.CheckState.Checked
	End Sub
	
	''' <summary>
	''' Clears the 19 Internet Explorer boxes that imgIECheckAll_Click ticks.
	''' </summary>
	Private Sub imgIEUnCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgIEUnCheckAll.Click
		' Every box ends Unchecked, however many were ticked before. If none were ticked, the 19
		' assignments change nothing and raise no events.
		chkDisableInternetExplorerSendInformationToTheInternetPrompt.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableInternetExplorerAutoCompletePrompt.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableInternetExplorerCookiePrivacyIconPrompt.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkEnableInternetConnectionFirewall.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkEnableInternetConnectionSharing.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAddGovernmentAndMilitaryToAutoURLSearches.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSetTheInternetExplorerWindowTitle.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSetTheInternetExplorerHomePage.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkEmptyTemporaryInternetFilesFolderWhenBrowserIsClosed.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSkipInternetConnectionWizard.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMaxInternetExplorerSimultaneousDownloadsTo10.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableLinksFolderInFavorites.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableAutoReSizeOfImages.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableIEScriptDebugger.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRemoveAllInternetExplorerAddOns.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkEnableInternetExplorerStatusBar.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableInstallOnDemandSettings.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRemoveGOButtonInAddressBar.CheckState = System.Windows.Forms.CheckState.Unchecked
		' Last of the 19. The tick-all and clear-all handlers share no list, so each new Internet
		' Explorer box needs a line here and one in imgIECheckAll_Click.
		chkRemoveUnderlineFromLinks.CheckState = System.Windows.Forms.CheckState.Unchecked
	End Sub
	
	''' <summary>
	''' Uses the same order as every other page button in this class: Tabs first, then Visible =
	''' True on the chosen page. Showing frmInternetExplorer is therefore the last thing the click
	''' does.
	''' </summary>
	Private Sub imgInternetExplorer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgInternetExplorer.Click
		Call Tabs()
		frmInternetExplorer.Visible = True
	End Sub
	
	''' <summary>
	''' Shows frmLogon after Tabs, in the same two-step order as the other page buttons, so any
	''' visibility change made by Tabs comes before this page is shown.
	''' </summary>
	Private Sub imgLogon_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgLogon.Click
		Call Tabs()
		frmLogon.Visible = True
	End Sub
	
	''' <summary>
	''' Ticks all 8 logon boxes. imgLogonUnCheckAll_Click must list the same 8.
	''' </summary>
	Private Sub imgLogonCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgLogonCheckAll.Click
		' The 8 logon boxes are set one at a time in this order. A handler on an earlier box runs
		' before the later boxes are ticked, so it cannot rely on seeing the others already on.
		chkShowAdministratorOnTheWelcomeScreen.CheckState = System.Windows.Forms.CheckState.Checked
		chkHideWelcomeScreen.CheckState = System.Windows.Forms.CheckState.Checked
		chkAutoLogonToAccount.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableFastUserSwitching.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableUnreadMailMessageAtWelcomeScreen.CheckState = System.Windows.Forms.CheckState.Checked
		chkSetCustomLogonBox.CheckState = System.Windows.Forms.CheckState.Checked
		chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt.CheckState = System.Windows.Forms.CheckState.Checked
		' This is the 8th logon box. The number of lines here and in imgLogonUnCheckAll_Click must
		' stay equal, box for box.
		chkSetLogonBoxBackgroundImage.CheckState = System.Windows.Forms.CheckState.Checked
	End Sub
	
	''' <summary>
	''' Clears the 8 logon boxes that imgLogonCheckAll_Click ticks.
	''' </summary>
	Private Sub imgLogonUnCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgLogonUnCheckAll.Click
		' This mirrors imgLogonCheckAll_Click, box for box and in the same order. Worked case:
		' with 3 of the 8 ticked, only those 3 lines change anything.
		chkShowAdministratorOnTheWelcomeScreen.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkHideWelcomeScreen.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAutoLogonToAccount.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableFastUserSwitching.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableUnreadMailMessageAtWelcomeScreen.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSetCustomLogonBox.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSetLogonBoxBackgroundImage.CheckState = System.Windows.Forms.CheckState.Unchecked
	End Sub
	
	''' <summary>
	''' Ticks all 9 context menu boxes. imgMenuUnCheckAll_Click must list the same 9.
	''' </summary>
	Private Sub imgMenuCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgMenuCheckAll.Click
		' The context menu boxes are ticked in this order. All 9 end Checked, whether each started
		' Unchecked, Checked or Indeterminate.
		chkAddCopyToToRightClickMenu.CheckState = System.Windows.Forms.CheckState.Checked
		chkAddMoveToToRightClickMenu.CheckState = System.Windows.Forms.CheckState.Checked
		chkRemoveNvidiaDesktopContextMenuForDigitalDisplays.CheckState = System.Windows.Forms.CheckState.Checked
		chkAddRegisterUnregisterToTheContextMenuFordllFiles.CheckState = System.Windows.Forms.CheckState.Checked
		chkAddRegisterUnregisterToTheContextMenuForocxFiles.CheckState = System.Windows.Forms.CheckState.Checked
		chkAddCommandPromptToRightClickMenu.CheckState = System.Windows.Forms.CheckState.Checked
		chkRemoveBriefcaseAndRichTextDocumentFromNewMenu.CheckState = System.Windows.Forms.CheckState.Checked
		chkRemoveToolbarsFromTaskbarRightClickMenu.CheckState = System.Windows.Forms.CheckState.Checked
		' Ninth and last context menu box. It also needs its Unchecked line in
		' imgMenuUnCheckAll_Click.
		chkAddEmptyRecycleBinToRightClickMenu.CheckState = System.Windows.Forms.CheckState.Checked
	End Sub
	
	''' <summary>
	''' Opens the context menu page after Tabs has run.
	''' </summary>
	Private Sub imgMenus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgMenus.Click
		Call Tabs()
		frmContextMenus.Visible = True
	End Sub
	
	''' <summary>
	''' Clears the 9 context menu boxes that imgMenuCheckAll_Click ticks.
	''' </summary>
	Private Sub imgMenuUnCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgMenuUnCheckAll.Click
		' Any of these 9 that started Indeterminate also ends Unchecked, since assigning Unchecked
		' replaces every other state.
		chkAddCopyToToRightClickMenu.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAddMoveToToRightClickMenu.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRemoveNvidiaDesktopContextMenuForDigitalDisplays.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAddRegisterUnregisterToTheContextMenuFordllFiles.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAddRegisterUnregisterToTheContextMenuForocxFiles.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAddCommandPromptToRightClickMenu.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRemoveBriefcaseAndRichTextDocumentFromNewMenu.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRemoveToolbarsFromTaskbarRightClickMenu.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAddEmptyRecycleBinToRightClickMenu.CheckState = System.Windows.Forms.CheckState.Unchecked
	End Sub
	
	''' <summary>
	''' Shows frmMultimedia after Tabs, in the two-step order used by every page button in this
	''' class.
	''' </summary>
	Private Sub imgMultimedia_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgMultimedia.Click
		Call Tabs()
		frmMultimedia.Visible = True
	End Sub
	
	''' <summary>
	''' Ticks all 9 multimedia boxes. imgMultimediaUnCheckAll_Click must list the same 9.
	''' </summary>
	Private Sub imgMultimediaCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgMultimediaCheckAll.Click
		' The 9 multimedia boxes are set in this order. The end state is all 9 Checked, wherever
		' each one started.
		chkMediaPlayerEULAAutoaccept.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableCodecDownloadsInWMP.CheckState = System.Windows.Forms.CheckState.Checked
		chkEnableDVDSupportInWMP.CheckState = System.Windows.Forms.CheckState.Checked
		chkEnableMP3EncodingFromRightClickWhileBrowsing.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisablePreviewOfMovieFileFormats.CheckState = System.Windows.Forms.CheckState.Checked
		chkSpeedUpAccessToAVIMediaFiles.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableMediaPlayerRightClickOptions.CheckState = System.Windows.Forms.CheckState.Checked
		chkShowVolumeIconInTheTaskTray.CheckState = System.Windows.Forms.CheckState.Checked
		chkChangeTheWMPWindowTitle.CheckState = System.Windows.Forms.CheckState.Checked
	End Sub
	
	''' <summary>
	''' Clears the 9 multimedia boxes that imgMultimediaCheckAll_Click ticks.
	''' </summary>
	Private Sub imgMultimediaUnCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgMultimediaUnCheckAll.Click
		' Clears the same 9 in the same order. Pressing this right after the tick-all button
		' leaves every box Unchecked, not the mix the user had before, because neither handler
		' keeps a record of earlier states.
		chkMediaPlayerEULAAutoaccept.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableCodecDownloadsInWMP.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkEnableDVDSupportInWMP.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkEnableMP3EncodingFromRightClickWhileBrowsing.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisablePreviewOfMovieFileFormats.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSpeedUpAccessToAVIMediaFiles.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableMediaPlayerRightClickOptions.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkShowVolumeIconInTheTaskTray.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkChangeTheWMPWindowTitle.CheckState = System.Windows.Forms.CheckState.Unchecked
	End Sub
	
	''' <summary>
	''' Opens the My Computer page after Tabs has run.
	''' </summary>
	Private Sub imgMyComp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgMyComp.Click
		Call Tabs()
		frmMyComputer.Visible = True
	End Sub
	
	''' <summary>
	''' Ticks all 18 My Computer boxes: the 16 in the first group plus the 2 after the blank line.
	''' imgMyCompRightClickUnCheckAll_Click must list the same 18, in both groups.
	''' </summary>
	Private Sub imgMyCompRightClickCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgMyCompRightClickCheckAll.Click
		' These are the first 16 of the 18 My Computer boxes. Both groups are set in one pass, so
		' nothing runs between the last line of this group and the first line of the next.
		chkAddControlPanel.CheckState = System.Windows.Forms.CheckState.Checked
		chkAddAddRemovePrograms.CheckState = System.Windows.Forms.CheckState.Checked
		chkAddServices.CheckState = System.Windows.Forms.CheckState.Checked
		chkAddDeviceManager.CheckState = System.Windows.Forms.CheckState.Checked
		chkAddRegistryEditor.CheckState = System.Windows.Forms.CheckState.Checked
		chkAddLogOff.CheckState = System.Windows.Forms.CheckState.Checked
		chkAddReboot.CheckState = System.Windows.Forms.CheckState.Checked
		chkAddShutdown.CheckState = System.Windows.Forms.CheckState.Checked
		chkAddMsConfigToRightClickOfMYComputer.CheckState = System.Windows.Forms.CheckState.Checked
		chkAddSoundAndAudioDevicesToRightClickOfMYComputer.CheckState = System.Windows.Forms.CheckState.Checked
		chkAddInternetPropertiesToRightClickOfMYComputer.CheckState = System.Windows.Forms.CheckState.Checked
		chkAddWindowsSecurityCenterToRightClickOfMYComputer.CheckState = System.Windows.Forms.CheckState.Checked
		chkAddWindowsFirewallToRightClickOfMYComputer.CheckState = System.Windows.Forms.CheckState.Checked
		chkAddPrintersAndFaxesToMYComputer.CheckState = System.Windows.Forms.CheckState.Checked
		chkAddRecycleBinToMYComputer.CheckState = System.Windows.Forms.CheckState.Checked
		chkAddNetworkConnectionsToMYComputer.CheckState = System.Windows.Forms.CheckState.Checked
		
		' The 2 boxes after the blank line belong to the same click. If either handler leaves them
		' out, the two buttons disagree about these 2 boxes.
		chkAddAdministrativeToolsToMYComputer.CheckState = System.Windows.Forms.CheckState.Checked
		chkAddScheduledTasksToMYComputer.CheckState = System.Windows.Forms.CheckState.Checked
	End Sub
	
	''' <summary>
	''' Clears the same 18 My Computer boxes, including the 2 after the blank line, to match
	''' imgMyCompRightClickCheckAll_Click.
	''' </summary>
	Private Sub imgMyCompRightClickUnCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgMyCompRightClickUnCheckAll.Click
		' Clears the first group of 16 in the same order in which
		' imgMyCompRightClickCheckAll_Click ticks them.
		chkAddControlPanel.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAddAddRemovePrograms.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAddServices.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAddDeviceManager.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAddRegistryEditor.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAddLogOff.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAddReboot.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAddShutdown.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAddMsConfigToRightClickOfMYComputer.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAddSoundAndAudioDevicesToRightClickOfMYComputer.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAddInternetPropertiesToRightClickOfMYComputer.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAddWindowsSecurityCenterToRightClickOfMYComputer.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAddWindowsFirewallToRightClickOfMYComputer.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAddPrintersAndFaxesToMYComputer.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAddRecycleBinToMYComputer.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAddNetworkConnectionsToMYComputer.CheckState = System.Windows.Forms.CheckState.Unchecked
		
		' The second group of 2 is cleared after the first 16. Worked case: with all 18 ticked,
		' each of the 18 lines changes one box and raises its change events.
		chkAddAdministrativeToolsToMYComputer.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkAddScheduledTasksToMYComputer.CheckState = System.Windows.Forms.CheckState.Unchecked
	End Sub
	
	''' <summary>
	''' Opens the networking page after Tabs has run.
	''' </summary>
	Private Sub imgNetworking_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgNetworking.Click
		Call Tabs()
		frmNetworking.Visible = True
	End Sub
	
	''' <summary>
	''' Ticks all 11 networking boxes. imgNetworkingUnCheckAll_Click must list the same 11.
	''' </summary>
	Private Sub imgNetworkingCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgNetworkingCheckAll.Click
		' All 11 networking boxes end Checked. The handler keeps no record of their earlier
		' states, so clearing afterwards gives all Unchecked, not the user's earlier choices.
		chkRemoveSignUpWithPassportWizard.CheckState = System.Windows.Forms.CheckState.Checked
		chkStoreMoreDNSEntries.CheckState = System.Windows.Forms.CheckState.Checked
		chkMaximizeNumberOfSimultaneousConnections.CheckState = System.Windows.Forms.CheckState.Checked
		chkEnableFasterWebPageLoading.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableQualityOfServiceQoS.CheckState = System.Windows.Forms.CheckState.Checked
		chkShowLanErrors.CheckState = System.Windows.Forms.CheckState.Checked
		chkIncreaseNetworkThroughput.CheckState = System.Windows.Forms.CheckState.Checked
		chkIncreaseRemoteProcedureCallRPCPacketSize.CheckState = System.Windows.Forms.CheckState.Checked
		chkSpeedUpBrowsingRemoteComputers.CheckState = System.Windows.Forms.CheckState.Checked
		chkMountNetDrivesFirst.CheckState = System.Windows.Forms.CheckState.Checked
		' Last networking box. A box on the networking page that is missing from this list stays
		' as the user left it when this button is pressed.
		chkRemoveSharedDocumentsFromMyComputer.CheckState = System.Windows.Forms.CheckState.Checked
	End Sub
	
	''' <summary>
	''' Clears the 11 networking boxes that imgNetworkingCheckAll_Click ticks.
	''' </summary>
	Private Sub imgNetworkingUnCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgNetworkingUnCheckAll.Click
		' Same 11 boxes, in the same order, as the tick-all list, so any change events fire in the
		' same sequence.
		chkRemoveSignUpWithPassportWizard.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkStoreMoreDNSEntries.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMaximizeNumberOfSimultaneousConnections.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkEnableFasterWebPageLoading.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableQualityOfServiceQoS.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkShowLanErrors.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkIncreaseNetworkThroughput.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkIncreaseRemoteProcedureCallRPCPacketSize.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSpeedUpBrowsingRemoteComputers.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMountNetDrivesFirst.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRemoveSharedDocumentsFromMyComputer.CheckState = System.Windows.Forms.CheckState.Unchecked
	End Sub
	
	''' <summary>
	''' Writes the text in txtfinished to a file the user picks. This handler does not build the
	''' text; it saves whatever the box holds at the moment of the click.
	''' </summary>
	Private Sub imgSaveRegFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgSaveRegFile.Click
		' Each filter entry is a description and a pattern separated by "|". The .reg entry comes
		' first, so it is the default type, because FilterIndex starts at 1.
		SaveFileDialog1.Filter = "Registry Files (*.reg)|*.reg|Inf Files (*inf)|*.inf"
		' This is set on every click, so the dialog opens in the folder the program was started
		' from each time, not in the folder the user browsed to during an earlier save.
		SaveFileDialog1.InitialDirectory = Application.StartupPath
		' Cancelling the dialog returns before any file is opened, even when the dialog still holds
		' the name of an earlier save.
		If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
		' An empty name means no file was chosen. Returning here means no file is created or
		' touched.
		If SaveFileDialog1.FileName = "" Then Exit Sub
		' OpenMode.Output creates the file, or empties it if it already exists, so saving over an
		' earlier file replaces its contents. File number 1 is fixed, and FileOpen raises an error
		' if that number is already open.
		FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
		' PrintLine writes the text unchanged and adds a line break. If the box is empty, the file
		' holds only that line break.
		PrintLine(1, txtfinished.Text)
		' Closing flushes the text to disk and frees file number 1 for the next save.
		FileClose(1)
		
	End Sub
	
	''' <summary>
	''' Opens the security page after Tabs has run.
	''' </summary>
	Private Sub imgSecurity_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgSecurity.Click
		Call Tabs()
		frmSecurity.Visible = True
	End Sub
	
	''' <summary>
	''' Ticks all 11 security boxes. imgSecurityUnCheckAll_Click must list the same 11.
	''' </summary>
	Private Sub imgSecurityCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgSecurityCheckAll.Click
		' All 11 security boxes end Checked, set in this order. Boxes that were already Checked
		' raise no events.
		chkDisableRightClick.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableAllAccessToControlPanel.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableFolderOptions.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableInternetOptionsFromToolsMenu.CheckState = System.Windows.Forms.CheckState.Checked
		chkHideScreensaverSettings.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableDefaultHiddenShares.CheckState = System.Windows.Forms.CheckState.Checked
		chkFixDSOExploit.CheckState = System.Windows.Forms.CheckState.Checked
		chkPromptForPasswordOnResume.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableCtrlAltDel.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableRegistryEditingTools.CheckState = System.Windows.Forms.CheckState.Checked
		' Last of the 11. A new security box needs a line here and a matching one in
		' imgSecurityUnCheckAll_Click.
		chkDisableWindowsInstaller.CheckState = System.Windows.Forms.CheckState.Checked
	End Sub
	
	''' <summary>
	''' Clears the 11 security boxes that imgSecurityCheckAll_Click ticks.
	''' </summary>
	Private Sub imgSecurityUnCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgSecurityUnCheckAll.Click
		' Clears the 11 in the same order as the tick-all list. A box left Indeterminate also ends
		' Unchecked.
		chkDisableRightClick.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableAllAccessToControlPanel.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableFolderOptions.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableInternetOptionsFromToolsMenu.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkHideScreensaverSettings.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableDefaultHiddenShares.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkFixDSOExploit.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPromptForPasswordOnResume.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableCtrlAltDel.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableRegistryEditingTools.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableWindowsInstaller.CheckState = System.Windows.Forms.CheckState.Unchecked
	End Sub
	
	''' <summary>
	''' Opens the frmServicePack2 page after Tabs has run.
	''' </summary>
	Private Sub imgServicePack2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgServicePack2.Click
		Call Tabs()
		frmServicePack2.Visible = True
	End Sub
	
	''' <summary>
	''' Ticks all 9 boxes on the frmServicePack2 page. imgServicePack2UnCheckAll_Click must list the
	''' same 9.
	''' </summary>
	Private Sub imgServicePack2CheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgServicePack2CheckAll.Click
		' Sets the 9 frmServicePack2 boxes to Checked in this order, without reading their current
		' state or each other's.
		chkDisablePopupForRunningFilesYouDownloadFromInternet.CheckState = System.Windows.Forms.CheckState.Checked
		chkRemoveDisplayOfZoneInfomationInFileProperties.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableSearchingWindowsUpdateForDrivers.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableSecurityCenter.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableInformationBarPromptInInternetExplorer.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableAntiVirusNotifications.CheckState = System.Windows.Forms.CheckState.Checked
		chkDisableFirewallNotifications.CheckState = System.Windows.Forms.CheckState.Checked
		chkOverrideAntiVirus.CheckState = System.Windows.Forms.CheckState.Checked
		chkOverrideWindowsFirewall.CheckState = System.Windows.Forms.CheckState.Checked
	End Sub
	
	''' <summary>
	''' Clears the 9 boxes that imgServicePack2CheckAll_Click ticks.
	''' </summary>
	Private Sub imgServicePack2UnCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgServicePack2UnCheckAll.Click
		' Clears the 9 in the same order as the tick-all list. With all 9 ticked, each line
		' changes one box and raises its change events before the next line runs.
		chkDisablePopupForRunningFilesYouDownloadFromInternet.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRemoveDisplayOfZoneInfomationInFileProperties.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableSearchingWindowsUpdateForDrivers.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableSecurityCenter.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableInformationBarPromptInInternetExplorer.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableAntiVirusNotifications.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDisableFirewallNotifications.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkOverrideAntiVirus.CheckState = System.Windows.Forms.CheckState.Unchecked
		' Last of the 9. A box added to the frmServicePack2 page belongs after this line and after
		' the matching line in imgServicePack2CheckAll_Click.
		chkOverrideWindowsFirewall.CheckState = System.Windows.Forms.CheckState.Unchecked
	End Sub
End Class
