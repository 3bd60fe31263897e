Partial Class frmRegTweakage
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Declared fields hold Nothing until something assigns them, so any use before the form's
    ''' controls are created throws a NullReferenceException. Because each field is WithEvents, a
    ''' method in this class with a Handles clause naming it is hooked up when the field is
    ''' assigned, and unhooked when the field is reassigned.
    ''' </summary>
    Public WithEvents imgAppsPage2 As System.Windows.Forms.PictureBox
    Public WithEvents imgAppsPage1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Friend fields can be reached only from code in the same assembly, whereas the Public fields
    ''' around them are also visible to other assemblies. Changing a modifier changes which callers
    ''' still compile.
    ''' </summary>
    Friend WithEvents txtCodecoverXP As System.Windows.Forms.TextBox
    Friend WithEvents txtNamecoverXP As System.Windows.Forms.TextBox
    Friend WithEvents txtCodeWinZIP As System.Windows.Forms.TextBox
    Friend WithEvents txtNameWinZIP As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A CheckBox exposes its state through Checked and raises CheckedChanged when that state
    ''' flips.
    ''' </summary>
    Friend WithEvents chkRegistercoverXP As System.Windows.Forms.CheckBox
    Friend WithEvents chkRegisterWinZIP As System.Windows.Forms.CheckBox
    Public WithEvents imgApps2UnCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents imgApps2CheckAll As System.Windows.Forms.PictureBox
    Public WithEvents imgApps2CheckHKCU As System.Windows.Forms.PictureBox
    Public WithEvents chkDisableAnyDVDFromStartup As System.Windows.Forms.CheckBox
    Public WithEvents chkChangeTheWMPWindowTitle As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The TextBox's Text property holds whatever was typed, including an empty string.
    ''' </summary>
    Friend WithEvents txtWMPWindowTitle As System.Windows.Forms.TextBox
    Public WithEvents chkLaunchIEBrowserInSeperateProcesses As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Despite its prefix, this field is a GroupBox container, not a form, so it has no window of
    ''' its own.
    ''' </summary>
    Friend WithEvents frmStartMenuTaskBar As System.Windows.Forms.GroupBox
    Public WithEvents imgStartMenuTaskBarUnCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents imgStartMenuTaskBarCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents imgStartMenuTaskBarCheckHKLM As System.Windows.Forms.PictureBox
    Public WithEvents imgStartMenuTaskBarCheckHKCR As System.Windows.Forms.PictureBox
    Public WithEvents imgStartMenuTaskBarCheckHKCU As System.Windows.Forms.PictureBox
    Public WithEvents imgDesktop As System.Windows.Forms.PictureBox
    Public WithEvents imgStartMenuTaskBar As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Renaming any of these WithEvents fields also requires updating every Handles clause that
    ''' names it, or those handlers stop compiling.
    ''' </summary>
    Public WithEvents chkEnableCategorisedHeaderInCompileTweaksStartMenuTaskBar As System.Windows.Forms.CheckBox
    Public WithEvents chkChangeWindowsRegisteredOwnerOrganization As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableSystemBeeps As System.Windows.Forms.CheckBox
    Public WithEvents chkEnableDetailedInfoInDeviceManager As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableWindowsLogoKeys As System.Windows.Forms.CheckBox
    Public WithEvents chkEnableKeyboardNumLock As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableRecycleBinDeleteConfirmation As System.Windows.Forms.CheckBox
    Public WithEvents chkSpeedUpOpeningOfMYComputerAndExplorer As System.Windows.Forms.CheckBox
    Public WithEvents chkEnableRenamingOfRecycleBin As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableBrowseWebForProgramToOpenUnknownExtensions As System.Windows.Forms.CheckBox
    Public WithEvents chkRemoveAlexaSpyware As System.Windows.Forms.CheckBox
    Public WithEvents chkEnableOpeningOf16bitAppsInSeperateMemorySpace As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' These text boxes are Friend while the neighbouring check boxes are Public, so the two kinds
    ''' are reachable from different code.
    ''' </summary>
    Friend WithEvents txtRegisteredOrganization As System.Windows.Forms.TextBox
    Friend WithEvents txtRegisteredOwner As System.Windows.Forms.TextBox
    Public WithEvents chkRemoveFrequentlyAccessedProgramsListFromStartMenu As System.Windows.Forms.CheckBox
    Public WithEvents chkLockTheTaskBar As System.Windows.Forms.CheckBox
    Public WithEvents chkEnableCategorisedHeaderInCompileTweaksDesktop As System.Windows.Forms.CheckBox
    Public WithEvents imgDesktopUnCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents imgDesktopCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents imgDesktopCheckHKLM As System.Windows.Forms.PictureBox
    Public WithEvents imgDesktopCheckHKCU As System.Windows.Forms.PictureBox
    Public WithEvents imgDesktopCheckHKCR As System.Windows.Forms.PictureBox
    Public WithEvents chkDisableDesktopCleanupWizard As System.Windows.Forms.CheckBox
    Public WithEvents chkRemoveArrowsFromShortcuts As System.Windows.Forms.CheckBox
    Public WithEvents chkRemoveShotcutToInNewShorcuts As System.Windows.Forms.CheckBox
    Public WithEvents chkSortMYComputerAboveMYDocumentsOnDesktop As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Like frmStartMenuTaskBar, this field is a GroupBox, and controls placed in its Controls
    ''' collection are positioned relative to it rather than to the form.
    ''' </summary>
    Friend WithEvents frmDesktop As System.Windows.Forms.GroupBox
    Public WithEvents chkPutControlPanelShortcutOnDesktop As System.Windows.Forms.CheckBox
#End Region
End Class
