Option Strict Off
Option Explicit On

Imports Microsoft.Win32
    
Partial Friend Class frmRegTweakage
#Region "Form Variables"

	Inherits System.Windows.Forms.Form
    Friend WithEvents imgSaveSettings As System.Windows.Forms.PictureBox
    Friend WithEvents imgHelpDisableNVIDIADriverHelperService As System.Windows.Forms.PictureBox
    Friend WithEvents imgHelpDisableThemesService As System.Windows.Forms.PictureBox
    Friend WithEvents imgHelpDisableFastUserSwitchingService As System.Windows.Forms.PictureBox
    Friend WithEvents imgHelpDisableAlerterService As System.Windows.Forms.PictureBox
    Friend WithEvents imgHelpDisableHelpAndSupportService As System.Windows.Forms.PictureBox
    Friend WithEvents imgHelpDisableWebClientService As System.Windows.Forms.PictureBox
    Friend WithEvents imgHelpDisableTelnetService As System.Windows.Forms.PictureBox
    Friend WithEvents imgHelpDisableFirewallService As System.Windows.Forms.PictureBox
    Friend WithEvents imgHelpDisableSecondaryLogOnService As System.Windows.Forms.PictureBox
    Friend WithEvents imgHelpDisablePerformanceLogsAndAlertsService As System.Windows.Forms.PictureBox
    Friend WithEvents imgHelpDisableUploadManagerService As System.Windows.Forms.PictureBox
    Friend WithEvents imgHelpDisableProtectedStorageService As System.Windows.Forms.PictureBox
    Friend WithEvents imgHelpDisableComputerBrowserService As System.Windows.Forms.PictureBox
    Friend WithEvents imgHelpDisableTaskSchedulerService As System.Windows.Forms.PictureBox
    Friend WithEvents imgHelpDisableMessengerService As System.Windows.Forms.PictureBox
    Friend WithEvents imgHelpDisableBuiltInWindowsCDBurningService As System.Windows.Forms.PictureBox
    Friend WithEvents imgHelpDisableWindowsZIPService As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents imgHelpAddMoveToToRightClickMenu As System.Windows.Forms.PictureBox
    Friend WithEvents imgHelpAddCopyToToRightClickMenu As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' The two save dialogs and the open dialog are separate objects. Filter, InitialDirectory and
    ''' the last FileName are kept per dialog between uses, so changing one dialog's settings does
    ''' not affect the others. After ShowDialog, only a result of DialogResult.OK means the user
    ''' picked a file. FileName alone does not tell a chosen file apart from a cancelled dialog.
    ''' </summary>
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' CheckFileExists is True by default for an OpenFileDialog, so the dialog itself refuses a
    ''' name that does not exist. The file can still be removed, locked or unreadable by the time it
    ''' is opened, so reading it can fail after a successful ShowDialog.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' With no item chosen, SelectedIndex is -1. Unless DropDownStyle is DropDownList, Text can
    ''' hold whatever the user typed rather than one of the items. With Option Strict Off, as this
    ''' file sets, assigning that Text to a numeric variable converts silently at run time. It
    ''' throws InvalidCastException when the text is not a number. The same rules apply to
    ''' KeyboardCombo, L2CacheCombo, Combo1 and Combo2.
    ''' </summary>
    Friend WithEvents PowerComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' This dialog is independent of SaveFileDialog2. Each keeps its own Filter, DefaultExt and
    ''' last FileName, so a setting made on one is not seen by the other.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents chkRegisterWinImage As System.Windows.Forms.CheckBox
    Friend WithEvents chkRegistermirc As System.Windows.Forms.CheckBox
    Friend WithEvents chkRegisterWinISO As System.Windows.Forms.CheckBox
    Friend WithEvents txtNameWinImage As System.Windows.Forms.TextBox
    Friend WithEvents txtCodeWinImage As System.Windows.Forms.TextBox
    Friend WithEvents txtCodemirc As System.Windows.Forms.TextBox
    Friend WithEvents txtNamemirc As System.Windows.Forms.TextBox
    Friend WithEvents txtCodeWinISO As System.Windows.Forms.TextBox
    Friend WithEvents txtNameWinISO As System.Windows.Forms.TextBox
    Friend WithEvents imgLoadSettings As System.Windows.Forms.PictureBox
    Friend WithEvents Combo2 As System.Windows.Forms.ComboBox
	''' <summary>
	''' A field of interface type starts as Nothing. Any code that disposes this container or adds
	''' to it must allow for it never having been assigned.
	''' </summary>
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Being Shared, this is one slot for the whole class, not one per form. Every frmRegTweakage
	''' instance reads and writes the same reference. While it holds a form, that form stays
	''' reachable and is not garbage collected. If that form is closed, the field still points at
	''' the same object until something reassigns it or sets it to Nothing.
	''' </summary>
	Private Shared m_vb6FormDefInstance As frmRegTweakage
	''' <summary>
	''' This is a Shared Boolean, so it starts as False and has a single value for the whole class.
	''' A change made while one form is being set up is seen by every other instance. Nothing
	''' declared here serialises access, so any two paths that set and test it must run on the same
	''' thread.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean
#End Region
End Class
