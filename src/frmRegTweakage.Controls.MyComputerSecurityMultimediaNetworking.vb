Partial Class frmRegTweakage
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' This part carries no access modifier. Another part declares the class Friend, and a partial
    ''' part that omits the modifier takes that access. All parts compile into one class, so these
    ''' fields share scope with DefInstance, the Load handler and the controls declared in the other
    ''' part. imgExplorerPage2 is a lone PictureBox, not one of the CheckAll and UnCheckAll pairs.
    ''' </summary>
    Public WithEvents imgExplorerPage2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Load sets no tooltip on any control declared in this part. None of these check boxes shows
    ''' hover text unless some other code attaches it.
    ''' </summary>
    Public WithEvents chkEnableCategorisedHeaderInCompileTweaksMYComp As System.Windows.Forms.CheckBox
    Public WithEvents chkAddScheduledTasksToMYComputer As System.Windows.Forms.CheckBox
    Public WithEvents chkAddAdministrativeToolsToMYComputer As System.Windows.Forms.CheckBox
    Public WithEvents chkAddNetworkConnectionsToMYComputer As System.Windows.Forms.CheckBox
    Public WithEvents chkAddRecycleBinToMYComputer As System.Windows.Forms.CheckBox
    Public WithEvents chkAddPrintersAndFaxesToMYComputer As System.Windows.Forms.CheckBox
    Public WithEvents chkAddShutdown As System.Windows.Forms.CheckBox
    Public WithEvents chkAddReboot As System.Windows.Forms.CheckBox
    Public WithEvents chkAddLogOff As System.Windows.Forms.CheckBox
    Public WithEvents chkAddRegistryEditor As System.Windows.Forms.CheckBox
    Public WithEvents chkAddDeviceManager As System.Windows.Forms.CheckBox
    Public WithEvents chkAddServices As System.Windows.Forms.CheckBox
    Public WithEvents chkAddAddRemovePrograms As System.Windows.Forms.CheckBox
    Public WithEvents chkAddControlPanel As System.Windows.Forms.CheckBox
    Public WithEvents imgMyCompRightClickUnCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents imgMyCompRightClickCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents chkEnableCategorisedHeaderInCompileTweaksSecurity As System.Windows.Forms.CheckBox
    Public WithEvents chkPromptForPasswordOnResume As System.Windows.Forms.CheckBox
    Public WithEvents chkFixDSOExploit As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableDefaultHiddenShares As System.Windows.Forms.CheckBox
    Public WithEvents chkHideScreensaverSettings As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableInternetOptionsFromToolsMenu As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableAllAccessToControlPanel As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableRightClick As System.Windows.Forms.CheckBox
    Public WithEvents imgSecurityUnCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents imgSecurityCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents frmSecurity As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Every check box field in this part is Public, so code outside the form can read or set its
    ''' Checked value. Setting Checked in code raises CheckedChanged whenever the value actually
    ''' changes, just as a click does. That reaches any handler bound through WithEvents.
    ''' </summary>
    Public WithEvents chkEnableCategorisedHeaderInCompileTweaksMultimedia As System.Windows.Forms.CheckBox
    Public WithEvents chkShowVolumeIconInTheTaskTray As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableMediaPlayerRightClickOptions As System.Windows.Forms.CheckBox
    Public WithEvents chkSpeedUpAccessToAVIMediaFiles As System.Windows.Forms.CheckBox
    Public WithEvents chkDisablePreviewOfMovieFileFormats As System.Windows.Forms.CheckBox
    Public WithEvents chkEnableMP3EncodingFromRightClickWhileBrowsing As System.Windows.Forms.CheckBox
    Public WithEvents chkMediaPlayerEULAAutoaccept As System.Windows.Forms.CheckBox
    Public WithEvents imgMultimediaUnCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents imgMultimediaCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents frmMultimedia As System.Windows.Forms.GroupBox
    Public WithEvents chkEnableCategorisedHeaderInCompileTweaksNetworking As System.Windows.Forms.CheckBox
    Public WithEvents chkRemoveSharedDocumentsFromMyComputer As System.Windows.Forms.CheckBox
    Public WithEvents chkMountNetDrivesFirst As System.Windows.Forms.CheckBox
    Public WithEvents chkSpeedUpBrowsingRemoteComputers As System.Windows.Forms.CheckBox
    Public WithEvents chkIncreaseNetworkThroughput As System.Windows.Forms.CheckBox
    Public WithEvents chkShowLanErrors As System.Windows.Forms.CheckBox
    Public WithEvents chkMaximizeNumberOfSimultaneousConnections As System.Windows.Forms.CheckBox
    Public WithEvents chkStoreMoreDNSEntries As System.Windows.Forms.CheckBox
    Public WithEvents imgNetworkingUnCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents imgNetworkingCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents frmNetworking As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The Startup/Shutdown check boxes start here, while frmStartupShutdown and its CheckAll and
    ''' UnCheckAll pair are declared in the other part. Because both parts form one class, which
    ''' file holds a field makes no difference at run time.
    ''' </summary>
    Public WithEvents chkEnableCategorisedHeaderInCompileTweaksStartupShutdown As System.Windows.Forms.CheckBox
    Public WithEvents chkPowerComputerOffAfterShutdown As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableMSNFromStartup As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableNeroCheckFromStartup As System.Windows.Forms.CheckBox
    Public WithEvents chkClearThePageFileAtSystemShutdown As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableGroupPolicyDuplication As System.Windows.Forms.CheckBox
    Public WithEvents chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary As System.Windows.Forms.CheckBox
    Public WithEvents chkPrefetcherTweak As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableAutomaticRestartInTheEventOfABSOD As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Declaration order carries no meaning at run time. Where a control sits, and when the Tab key
    ''' gives it focus, come from its Location and TabIndex properties, not from the place of its
    ''' field in this list.
    ''' </summary>
    Public WithEvents chkSpeedUpShutdown As System.Windows.Forms.CheckBox

End Class
