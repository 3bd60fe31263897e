Partial Friend Class frmRegTweakage
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' The class is Friend, so its Public and Friend fields alike can be reached only from inside
	''' this assembly. Changing a field between Public and Friend does not widen or narrow access
	''' beyond it.
	''' </summary>
	Public WithEvents chkPutPrintersShortcutOnDesktop As System.Windows.Forms.CheckBox
	''' <summary>
	''' WithEvents makes each of these fields a property wrapper. Any method in the class that names
	''' the field in a Handles clause is attached when a control is assigned and detached from the
	''' control it replaces, so reassigning a field, or setting it to Nothing, changes which control
	''' raises those handlers.
	''' </summary>
	Public WithEvents chkPutMYDocumentsShortcutOnDesktop As System.Windows.Forms.CheckBox
	Public WithEvents chkPutMYNetworkPlacesShortcutOnDesktop As System.Windows.Forms.CheckBox
	Public WithEvents chkPutMYComputerShortcutOnDesktop As System.Windows.Forms.CheckBox
	Public WithEvents chkPutScheduledTasksShortcutOnDesktop As System.Windows.Forms.CheckBox
	Public WithEvents chkPutOutlookInboxShortcutOnDesktop As System.Windows.Forms.CheckBox
	Public WithEvents chkPutMSNShortcutOnDesktop As System.Windows.Forms.CheckBox
	Public WithEvents chkPutAOLShortcutOnDesktop As System.Windows.Forms.CheckBox
	Public WithEvents chkPutDialupShortcutOnDesktop As System.Windows.Forms.CheckBox
	Public WithEvents chkPutMYBluetoothPlacesShortcutOnDesktop As System.Windows.Forms.CheckBox
	''' <summary>
	''' Renaming any of these fields means renaming the matching Handles clauses too, because a
	''' Handles clause that names a field which does not exist fails to compile.
	''' </summary>
	Public WithEvents chkRemoveSystemFoldersBaricade As System.Windows.Forms.CheckBox
	Public WithEvents chkSetSpaceRecycleBinUses As System.Windows.Forms.CheckBox
	Public WithEvents chkBypassTheRecycleBin As System.Windows.Forms.CheckBox
	Public WithEvents chkDisableWindowsInstaller As System.Windows.Forms.CheckBox
	Public WithEvents chkDisableRegistryEditingTools As System.Windows.Forms.CheckBox
	Public WithEvents chkDisableCtrlAltDel As System.Windows.Forms.CheckBox
	Public WithEvents chkShowWindowsVersionOnDesktop As System.Windows.Forms.CheckBox
	Public WithEvents chkRemoveUsernameFromTheStartMenu As System.Windows.Forms.CheckBox
	Public WithEvents chkDisableWindowsPictureAndFaxViewer As System.Windows.Forms.CheckBox
	''' <summary>
	''' This field is typed PictureBox, not CheckBox, so only PictureBox events such as Click can be
	''' handled through it, and it has no Checked state to read.
	''' </summary>
	Public WithEvents imgExplorer2CheckHKCR As System.Windows.Forms.PictureBox
	Public WithEvents chkDisableIEWindowsFromBeingReUsed As System.Windows.Forms.CheckBox
	Public WithEvents chkLockDefaultBrowser As System.Windows.Forms.CheckBox
	Public WithEvents chkSetInternetExplorerToFullScreen As System.Windows.Forms.CheckBox
	Public WithEvents chkRemoveToolbarsFromTaskbarRightClickMenu As System.Windows.Forms.CheckBox
	Public WithEvents chkAddEmptyRecycleBinToRightClickMenu As System.Windows.Forms.CheckBox
	''' <summary>
	''' This has the same PictureBox type as imgExplorer2CheckHKCR, so one handler can serve both by
	''' listing both fields in a single Handles clause.
	''' </summary>
	Public WithEvents imgMenusCheckHKCU As System.Windows.Forms.PictureBox
	Public WithEvents imgLogo As System.Windows.Forms.PictureBox
	''' <summary>
	''' This is a TextBox, so its content is read through Text rather than Checked, and a loop meant
	''' for CheckBox fields must skip it and txtChangeLog.
	''' </summary>
	Public WithEvents txtWhatIsTheRegistry As System.Windows.Forms.TextBox
	Public WithEvents txtChangeLog As System.Windows.Forms.TextBox
	Public WithEvents chkDisablePopupForRunningFilesYouDownloadFromInternet As System.Windows.Forms.CheckBox
	Public WithEvents chkDisableFolderOptions As System.Windows.Forms.CheckBox
	''' <summary>
	''' Each field holds Nothing until a control is assigned to it, since none has an initializer,
	''' and using its members before then throws NullReferenceException.
	''' </summary>
	Public WithEvents chkSetPowerScheme As System.Windows.Forms.CheckBox
End Class
