' Starts the program by showing this form as the application's main window. The constructor
' records the first instance as the shared default instance, then builds the controls. Dispose
' releases the designer's component container before handing off to the base form. The remaining
' members are the form's check boxes, picture boxes and group boxes, which are declared so that
' event handlers can be attached to them.
Option Strict Off
Option Explicit On
Partial Friend Class frmRegTweakage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Windows Forms needs a single-threaded COM apartment on the UI thread, so STAThread must stay
    ''' on the entry point; without it, features such as the clipboard, drag-and-drop and common
    ''' dialogs can fail.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        ' Application.Run shows the new form and runs the message loop until that form closes, and
        ' then Main returns and the process ends.
        System.Windows.Forms.Application.Run(New frmRegTweakage())
    End Sub

#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        ' The default instance is set only once, so later instances never replace the first one
        ' recorded.
        If m_vb6FormDefInstance Is Nothing Then
            ' When m_vb6FormDefInstance is being set up deliberately, this flag makes the instance
            ' under construction the default, whatever the entry point is.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' The Try block catches any exception from the reflection lookup, for example when
                ' the executing assembly has no entry point and EntryPoint returns Nothing, so the
                ' constructor still reaches InitializeComponent.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only for an explicit Dispose call, not during finalization, so the
        ' managed component container is released only in that case.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base form is always disposed, whatever the value of Disposing, so its window handle
        ' and child controls are still released.
        MyBase.Dispose(Disposing)
    End Sub
    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses, and
    ''' InitializeComponent assigns the control instances.
    ''' </summary>
    Public WithEvents Image3 As System.Windows.Forms.PictureBox
    Public WithEvents Image2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A GroupBox is a container, so the check boxes placed inside it move, show and hide together
    ''' with it.
    ''' </summary>
    Public WithEvents frmMain As System.Windows.Forms.GroupBox
    Public WithEvents chkDisableTelephonyService As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableWirelessZeroConfigurationService As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableSystemRestoreService As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableWindowsTimeService As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableUniversalPlugnPlayService As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableRemoteRegistryService As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableIndexingService As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableClipBookService As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableRoutingAndRemoteAccessService As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableRemoteDesktopHelpSessionManagerService As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableTCPIPNetBIOSHelperService As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' These picture boxes are declared WithEvents like the check boxes, so clicks on them can be
    ''' handled in the same way.
    ''' </summary>
    Public WithEvents imgServices2UnCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents imgServices2CheckAll As System.Windows.Forms.PictureBox
    Public WithEvents imgServicesPage1 As System.Windows.Forms.PictureBox
    Public WithEvents frmServices2 As System.Windows.Forms.GroupBox
    Public WithEvents chkRemoveLogoffFromStartMenu As System.Windows.Forms.CheckBox
    Public WithEvents chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableStickyKeysShortcut As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableToggleKeysShortcut As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableFilterKeysShortcut As System.Windows.Forms.CheckBox
    Public WithEvents chkForcedllsToUnloadFromMemory As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableSearchDog As System.Windows.Forms.CheckBox
    Public WithEvents chkEnableWindows2000FileSortingMethod As System.Windows.Forms.CheckBox
    Public WithEvents imgExplorer2UnCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents imgExplorer2CheckAll As System.Windows.Forms.PictureBox
    Public WithEvents imgExplorerPage1 As System.Windows.Forms.PictureBox
    Public WithEvents chkEnableCategorisedHeaderInCompileTweaksMenus As System.Windows.Forms.CheckBox
    Public WithEvents chkRemoveBriefcaseAndRichTextDocumentFromNewMenu As System.Windows.Forms.CheckBox
    Public WithEvents chkAddCommandPromptToRightClickMenu As System.Windows.Forms.CheckBox
    Public WithEvents chkAddRegisterUnregisterToTheContextMenuForocxFiles As System.Windows.Forms.CheckBox
    Public WithEvents chkAddRegisterUnregisterToTheContextMenuFordllFiles As System.Windows.Forms.CheckBox
    Public WithEvents chkRemoveNvidiaDesktopContextMenuForDigitalDisplays As System.Windows.Forms.CheckBox
    Public WithEvents chkAddMoveToToRightClickMenu As System.Windows.Forms.CheckBox
    Public WithEvents chkAddCopyToToRightClickMenu As System.Windows.Forms.CheckBox
    Public WithEvents imgMenuUnCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents imgMenuCheckAll As System.Windows.Forms.PictureBox
    Public WithEvents chkEnableCategorisedHeaderInCompileTweaksExplorer As System.Windows.Forms.CheckBox
    Public WithEvents chkShowExtendedFileExtensions As System.Windows.Forms.CheckBox
    Public WithEvents chkShowProtectedSystemFiles As System.Windows.Forms.CheckBox
    Public WithEvents chkAddAdministrativeToolsToTheStartMenu As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableHighlightingOfNewApplicationsInStartMenu As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableStartMenuPoppingUpOnFirstBoot As System.Windows.Forms.CheckBox
    Public WithEvents chkSortStartMenuAndFavoritesInAlphabeticalOrder As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableWindowsTourBubblePopup As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableScreenSaver As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableAutoHidingOfInactiveTaskbarIcons As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableLanguageBarFromTaskbar As System.Windows.Forms.CheckBox
    Public WithEvents chkForceTheControlPanelClassicDisplayStyle As System.Windows.Forms.CheckBox
    Public WithEvents chkDisableTheBalloonTips As System.Windows.Forms.CheckBox
    Public WithEvents chkShowFileExtensions As System.Windows.Forms.CheckBox
    Public WithEvents chkHideProtectedSystemFiles As System.Windows.Forms.CheckBox
    Public WithEvents imgExplorerUnCheckAll As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Like every field above, this one is Nothing until InitializeComponent runs in the
    ''' constructor.
    ''' </summary>
    Public WithEvents imgExplorerCheckAll As System.Windows.Forms.PictureBox
#End Region
End Class
