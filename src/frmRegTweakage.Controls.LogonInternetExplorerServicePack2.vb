Imports Microsoft.Win32

Partial Friend Class frmRegTweakage
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' WithEvents lets Handles clauses in other parts of this partial class bind to these controls.
    ''' Assigning a different control to one of these fields moves those handlers to the new
    ''' control, and assigning Nothing detaches them.
    ''' </summary>
    Public WithEvents chkDisableWelcomeToWindowsSplashScreen As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Declaring a field creates no control. Each of these stays Nothing until something assigns
    ''' it, so reading a property such as Checked or Text before then throws NullReferenceException.
    ''' A PictureBox like this one does nothing on its own when clicked; only a Handles clause or
    ''' AddHandler on the field gives the click an effect.
    ''' </summary>
    Public WithEvents imgStartupShutdownUnCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents imgStartupShutdownCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents frmStartupShutdown As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The fields repeat one pattern per section: a chkEnableCategorisedHeaderInCompileTweaks check
    ''' box, an UnCheckAll and CheckAll PictureBox pair and, for several sections, a GroupBox.
    ''' Renaming any field means changing every Handles clause and SetToolTip call that names it, or
    ''' the project no longer compiles.
    ''' </summary>
    Public WithEvents chkEnableCategorisedHeaderInCompileTweaksLogon As System.Windows.Forms.CheckBox
    Public WithEvents txtSetLogonBoxBackgroundImagePath As System.Windows.Forms.TextBox
    Public WithEvents chkSetLogonBoxBackgroundImage As System.Windows.Forms.CheckBox
    Public WithEvents txtSetInfoAppearAboveNamePath As System.Windows.Forms.TextBox
    Public WithEvents chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt As System.Windows.Forms.CheckBox
    Public WithEvents txtCustomLogonBoxPath As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Load attaches the boot-risk warning tip to this check box. Among the logon fields declared
    ''' here, it is the only one given hover text.
    ''' </summary>
    Public WithEvents chkSetCustomLogonBox As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableUnreadMailMessageAtWelcomeScreen As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableFastUserSwitching As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' This field is Public like every field here, so any code that holds the form, for instance
    ''' through DefInstance, can read or overwrite whatever is typed into this box and its
    ''' neighbour.
    ''' </summary>
    Public WithEvents txtPassword As System.Windows.Forms.TextBox
    Public WithEvents txtUsername As System.Windows.Forms.TextBox
    Public WithEvents chkHideWelcomeScreen As System.Windows.Forms.CheckBox
    Public WithEvents chkShowAdministratorOnTheWelcomeScreen As System.Windows.Forms.CheckBox
    Public WithEvents imgLogonUnCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents imgLogonCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents frmLogon As System.Windows.Forms.GroupBox
    Public WithEvents chkEnableCategorisedHeaderInCompileTweaksIE As System.Windows.Forms.CheckBox
    Public WithEvents chkRemoveUnderlineFromLinks As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableInstallOnDemandSettings As System.Windows.Forms.CheckBox
    Public WithEvents chkEnableInternetExplorerStatusBar As System.Windows.Forms.CheckBox
    Public WithEvents chkRemoveAllInternetExplorerAddOns As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableIEScriptDebugger As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableAutoReSizeOfImages As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableLinksFolderInFavorites As System.Windows.Forms.CheckBox
    Public WithEvents chkMaxInternetExplorerSimultaneousDownloadsTo10 As System.Windows.Forms.CheckBox
    Public WithEvents chkSkipInternetConnectionWizard As System.Windows.Forms.CheckBox
    Public WithEvents chkEmptyTemporaryInternetFilesFolderWhenBrowserIsClosed As System.Windows.Forms.CheckBox
    Public WithEvents txtIEHomePage As System.Windows.Forms.TextBox
    Public WithEvents txtIEWindowTitle As System.Windows.Forms.TextBox
    Public WithEvents chkAddGovernmentAndMilitaryToAutoURLSearches As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableInternetExplorerCookiePrivacyIconPrompt As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableInternetExplorerAutoCompletePrompt As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableInternetExplorerSendInformationToTheInternetPrompt As System.Windows.Forms.CheckBox
    Public WithEvents imgIEUnCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents imgIECheckAll As System.Windows.Forms.PictureBox
    Public WithEvents frmInternetExplorer As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The name is lower case after txt, as shown. VB identifiers ignore case, so txtFinished
    ''' written anywhere in the class refers to this same field.
    ''' </summary>
    Public WithEvents txtfinished As System.Windows.Forms.TextBox
    Public WithEvents chkEnableCategorisedHeaderInCompileTweaksServicePack2 As System.Windows.Forms.CheckBox
    Public WithEvents chkOverrideWindowsFirewall As System.Windows.Forms.CheckBox
    Public WithEvents chkOverrideAntiVirus As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableFirewallNotifications As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableAntiVirusNotifications As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableInformationBarPromptInInternetExplorer As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableSecurityCenter As System.Windows.Forms.CheckBox
    Public WithEvents chkRemoveDisplayOfZoneInfomationInFileProperties As System.Windows.Forms.CheckBox
    Public WithEvents imgServicePack2UnCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents imgServicePack2CheckAll As System.Windows.Forms.PictureBox
    Public WithEvents chkEnableCategorisedHeaderInCompileTweaksServices As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Load sets long tips on this field and on chkDisableSecondaryLogOnService and
    ''' chkDisableTaskSchedulerService, the last three declared here. Other check boxes in this
    ''' part, such as chkDisableSecurityCenter, get none there, and a new check box needs its own
    ''' SetToolTip line to show one.
    ''' </summary>
    Public WithEvents chkDisablePerformanceLogsAndAlertsService As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableSecondaryLogOnService As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableTaskSchedulerService As System.Windows.Forms.CheckBox
End Class
