' Supplies the form's shared default instance and fills in the form's fixed content when it loads.
' DefInstance creates the form on first use and again whenever the cached one has been disposed,
' so callers get a live form without holding their own reference. When the Load event fires, the
' handler calls Tabs, shows frmMain, writes the registry description and change log text, and
' moves focus to TextBox1. It then attaches a hover tooltip to each service and tweak check box
' through the shared ToolTip1 component. Nothing here reads or writes registry values; the text
' only describes what the check boxes stand for.
Option Strict Off
Option Explicit On
Partial Friend Class frmRegTweakage
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' A lazily created shared instance in the style of a classic default form. Reading it returns
	''' the cached form, and assigning it replaces the cache. Assigning Nothing therefore makes the
	''' next read build a fresh form.
	''' </summary>
	Public Shared Property DefInstance() As frmRegTweakage
		Get
			' A disposed form cannot be shown again, so a form that has been closed and disposed
			' counts the same as none and is replaced. OrElse skips the IsDisposed check when the
			' field is Nothing, where reading IsDisposed would otherwise throw a
			' NullReferenceException.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag is True only while the constructor runs. Code that executes during
				' construction can use it to tell that the form is being built through DefInstance
				' rather than by a direct New.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmRegTweakage()
				' Reset straight after construction, so later reads, including those that find a
				' live cached form, leave the flag False.
				m_InitializingDefInstance = False
			End If
			' Assigning to the property name sets the Get's return value, the older VB alternative
			' to Return. Forms are reference types, so callers receive the cached form object
			' itself.
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal value As frmRegTweakage)
			' Value and value name the same parameter because VB identifiers are case-insensitive.
			' Nothing is checked or disposed here, so the stored form is what the next Get returns
			' unless it is Nothing or already disposed.
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region

    ''' <summary>
    ''' Runs each time a new instance of the form loads, before it is first shown. Because
    ''' DefInstance builds a new form after the old one is disposed, reopening the form repeats all
    ''' of this setup on the new instance.
    ''' </summary>
    Private Sub frmRegTweakage_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load


        ' Tabs is called before any text or tooltip is assigned, so whatever it changes on the
        ' form is in place before the content below is filled in.
        Tabs()

        ' frmMain is made visible while this form is still loading, so both windows can be on
        ' screen together. This form does not hide itself anywhere in this handler.
        frmMain.Visible = True

        ' The descriptive text is written at load time rather than stored with the control.
        ' Editing what the user sees means changing this string, and the assignment repeats on
        ' every new instance.
        txtWhatIsTheRegistry.Text = "The Registry is a database used by the Windows Operating System (Windows 95 and NT) to store configuration information. Most Windows applications write data to the Registry, at least during installation. If you edit the Registry manually you must take great care because errors in the Registry could disable your computer."
        ' The change log is one string joined from entries with ControlChars.NewLine, which is a
        ' carriage return plus a line feed. A TextBox breaks lines only on that pair, and only
        ' when it is multiline. Newest entries come first, and each item line is indented with two
        ' spaces and a dot so it reads as nested under its heading. A new entry follows the same
        ' pattern, with two NewLines between releases to leave one blank line.
        txtChangeLog.Text = "- Beta v0.3 - 14/04/05" & ControlChars.NewLine & "  . Added ? indicator showing which tweaks have extra information (mouse hover)." & ControlChars.NewLine & "  . Added ability to Load/Save settings (profiles) - (.rt<version> format)." & ControlChars.NewLine & "  . Added Tweaks." & ControlChars.NewLine & "  . Sorted through Tweaks, fixed titles/names etc." & ControlChars.NewLine & "  . Removed Tweaks that dont work/cause harm." & ControlChars.NewLine & "  . GUI Changes." & ControlChars.NewLine & "  . Added link to Main screen when clicking title logo." & ControlChars.NewLine & "  . Fixed (Cannot Access The Registry) errors." & ControlChars.NewLine & ControlChars.NewLine & "- Beta v0.2 - 30/03/05" & ControlChars.NewLine & "  . Re-coded in VB.NET." & ControlChars.NewLine & "  . Updated Saving, No longer saves when cancelled." & ControlChars.NewLine & "  . Updated Saving, Default save path is folder program was executed in." & ControlChars.NewLine & "  . Updated Saving, Added .inf file type saving." & ControlChars.NewLine & "  . Added Categorising Header Options." & ControlChars.NewLine & "  . Updated Layout." & ControlChars.NewLine & "  . Added Registry Key Info (HKLM, HKCU, HKCR, HKU)." & ControlChars.NewLine & "  . Added Registry Key Selection Options." & ControlChars.NewLine & "  . Added Start Menu / Taskbar, Desktop & Apps sections." & ControlChars.NewLine & "  . Added Tweaks." & ControlChars.NewLine & "  . Fixed Some Tweaks." & ControlChars.NewLine & "  . Fixed problems with some visual styles (Not Displaying Correctly)." & ControlChars.NewLine & ControlChars.NewLine & "- Beta v0.1 - 22/03/05"

        ' Select gives TextBox1 the focus once the form is shown, so focus does not fall by tab
        ' order onto one of the check boxes or text boxes filled in above.
        TextBox1.Select()

        ' Each tooltip is one string with ControlChars.NewLine breaks placed by hand about every
        ' 50 to 55 characters, because the ToolTip displays the text with exactly those breaks. A
        ' tip without breaks would appear as one long line. Calling SetToolTip again for the same
        ' control replaces its tip, and no check box gets a tip from this handler unless it is
        ' named here.
        ToolTip1.SetToolTip(chkDisableAutomaticUpdatesService, "Not a Service as such, Windows can download Windows" & ControlChars.NewLine & "Updates to your pc automatically. Disabling this" & ControlChars.NewLine & "service will remove this feature but you can still" & ControlChars.NewLine & "download the updates from the Windows Update website.")
        ' This tip has five lines. The breaks fall mid-phrase, so rewording one line usually means
        ' rebalancing its neighbours to keep the widths even.
        ToolTip1.SetToolTip(chkDisableBuiltInWindowsCDBurningService, "Service that manages CD recording using Image Mastering" & ControlChars.NewLine & "Applications Programming Interface (IMAPI). This service" & ControlChars.NewLine & "operates the 'drag and drop' CD burn capability. If you" & ControlChars.NewLine & "use a 3rd party burning application such as Nero etc then" & ControlChars.NewLine & "you can disable this service and save around 1.6MB of RAM.")
        ' A piece that ends with a space before a NewLine leaves a trailing blank at the end of
        ' that displayed line. When joining text, only one side of a break should carry the space.
        ToolTip1.SetToolTip(chkDisableWindowsFileProtectionService, "Not a Service as such, Windows has file protection" & ControlChars.NewLine & "on its system files. If you move or replace any of these" & ControlChars.NewLine & "files you will be prompted with a box telling you that " & ControlChars.NewLine & "you have changed something.")
        ToolTip1.SetToolTip(chkDisableMessengerService, "Service that transmits net send and Alerter service" & ControlChars.NewLine & "messages between clients and servers. This service is" & ControlChars.NewLine & "not related to Windows Messenger. This service provides" & ControlChars.NewLine & "the ability to send messages between clients and servers." & ControlChars.NewLine & "This service should be disabled to avoid spamming of" & ControlChars.NewLine & "your machine from the internet.")
        ToolTip1.SetToolTip(chkDisableErrorReportingService, "Service that allows error reporting for services and" & ControlChars.NewLine & "applictions running in non-standard environments. Calls" & ControlChars.NewLine & "home to Microsoft when application errors occur. If you" & ControlChars.NewLine & "are experiencing system crashes often, the best way to" & ControlChars.NewLine & "deal with them is to report them using this tool" & ControlChars.NewLine & "otherwise it should be disabled.")
        ToolTip1.SetToolTip(chkDisableUPSService, "Service that manages an Uninterruptible Power Supply" & ControlChars.NewLine & "(UPS) connected to the computer. If you don't use an" & ControlChars.NewLine & "UPS then disable this service.")
        ToolTip1.SetToolTip(chkDisableRemoteDesktopService, "Not a Service as such, Allows users to connect" & ControlChars.NewLine & "remotely to your computer. If people dont remotely" & ControlChars.NewLine & "connect to your computer disable this service.")
        ' Five lines. As with every tip here, the number of displayed lines is the number of
        ' NewLine breaks plus one.
        ToolTip1.SetToolTip(chkDisableWindowsZIPService, "Not a service as such, Windows has built in .zip" & ControlChars.NewLine & "functionality which is used by default. If you use" & ControlChars.NewLine & "Winzip/WinRAR then disable this service. Disabling" & ControlChars.NewLine & "will also speed up copying/moving of .zip files in" & ControlChars.NewLine & "general.")
        ToolTip1.SetToolTip(chkDisableNVIDIADriverHelperService, "Service which gets installed by NVIDIA drivers. This" & ControlChars.NewLine & "service consumes memory and is often responsible for " & ControlChars.NewLine & "various glitches, from significant shutdown delays to" & ControlChars.NewLine & "excessive memory usage." & ControlChars.NewLine & "Disabling it does not effect the proper operation of" & ControlChars.NewLine & "your NVIDIA graphics card.")
        ' Eight lines, one of the taller popups. Each break adds a line to the popup's height, so
        ' lengthening a tip makes it cover more of the form beneath the pointer.
        ToolTip1.SetToolTip(chkDisableFirewallService, "Service that provides network address translation /" & ControlChars.NewLine & "addressing, name resolution and/or intrusion prevention" & ControlChars.NewLine & "services for a home or small office network. Used to" & ControlChars.NewLine & "allow multiple computers on your network to access the" & ControlChars.NewLine & "internet via only one account. This service installs on" & ControlChars.NewLine & "the 'modem' computer. If you are using a third party" & ControlChars.NewLine & "firewall or Internet Connection Sharing software" & ControlChars.NewLine & "package this service should be disabled.")
        ToolTip1.SetToolTip(chkDisableTelnetService, "Service that enables a remote user to log on to your" & ControlChars.NewLine & "computer and run programs and supports various" & ControlChars.NewLine & "TCP/IP Telnet clients. This service is not available" & ControlChars.NewLine & "on Windows XP Home. It allows remote login to the" & ControlChars.NewLine & "local computer via the telnet function. For security" & ControlChars.NewLine & "reasons disable this service. You will save about 2MB" & ControlChars.NewLine & "of RAM by plugging this security hole.")
        ToolTip1.SetToolTip(chkDisableWebClientService, "Service that enables Windows-based programs to create /" & ControlChars.NewLine & "access and modify Internet-based files. For security" & ControlChars.NewLine & "reasons this service should be disabled but if you find" & ControlChars.NewLine & "some applications do not run correctly you can start it" & ControlChars.NewLine & "again.")
        ToolTip1.SetToolTip(chkDisableUploadManagerService, "Service that manages synchronous and asynchronous file" & ControlChars.NewLine & "transfers between clients and servers on the network." & ControlChars.NewLine & "This service sends driver information to Microsoft to" & ControlChars.NewLine & "track availability of driver information. This service" & ControlChars.NewLine & "is not required for basic File and Print sharing. This" & ControlChars.NewLine & "service should be disabled unless you wish to send your" & ControlChars.NewLine & "hardware information to Microsoft.")
        ToolTip1.SetToolTip(chkDisableThemesService, "Service responsible for Visual Styles. Disabling this" & ControlChars.NewLine & "service will save around 4MB to 12MB of RAM but you" & ControlChars.NewLine & "will not be able to use any themes.")
        ' The text goes into ToolTip1 exactly as given and is never compared with the control's
        ' state. The hover text therefore reads the same whether the box is ticked or not.
        ToolTip1.SetToolTip(chkDisableProtectedStorageService, "Service that provides protected storage for sensitive" & ControlChars.NewLine & "data, such as private keys, to prevent access by" & ControlChars.NewLine & "unauthorized services, processes, or users. Otherwise" & ControlChars.NewLine & "known as auto complete in Internet Explorer. Allows" & ControlChars.NewLine & "for the saving of local passwords or even web sites" & ControlChars.NewLine & "information (AutoComplete). If you disable this" & ControlChars.NewLine & "service, you will no longer have any of your passwords" & ControlChars.NewLine & "saved, no matter how many times you click the box.")
        ToolTip1.SetToolTip(chkDisableFastUserSwitchingService, "Service responsible for letting you stayed logged in" & ControlChars.NewLine & "as more than one user. Unless you have many users on" & ControlChars.NewLine & "your system you should disable this service.")
        ToolTip1.SetToolTip(chkDisableComputerBrowserService, "Service that maintains an updated list of computers" & ControlChars.NewLine & "on the network and supplies this list to computers" & ControlChars.NewLine & "designated as browsers. This service is not required" & ControlChars.NewLine & "on a standalone or network system, you will notice" & ControlChars.NewLine & "no difference if it is disabled.")
        ToolTip1.SetToolTip(chkDisableAlerterService, "Service that notifies selected users and computers" & ControlChars.NewLine & "of administrative alerts. If the service is stopped" & ControlChars.NewLine & "programs that use administrative alerts will not" & ControlChars.NewLine & "receive them. The Alerter service notifies users" & ControlChars.NewLine & "of administrative alerts on a network. This service" & ControlChars.NewLine & "usually is not required under normal circumstances.")
        ' Seven lines. These tips are fixed per control for the life of the form, because nothing
        ' in this handler changes them after Load.
        ToolTip1.SetToolTip(chkDisableHelpAndSupportService, "Service that enables Help and Support Center to run on" & ControlChars.NewLine & "your computer. If this service is stopped, Help and" & ControlChars.NewLine & "Support Center will be unavailable. This service is" & ControlChars.NewLine & "required for Microsoft's online (or offline) help" & ControlChars.NewLine & "documents. If you ever attempt to use Help and Support" & ControlChars.NewLine & "the service places itself back into Automatic and" & ControlChars.NewLine & "starts even if you already had this service on disabled.")
        ToolTip1.SetToolTip(chkDisableTaskSchedulerService, "Service that enables a user to configure and schedule" & ControlChars.NewLine & "automated tasks. You use this service to schedule" & ControlChars.NewLine & "maintenance, Microsoft Backup sessions, or maybe even" & ControlChars.NewLine & "Auto Update. Some third party software may require this" & ControlChars.NewLine & "service to be active for automated functions, such as" & ControlChars.NewLine & "virus scanners, system maintenance tools, and automatic" & ControlChars.NewLine & "patch/driver lookups.If you dont use any software as" & ControlChars.NewLine & "such then you can disable this service.")
        ToolTip1.SetToolTip(chkDisableSecondaryLogOnService, "Service that enables starting processes under alternate" & ControlChars.NewLine & "credentials. You can also have a privileged user start" & ControlChars.NewLine & "an application or process with limited privileged account." & ControlChars.NewLine & "If you right-click a file, the menu will display 'Run As'" & ControlChars.NewLine & "option. If you disable this service, that function will no" & ControlChars.NewLine & "longer be available.")
        ToolTip1.SetToolTip(chkDisablePerformanceLogsAndAlertsService, "Service that collects performance data from local or" & ControlChars.NewLine & "remote computers based on preconfigured schedule" & ControlChars.NewLine & "parameters, then writes the data to a log or triggers" & ControlChars.NewLine & "an alert. This service should be disabled unless you" & ControlChars.NewLine & "have some use for it.")
        ' At ten lines this is the longest tip in the handler: nine ControlChars.NewLine breaks
        ' produce ten displayed lines.
        ToolTip1.SetToolTip(chkDisableTelephonyService, "Service that provides Telephony API (TAPI) support for" & ControlChars.NewLine & "programs that control telephony devices and IP based" & ControlChars.NewLine & "voice connections on the local computer and, through" & ControlChars.NewLine & "the LAN, on servers that are also running the service." & ControlChars.NewLine & "This service is required for dial-up modem connectivity." & ControlChars.NewLine & "You may require this service for some direct cable or" & ControlChars.NewLine & "DSL providers, depending on how they implement their" & ControlChars.NewLine & "logon process or some AOL functionality, depending on" & ControlChars.NewLine & "software used. If you are connecting via a hardware" & ControlChars.NewLine & "router or gateway, this service is not needed.")
        ToolTip1.SetToolTip(chkDisableWirelessZeroConfigurationService, "Service that provides automatic configuration for the" & ControlChars.NewLine & "802.11 adapters. If you do not have any wireless network" & ControlChars.NewLine & "devices in use on the local system, disable this service.")
        ToolTip1.SetToolTip(chkDisableTCPIPNetBIOSHelperService, "Service that enables support for NetBIOS over TCP/IP" & ControlChars.NewLine & "(NetBT) service and NetBIOS name resolution. This" & ControlChars.NewLine & "feature provides legacy support for NetBIOS over" & ControlChars.NewLine & "TCP/IP. If your network does not use NetBIOS and /" & ControlChars.NewLine & "or WINS, disable this function.")
        ToolTip1.SetToolTip(chkDisableRemoteDesktopHelpSessionManagerService, "Service that manages and controls Remote Assistance." & ControlChars.NewLine & "If you do not want or need to use this feature," & ControlChars.NewLine & "disable it and save upto 4MB of RAM.")
        ToolTip1.SetToolTip(chkDisableRoutingAndRemoteAccessService, "Service that offers routing services to businesses in" & ControlChars.NewLine & "local area and wide area network environments. Allows" & ControlChars.NewLine & "computers to dial in to the local computer through a" & ControlChars.NewLine & "modem (or other devices) to access the local network" & ControlChars.NewLine & "using a standard or VPN connection. Unless you require" & ControlChars.NewLine & "this functionality, disable it for security reasons.")
        ToolTip1.SetToolTip(chkDisableClipBookService, "Service that enables ClipBook Viewer to store information" & ControlChars.NewLine & "and share it with remote computers. Used to store" & ControlChars.NewLine & "information (cut / paste) and share it with other" & ControlChars.NewLine & "computers. This service is not really needed and uses" & ControlChars.NewLine & "around 1.3MB of RAM.")
        ' Five lines. The tip text describes the service, but only the check box it is attached to
        ' decides what the user can select.
        ToolTip1.SetToolTip(chkDisableIndexingService, "Service that indexes contents and properties of files" & ControlChars.NewLine & "on local and remote computers; provides rapid access" & ControlChars.NewLine & "to files through flexible querying language. This" & ControlChars.NewLine & "service is not needed and is a major resource hog, it" & ControlChars.NewLine & "can take upto 2MB of RAM and make your pc 'sluggish'.")
        ToolTip1.SetToolTip(chkDisableRemoteRegistryService, "Service that enables remote users to modify registry" & ControlChars.NewLine & "settings on this computer. This feature is not" & ControlChars.NewLine & "available on Windows XP Home. This service is not" & ControlChars.NewLine & "needed, it should be disabled for security reasons.")
        ' Seven lines. The advice in the tip is display text only; nothing here ties this box to
        ' any other box on the form.
        ToolTip1.SetToolTip(chkDisableUniversalPlugnPlayService, "Service that provides support to host Universal Plug" & ControlChars.NewLine & "and Play devices. Used in conjunction with SSDP" & ControlChars.NewLine & "Discovery Service, it detects and configures UPnP" & ControlChars.NewLine & "devices on your home network. Do not disable this" & ControlChars.NewLine & "service if you play multiplayer games that use" & ControlChars.NewLine & "DirectX(7,8,9). Sound Cards / Printers etc also use" & ControlChars.NewLine & "this service.")
        ' Seven lines, assigned like the rest. The order of these calls does not matter because
        ' each one touches only its own control's entry in ToolTip1.
        ToolTip1.SetToolTip(chkDisableWindowsTimeService, "Service that maintains date and time synchronization" & ControlChars.NewLine & "on all clients and servers in the network." & ControlChars.NewLine & "Automatically sets your clock by contacting a server" & ControlChars.NewLine & "(Microsoft's server by default) on the internet. Great" & ControlChars.NewLine & "idea if your network connects to the internet 24/7." & ControlChars.NewLine & "After successful synchronizing, this service will not" & ControlChars.NewLine & "attempt to do it again for 7 days.")
        ToolTip1.SetToolTip(chkDisableSystemRestoreService, "Service that controls the System Restore. System" & ControlChars.NewLine & "Restore allows you to set restore points which you" & ControlChars.NewLine & "can revert back to later if you have a pc problem." & ControlChars.NewLine & "Disabling this service will remove the ability to" & ControlChars.NewLine & "set restore points.")
        ' This tip and the next share three of their four lines word for word and differ only in
        ' the option named on the first line. A change to the warning wording must be made in
        ' both.
        ToolTip1.SetToolTip(chkAddCopyToToRightClickMenu, "Tweak that adds the 'Copy To' option to the right" & ControlChars.NewLine & "click menu. WARNING: Causes problems with " & ControlChars.NewLine & "Windows Explorer, when opening a media file you" & ControlChars.NewLine & "also get the copy/move command showing.")
        ToolTip1.SetToolTip(chkAddMoveToToRightClickMenu, "Tweak that adds the 'Move To' option to the right" & ControlChars.NewLine & "click menu. WARNING: Causes problems with " & ControlChars.NewLine & "Windows Explorer, when opening a media file you" & ControlChars.NewLine & "also get the copy/move command showing.")
        ' The tip mentions a path, but this handler only sets hover text; nothing here reads,
        ' checks or writes any path.
        ToolTip1.SetToolTip(chkSetCustomLogonBox, "Tweak that sets the Logon Box to a custom one" & ControlChars.NewLine & "provided (msgina.dll). WARNING: If the path is incorrect" & ControlChars.NewLine & "your pc will fail to boot until it is correct.")

    End Sub
End Class
