Option Strict Off
Option Explicit On
Imports Microsoft.Win32
Partial Friend Class frmRegTweakage
	Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmRegTweakage))
        Me.chkDisableSearchingWindowsUpdateForDrivers.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableSearchingWindowsUpdateForDrivers.Size = New System.Drawing.Size(312, 13)
        Me.chkDisableSearchingWindowsUpdateForDrivers.TabIndex = 5
        Me.chkDisableSearchingWindowsUpdateForDrivers.Text = "Disable Searching Windows Update For Drivers (HKLM)"
        Me.chkRemoveDisplayOfZoneInfomationInFileProperties.BackColor = System.Drawing.Color.Transparent
        Me.chkRemoveDisplayOfZoneInfomationInFileProperties.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRemoveDisplayOfZoneInfomationInFileProperties.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkRemoveDisplayOfZoneInfomationInFileProperties.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRemoveDisplayOfZoneInfomationInFileProperties.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkRemoveDisplayOfZoneInfomationInFileProperties.Location = New System.Drawing.Point(16, 176)
        Me.chkRemoveDisplayOfZoneInfomationInFileProperties.Name = "chkRemoveDisplayOfZoneInfomationInFileProperties"
        Me.chkRemoveDisplayOfZoneInfomationInFileProperties.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRemoveDisplayOfZoneInfomationInFileProperties.Size = New System.Drawing.Size(345, 13)
        Me.chkRemoveDisplayOfZoneInfomationInFileProperties.TabIndex = 4
        Me.chkRemoveDisplayOfZoneInfomationInFileProperties.Text = "Remove Display Of Zone Infomation In File Properties (HKCU)"
        Me.imgServicePack2UnCheckAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgServicePack2UnCheckAll.Image = CType(resources.GetObject("imgServicePack2UnCheckAll.Image"), System.Drawing.Image)
        Me.imgServicePack2UnCheckAll.Location = New System.Drawing.Point(416, 32)
        Me.imgServicePack2UnCheckAll.Name = "imgServicePack2UnCheckAll"
        Me.imgServicePack2UnCheckAll.Size = New System.Drawing.Size(78, 15)
        Me.imgServicePack2UnCheckAll.TabIndex = 199
        Me.imgServicePack2UnCheckAll.TabStop = False
        Me.imgServicePack2CheckAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgServicePack2CheckAll.Image = CType(resources.GetObject("imgServicePack2CheckAll.Image"), System.Drawing.Image)
        Me.imgServicePack2CheckAll.Location = New System.Drawing.Point(416, 16)
        Me.imgServicePack2CheckAll.Name = "imgServicePack2CheckAll"
        Me.imgServicePack2CheckAll.Size = New System.Drawing.Size(78, 15)
        Me.imgServicePack2CheckAll.TabIndex = 200
        Me.imgServicePack2CheckAll.TabStop = False
        Me.imgServicePack2CheckHKLM.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgServicePack2CheckHKLM.Image = CType(resources.GetObject("imgServicePack2CheckHKLM.Image"), System.Drawing.Image)
        Me.imgServicePack2CheckHKLM.Location = New System.Drawing.Point(416, 48)
        Me.imgServicePack2CheckHKLM.Name = "imgServicePack2CheckHKLM"
        Me.imgServicePack2CheckHKLM.Size = New System.Drawing.Size(78, 15)
        Me.imgServicePack2CheckHKLM.TabIndex = 245
        Me.imgServicePack2CheckHKLM.TabStop = False
        Me.imgServicePack2CheckHKCU.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgServicePack2CheckHKCU.Image = CType(resources.GetObject("imgServicePack2CheckHKCU.Image"), System.Drawing.Image)
        Me.imgServicePack2CheckHKCU.Location = New System.Drawing.Point(416, 64)
        Me.imgServicePack2CheckHKCU.Name = "imgServicePack2CheckHKCU"
        Me.imgServicePack2CheckHKCU.Size = New System.Drawing.Size(78, 15)
        Me.imgServicePack2CheckHKCU.TabIndex = 246
        Me.imgServicePack2CheckHKCU.TabStop = False
        Me.frmServices.BackColor = System.Drawing.Color.Transparent
        Me.frmServices.Controls.Add(Me.PictureBox6)
        Me.frmServices.Controls.Add(Me.PictureBox5)
        Me.frmServices.Controls.Add(Me.PictureBox4)
        Me.frmServices.Controls.Add(Me.PictureBox3)
        Me.frmServices.Controls.Add(Me.PictureBox2)
        Me.frmServices.Controls.Add(Me.imgHelpDisableAlerterService)
        Me.frmServices.Controls.Add(Me.imgHelpDisableHelpAndSupportService)
        Me.frmServices.Controls.Add(Me.imgHelpDisableTaskSchedulerService)
        Me.frmServices.Controls.Add(Me.imgHelpDisableSecondaryLogOnService)
        Me.frmServices.Controls.Add(Me.imgHelpDisablePerformanceLogsAndAlertsService)
        Me.frmServices.Controls.Add(Me.imgHelpDisableBuiltInWindowsCDBurningService)
        Me.frmServices.Controls.Add(Me.imgHelpDisableMessengerService)
        Me.frmServices.Controls.Add(Me.imgHelpDisableWindowsZIPService)
        Me.frmServices.Controls.Add(Me.imgHelpDisableNVIDIADriverHelperService)
        Me.frmServices.Controls.Add(Me.imgHelpDisableFirewallService)
        Me.frmServices.Controls.Add(Me.imgHelpDisableTelnetService)
        Me.frmServices.Controls.Add(Me.imgHelpDisableWebClientService)
        Me.frmServices.Controls.Add(Me.imgHelpDisableUploadManagerService)
        Me.frmServices.Controls.Add(Me.imgHelpDisableThemesService)
        Me.frmServices.Controls.Add(Me.imgHelpDisableProtectedStorageService)
        Me.frmServices.Controls.Add(Me.imgHelpDisableFastUserSwitchingService)
        Me.frmServices.Controls.Add(Me.imgHelpDisableComputerBrowserService)
        Me.frmServices.Controls.Add(Me.imgServicesCheckHKCR)
        Me.frmServices.Controls.Add(Me.imgServicesCheckHKLM)
        Me.frmServices.Controls.Add(Me.chkEnableCategorisedHeaderInCompileTweaksServices)
        Me.frmServices.Controls.Add(Me.chkDisablePerformanceLogsAndAlertsService)
        Me.frmServices.Controls.Add(Me.chkDisableSecondaryLogOnService)
        Me.frmServices.Controls.Add(Me.chkDisableTaskSchedulerService)
        Me.frmServices.Controls.Add(Me.chkDisableHelpAndSupportService)
        Me.frmServices.Controls.Add(Me.chkDisableAlerterService)
        Me.frmServices.Controls.Add(Me.chkDisableComputerBrowserService)
        Me.frmServices.Controls.Add(Me.chkDisableFastUserSwitchingService)
        Me.frmServices.Controls.Add(Me.chkDisableProtectedStorageService)
        Me.frmServices.Controls.Add(Me.chkDisableThemesService)
        Me.frmServices.Controls.Add(Me.chkDisableUploadManagerService)
        Me.frmServices.Controls.Add(Me.chkDisableWebClientService)
        Me.frmServices.Controls.Add(Me.chkDisableTelnetService)
        Me.frmServices.Controls.Add(Me.chkDisableFirewallService)
        Me.frmServices.Controls.Add(Me.chkDisableNVIDIADriverHelperService)
        Me.frmServices.Controls.Add(Me.chkDisableWindowsZIPService)
        Me.frmServices.Controls.Add(Me.chkDisableRemoteDesktopService)
        Me.frmServices.Controls.Add(Me.chkDisableUPSService)
        Me.frmServices.Controls.Add(Me.chkDisableErrorReportingService)
        Me.frmServices.Controls.Add(Me.chkDisableMessengerService)
        Me.frmServices.Controls.Add(Me.chkDisableWindowsFileProtectionService)
        Me.frmServices.Controls.Add(Me.chkDisableBuiltInWindowsCDBurningService)
        Me.frmServices.Controls.Add(Me.chkDisableAutomaticUpdatesService)
        Me.frmServices.Controls.Add(Me.imgServicesPage2)
        Me.frmServices.Controls.Add(Me.imgServicesUnCheckAll)
        Me.frmServices.Controls.Add(Me.imgServicesCheckAll)
        Me.frmServices.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmServices.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frmServices.Location = New System.Drawing.Point(8, 143)
        Me.frmServices.Name = "frmServices"
        Me.frmServices.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmServices.Size = New System.Drawing.Size(505, 441)
        Me.frmServices.TabIndex = 0
        Me.frmServices.TabStop = False
        Me.frmServices.Text = "Services"
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(16, 128)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(10, 11)
        Me.PictureBox4.TabIndex = 257
        Me.PictureBox4.TabStop = False
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(16, 80)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(10, 11)
        Me.PictureBox3.TabIndex = 256
        Me.PictureBox3.TabStop = False
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(16, 112)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(10, 11)
        Me.PictureBox2.TabIndex = 255
        Me.PictureBox2.TabStop = False
        Me.imgHelpDisableAlerterService.Image = CType(resources.GetObject("imgHelpDisableAlerterService.Image"), System.Drawing.Image)
        Me.imgHelpDisableAlerterService.Location = New System.Drawing.Point(16, 320)
        Me.imgHelpDisableAlerterService.Name = "imgHelpDisableAlerterService"
        Me.imgHelpDisableAlerterService.Size = New System.Drawing.Size(10, 11)
        Me.imgHelpDisableAlerterService.TabIndex = 254
        Me.imgHelpDisableAlerterService.TabStop = False
        Me.imgHelpDisableHelpAndSupportService.Image = CType(resources.GetObject("imgHelpDisableHelpAndSupportService.Image"), System.Drawing.Image)
        Me.imgHelpDisableHelpAndSupportService.Location = New System.Drawing.Point(16, 336)
        Me.imgHelpDisableHelpAndSupportService.Name = "imgHelpDisableHelpAndSupportService"
        Me.imgHelpDisableHelpAndSupportService.Size = New System.Drawing.Size(10, 11)
        Me.imgHelpDisableHelpAndSupportService.TabIndex = 253
        Me.imgHelpDisableHelpAndSupportService.TabStop = False
        Me.imgHelpDisableTaskSchedulerService.Image = CType(resources.GetObject("imgHelpDisableTaskSchedulerService.Image"), System.Drawing.Image)
        Me.imgHelpDisableTaskSchedulerService.Location = New System.Drawing.Point(16, 352)
        Me.imgHelpDisableTaskSchedulerService.Name = "imgHelpDisableTaskSchedulerService"
        Me.imgHelpDisableTaskSchedulerService.Size = New System.Drawing.Size(10, 11)
        Me.imgHelpDisableTaskSchedulerService.TabIndex = 252
        Me.imgHelpDisableTaskSchedulerService.TabStop = False
        Me.imgHelpDisableSecondaryLogOnService.Image = CType(resources.GetObject("imgHelpDisableSecondaryLogOnService.Image"), System.Drawing.Image)
        Me.imgHelpDisableSecondaryLogOnService.Location = New System.Drawing.Point(16, 368)
        Me.imgHelpDisableSecondaryLogOnService.Name = "imgHelpDisableSecondaryLogOnService"
        Me.imgHelpDisableSecondaryLogOnService.Size = New System.Drawing.Size(10, 11)
        Me.imgHelpDisableSecondaryLogOnService.TabIndex = 251
        Me.imgHelpDisableSecondaryLogOnService.TabStop = False
        Me.imgHelpDisablePerformanceLogsAndAlertsService.Image = CType(resources.GetObject("imgHelpDisablePerformanceLogsAndAlertsService.Image"), System.Drawing.Image)
        Me.imgHelpDisablePerformanceLogsAndAlertsService.Location = New System.Drawing.Point(16, 384)
        Me.imgHelpDisablePerformanceLogsAndAlertsService.Name = "imgHelpDisablePerformanceLogsAndAlertsService"
        Me.imgHelpDisablePerformanceLogsAndAlertsService.Size = New System.Drawing.Size(10, 11)
        Me.imgHelpDisablePerformanceLogsAndAlertsService.TabIndex = 250
        Me.imgHelpDisablePerformanceLogsAndAlertsService.TabStop = False
        Me.imgHelpDisableBuiltInWindowsCDBurningService.Image = CType(resources.GetObject("imgHelpDisableBuiltInWindowsCDBurningService.Image"), System.Drawing.Image)
        Me.imgHelpDisableBuiltInWindowsCDBurningService.Location = New System.Drawing.Point(16, 64)
        Me.imgHelpDisableBuiltInWindowsCDBurningService.Name = "imgHelpDisableBuiltInWindowsCDBurningService"
        Me.imgHelpDisableBuiltInWindowsCDBurningService.Size = New System.Drawing.Size(10, 11)
        Me.imgHelpDisableBuiltInWindowsCDBurningService.TabIndex = 249
        Me.imgHelpDisableBuiltInWindowsCDBurningService.TabStop = False
        Me.imgHelpDisableMessengerService.Image = CType(resources.GetObject("imgHelpDisableMessengerService.Image"), System.Drawing.Image)
        Me.imgHelpDisableMessengerService.Location = New System.Drawing.Point(16, 96)
        Me.imgHelpDisableMessengerService.Name = "imgHelpDisableMessengerService"
        Me.imgHelpDisableMessengerService.Size = New System.Drawing.Size(10, 11)
        Me.imgHelpDisableMessengerService.TabIndex = 247
        Me.imgHelpDisableMessengerService.TabStop = False
        Me.imgHelpDisableWindowsZIPService.Image = CType(resources.GetObject("imgHelpDisableWindowsZIPService.Image"), System.Drawing.Image)
        Me.imgHelpDisableWindowsZIPService.Location = New System.Drawing.Point(16, 160)
        Me.imgHelpDisableWindowsZIPService.Name = "imgHelpDisableWindowsZIPService"
        Me.imgHelpDisableWindowsZIPService.Size = New System.Drawing.Size(10, 11)
        Me.imgHelpDisableWindowsZIPService.TabIndex = 243
        Me.imgHelpDisableWindowsZIPService.TabStop = False
        Me.imgHelpDisableNVIDIADriverHelperService.Image = CType(resources.GetObject("imgHelpDisableNVIDIADriverHelperService.Image"), System.Drawing.Image)
        Me.imgHelpDisableNVIDIADriverHelperService.Location = New System.Drawing.Point(16, 176)
        Me.imgHelpDisableNVIDIADriverHelperService.Name = "imgHelpDisableNVIDIADriverHelperService"
        Me.imgHelpDisableNVIDIADriverHelperService.Size = New System.Drawing.Size(10, 11)
        Me.imgHelpDisableNVIDIADriverHelperService.TabIndex = 242
        Me.imgHelpDisableNVIDIADriverHelperService.TabStop = False
        Me.imgHelpDisableFirewallService.Image = CType(resources.GetObject("imgHelpDisableFirewallService.Image"), System.Drawing.Image)
        Me.imgHelpDisableFirewallService.Location = New System.Drawing.Point(16, 192)
        Me.imgHelpDisableFirewallService.Name = "imgHelpDisableFirewallService"
        Me.imgHelpDisableFirewallService.Size = New System.Drawing.Size(10, 11)
        Me.imgHelpDisableFirewallService.TabIndex = 241
        Me.imgHelpDisableFirewallService.TabStop = False
        Me.imgHelpDisableTelnetService.Image = CType(resources.GetObject("imgHelpDisableTelnetService.Image"), System.Drawing.Image)
        Me.imgHelpDisableTelnetService.Location = New System.Drawing.Point(16, 208)
        Me.imgHelpDisableTelnetService.Name = "imgHelpDisableTelnetService"
        Me.imgHelpDisableTelnetService.Size = New System.Drawing.Size(10, 11)
        Me.imgHelpDisableTelnetService.TabIndex = 240
        Me.imgHelpDisableTelnetService.TabStop = False
        Me.imgHelpDisableWebClientService.Image = CType(resources.GetObject("imgHelpDisableWebClientService.Image"), System.Drawing.Image)
        Me.imgHelpDisableWebClientService.Location = New System.Drawing.Point(16, 224)
        Me.imgHelpDisableWebClientService.Name = "imgHelpDisableWebClientService"
        Me.imgHelpDisableWebClientService.Size = New System.Drawing.Size(10, 11)
        Me.imgHelpDisableWebClientService.TabIndex = 239
        Me.imgHelpDisableWebClientService.TabStop = False
        Me.imgHelpDisableUploadManagerService.Image = CType(resources.GetObject("imgHelpDisableUploadManagerService.Image"), System.Drawing.Image)
        Me.imgHelpDisableUploadManagerService.Location = New System.Drawing.Point(16, 240)
        Me.imgHelpDisableUploadManagerService.Name = "imgHelpDisableUploadManagerService"
        Me.imgHelpDisableUploadManagerService.Size = New System.Drawing.Size(10, 11)
        Me.imgHelpDisableUploadManagerService.TabIndex = 238
        Me.imgHelpDisableUploadManagerService.TabStop = False
        Me.imgHelpDisableThemesService.Image = CType(resources.GetObject("imgHelpDisableThemesService.Image"), System.Drawing.Image)
        Me.imgHelpDisableThemesService.Location = New System.Drawing.Point(16, 256)
        Me.imgHelpDisableThemesService.Name = "imgHelpDisableThemesService"
        Me.imgHelpDisableThemesService.Size = New System.Drawing.Size(10, 11)
        Me.imgHelpDisableThemesService.TabIndex = 237
        Me.imgHelpDisableThemesService.TabStop = False
        Me.imgHelpDisableProtectedStorageService.Image = CType(resources.GetObject("imgHelpDisableProtectedStorageService.Image"), System.Drawing.Image)
        Me.imgHelpDisableProtectedStorageService.Location = New System.Drawing.Point(16, 272)
        Me.imgHelpDisableProtectedStorageService.Name = "imgHelpDisableProtectedStorageService"
        Me.imgHelpDisableProtectedStorageService.Size = New System.Drawing.Size(10, 11)
        Me.imgHelpDisableProtectedStorageService.TabIndex = 236
        Me.imgHelpDisableProtectedStorageService.TabStop = False
        Me.imgHelpDisableFastUserSwitchingService.Image = CType(resources.GetObject("imgHelpDisableFastUserSwitchingService.Image"), System.Drawing.Image)
        Me.imgHelpDisableFastUserSwitchingService.Location = New System.Drawing.Point(16, 288)
        Me.imgHelpDisableFastUserSwitchingService.Name = "imgHelpDisableFastUserSwitchingService"
        Me.imgHelpDisableFastUserSwitchingService.Size = New System.Drawing.Size(10, 11)
        Me.imgHelpDisableFastUserSwitchingService.TabIndex = 235
        Me.imgHelpDisableFastUserSwitchingService.TabStop = False
        Me.imgHelpDisableComputerBrowserService.Image = CType(resources.GetObject("imgHelpDisableComputerBrowserService.Image"), System.Drawing.Image)
        Me.imgHelpDisableComputerBrowserService.Location = New System.Drawing.Point(16, 304)
        Me.imgHelpDisableComputerBrowserService.Name = "imgHelpDisableComputerBrowserService"
        Me.imgHelpDisableComputerBrowserService.Size = New System.Drawing.Size(10, 11)
        Me.imgHelpDisableComputerBrowserService.TabIndex = 234
        Me.imgHelpDisableComputerBrowserService.TabStop = False
        Me.imgServicesCheckHKCR.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgServicesCheckHKCR.Image = CType(resources.GetObject("imgServicesCheckHKCR.Image"), System.Drawing.Image)
        Me.imgServicesCheckHKCR.Location = New System.Drawing.Point(416, 64)
        Me.imgServicesCheckHKCR.Name = "imgServicesCheckHKCR"
        Me.imgServicesCheckHKCR.Size = New System.Drawing.Size(78, 15)
        Me.imgServicesCheckHKCR.TabIndex = 205
        Me.imgServicesCheckHKCR.TabStop = False
        Me.imgServicesCheckHKLM.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgServicesCheckHKLM.Image = CType(resources.GetObject("imgServicesCheckHKLM.Image"), System.Drawing.Image)
        Me.imgServicesCheckHKLM.Location = New System.Drawing.Point(416, 48)
        Me.imgServicesCheckHKLM.Name = "imgServicesCheckHKLM"
        Me.imgServicesCheckHKLM.Size = New System.Drawing.Size(78, 15)
        Me.imgServicesCheckHKLM.TabIndex = 203
        Me.imgServicesCheckHKLM.TabStop = False
        Me.chkEnableCategorisedHeaderInCompileTweaksServices.BackColor = System.Drawing.Color.Transparent
        Me.chkEnableCategorisedHeaderInCompileTweaksServices.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkEnableCategorisedHeaderInCompileTweaksServices.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkEnableCategorisedHeaderInCompileTweaksServices.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableCategorisedHeaderInCompileTweaksServices.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkEnableCategorisedHeaderInCompileTweaksServices.Location = New System.Drawing.Point(16, 24)
        Me.chkEnableCategorisedHeaderInCompileTweaksServices.Name = "chkEnableCategorisedHeaderInCompileTweaksServices"
        Me.chkEnableCategorisedHeaderInCompileTweaksServices.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkEnableCategorisedHeaderInCompileTweaksServices.Size = New System.Drawing.Size(265, 13)
        Me.chkEnableCategorisedHeaderInCompileTweaksServices.TabIndex = 199
        Me.chkEnableCategorisedHeaderInCompileTweaksServices.Text = "Enable Categorised Header In File"
        Me.chkDisablePerformanceLogsAndAlertsService.BackColor = System.Drawing.Color.Transparent
        Me.chkDisablePerformanceLogsAndAlertsService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisablePerformanceLogsAndAlertsService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisablePerformanceLogsAndAlertsService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisablePerformanceLogsAndAlertsService.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisablePerformanceLogsAndAlertsService.Location = New System.Drawing.Point(32, 384)
        Me.chkDisablePerformanceLogsAndAlertsService.Name = "chkDisablePerformanceLogsAndAlertsService"
        Me.chkDisablePerformanceLogsAndAlertsService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisablePerformanceLogsAndAlertsService.Size = New System.Drawing.Size(296, 13)
        Me.chkDisablePerformanceLogsAndAlertsService.TabIndex = 133
        Me.chkDisablePerformanceLogsAndAlertsService.Text = "Disable Performance Logs And Alerts Service (HKLM)"
        Me.chkDisableSecondaryLogOnService.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableSecondaryLogOnService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableSecondaryLogOnService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableSecondaryLogOnService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableSecondaryLogOnService.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableSecondaryLogOnService.Location = New System.Drawing.Point(32, 368)
        Me.chkDisableSecondaryLogOnService.Name = "chkDisableSecondaryLogOnService"
        Me.chkDisableSecondaryLogOnService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableSecondaryLogOnService.Size = New System.Drawing.Size(256, 13)
        Me.chkDisableSecondaryLogOnService.TabIndex = 132
        Me.chkDisableSecondaryLogOnService.Text = "Disable Secondary Log-On Service (HKLM)"
        Me.chkDisableTaskSchedulerService.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableTaskSchedulerService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableTaskSchedulerService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableTaskSchedulerService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableTaskSchedulerService.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableTaskSchedulerService.Location = New System.Drawing.Point(32, 352)
        Me.chkDisableTaskSchedulerService.Name = "chkDisableTaskSchedulerService"
        Me.chkDisableTaskSchedulerService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableTaskSchedulerService.Size = New System.Drawing.Size(232, 13)
        Me.chkDisableTaskSchedulerService.TabIndex = 131
        Me.chkDisableTaskSchedulerService.Text = "Disable Task Scheduler Service (HKLM)"
        Me.chkDisableHelpAndSupportService.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableHelpAndSupportService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableHelpAndSupportService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableHelpAndSupportService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableHelpAndSupportService.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableHelpAndSupportService.Location = New System.Drawing.Point(32, 336)
        Me.chkDisableHelpAndSupportService.Name = "chkDisableHelpAndSupportService"
        Me.chkDisableHelpAndSupportService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableHelpAndSupportService.Size = New System.Drawing.Size(272, 13)
        Me.chkDisableHelpAndSupportService.TabIndex = 130
        Me.chkDisableHelpAndSupportService.Text = "Disable Help And Support Service (HKLM)"
        Me.chkDisableAlerterService.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableAlerterService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableAlerterService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableAlerterService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableAlerterService.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableAlerterService.Location = New System.Drawing.Point(32, 320)
        Me.chkDisableAlerterService.Name = "chkDisableAlerterService"
        Me.chkDisableAlerterService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableAlerterService.Size = New System.Drawing.Size(184, 13)
        Me.chkDisableAlerterService.TabIndex = 129
        Me.chkDisableAlerterService.Text = "Disable Alerter Service (HKLM)"
        Me.chkDisableComputerBrowserService.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableComputerBrowserService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableComputerBrowserService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableComputerBrowserService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableComputerBrowserService.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableComputerBrowserService.Location = New System.Drawing.Point(32, 304)
        Me.chkDisableComputerBrowserService.Name = "chkDisableComputerBrowserService"
        Me.chkDisableComputerBrowserService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableComputerBrowserService.Size = New System.Drawing.Size(257, 13)
        Me.chkDisableComputerBrowserService.TabIndex = 128
        Me.chkDisableComputerBrowserService.Text = "Disable Computer Browser Service (HKLM)"
        Me.chkDisableFastUserSwitchingService.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableFastUserSwitchingService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableFastUserSwitchingService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableFastUserSwitchingService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableFastUserSwitchingService.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableFastUserSwitchingService.Location = New System.Drawing.Point(32, 288)
        Me.chkDisableFastUserSwitchingService.Name = "chkDisableFastUserSwitchingService"
        Me.chkDisableFastUserSwitchingService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableFastUserSwitchingService.Size = New System.Drawing.Size(281, 13)
        Me.chkDisableFastUserSwitchingService.TabIndex = 127
        Me.chkDisableFastUserSwitchingService.Text = "Disable Fast User Switching Service (HKLM)"
        Me.chkDisableProtectedStorageService.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableProtectedStorageService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableProtectedStorageService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableProtectedStorageService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableProtectedStorageService.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableProtectedStorageService.Location = New System.Drawing.Point(32, 272)
        Me.chkDisableProtectedStorageService.Name = "chkDisableProtectedStorageService"
        Me.chkDisableProtectedStorageService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableProtectedStorageService.Size = New System.Drawing.Size(280, 13)
        Me.chkDisableProtectedStorageService.TabIndex = 126
        Me.chkDisableProtectedStorageService.Text = "Disable Protected Storage Service (HKLM)"
        Me.chkDisableThemesService.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableThemesService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableThemesService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableThemesService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableThemesService.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableThemesService.Location = New System.Drawing.Point(32, 256)
        Me.chkDisableThemesService.Name = "chkDisableThemesService"
        Me.chkDisableThemesService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableThemesService.Size = New System.Drawing.Size(224, 13)
        Me.chkDisableThemesService.TabIndex = 125
        Me.chkDisableThemesService.Text = "Disable Themes Service (HKLM)"
        Me.chkDisableUploadManagerService.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableUploadManagerService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableUploadManagerService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableUploadManagerService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableUploadManagerService.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableUploadManagerService.Location = New System.Drawing.Point(32, 240)
        Me.chkDisableUploadManagerService.Name = "chkDisableUploadManagerService"
        Me.chkDisableUploadManagerService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableUploadManagerService.Size = New System.Drawing.Size(256, 13)
        Me.chkDisableUploadManagerService.TabIndex = 124
        Me.chkDisableUploadManagerService.Text = "Disable Upload Manager Service (HKLM)"
        Me.chkDisableWebClientService.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableWebClientService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableWebClientService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableWebClientService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableWebClientService.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableWebClientService.Location = New System.Drawing.Point(32, 224)
        Me.chkDisableWebClientService.Name = "chkDisableWebClientService"
        Me.chkDisableWebClientService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableWebClientService.Size = New System.Drawing.Size(264, 13)
        Me.chkDisableWebClientService.TabIndex = 123
        Me.chkDisableWebClientService.Text = "Disable Web Client Service (HKLM)"
        Me.chkDisableTelnetService.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableTelnetService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableTelnetService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableTelnetService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableTelnetService.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableTelnetService.Location = New System.Drawing.Point(32, 208)
        Me.chkDisableTelnetService.Name = "chkDisableTelnetService"
        Me.chkDisableTelnetService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableTelnetService.Size = New System.Drawing.Size(192, 13)
        Me.chkDisableTelnetService.TabIndex = 122
        Me.chkDisableTelnetService.Text = "Disable Telnet Service (HKLM)"
        Me.chkDisableFirewallService.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableFirewallService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableFirewallService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableFirewallService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableFirewallService.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableFirewallService.Location = New System.Drawing.Point(32, 192)
        Me.chkDisableFirewallService.Name = "chkDisableFirewallService"
        Me.chkDisableFirewallService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableFirewallService.Size = New System.Drawing.Size(208, 13)
        Me.chkDisableFirewallService.TabIndex = 121
        Me.chkDisableFirewallService.Text = "Disable Firewall Service (HKLM)"
        Me.chkDisableNVIDIADriverHelperService.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableNVIDIADriverHelperService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableNVIDIADriverHelperService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableNVIDIADriverHelperService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableNVIDIADriverHelperService.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableNVIDIADriverHelperService.Location = New System.Drawing.Point(32, 176)
        Me.chkDisableNVIDIADriverHelperService.Name = "chkDisableNVIDIADriverHelperService"
        Me.chkDisableNVIDIADriverHelperService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableNVIDIADriverHelperService.Size = New System.Drawing.Size(248, 13)
        Me.chkDisableNVIDIADriverHelperService.TabIndex = 120
        Me.chkDisableNVIDIADriverHelperService.Text = "Disable NVIDIA Driver Helper Service (HKLM)"
        Me.chkDisableWindowsZIPService.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableWindowsZIPService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableWindowsZIPService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableWindowsZIPService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableWindowsZIPService.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableWindowsZIPService.Location = New System.Drawing.Point(32, 160)
        Me.chkDisableWindowsZIPService.Name = "chkDisableWindowsZIPService"
        Me.chkDisableWindowsZIPService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableWindowsZIPService.Size = New System.Drawing.Size(216, 13)
        Me.chkDisableWindowsZIPService.TabIndex = 69
        Me.chkDisableWindowsZIPService.Text = "Disable Windows .ZIP Service (HKCR)"
        Me.chkDisableRemoteDesktopService.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableRemoteDesktopService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableRemoteDesktopService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableRemoteDesktopService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableRemoteDesktopService.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableRemoteDesktopService.Location = New System.Drawing.Point(32, 144)
        Me.chkDisableRemoteDesktopService.Name = "chkDisableRemoteDesktopService"
        Me.chkDisableRemoteDesktopService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableRemoteDesktopService.Size = New System.Drawing.Size(240, 13)
        Me.chkDisableRemoteDesktopService.TabIndex = 68
        Me.chkDisableRemoteDesktopService.Text = "Disable Remote-Desktop Service (HKLM)"
        Me.chkDisableUPSService.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableUPSService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableUPSService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableUPSService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableUPSService.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableUPSService.Location = New System.Drawing.Point(32, 128)
        Me.chkDisableUPSService.Name = "chkDisableUPSService"
        Me.chkDisableUPSService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableUPSService.Size = New System.Drawing.Size(328, 13)
        Me.chkDisableUPSService.TabIndex = 67
        Me.chkDisableUPSService.Text = "Disable Uninterruptible Power Supply (UPS) Service (HKLM)"
        Me.chkDisableErrorReportingService.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableErrorReportingService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableErrorReportingService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableErrorReportingService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableErrorReportingService.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableErrorReportingService.Location = New System.Drawing.Point(32, 112)
        Me.chkDisableErrorReportingService.Name = "chkDisableErrorReportingService"
        Me.chkDisableErrorReportingService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableErrorReportingService.Size = New System.Drawing.Size(241, 13)
        Me.chkDisableErrorReportingService.TabIndex = 66
        Me.chkDisableErrorReportingService.Text = "Disable Error Reporting Service (HKLM)"
        Me.chkDisableMessengerService.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableMessengerService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableMessengerService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableMessengerService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableMessengerService.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableMessengerService.Location = New System.Drawing.Point(32, 96)
        Me.chkDisableMessengerService.Name = "chkDisableMessengerService"
        Me.chkDisableMessengerService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableMessengerService.Size = New System.Drawing.Size(200, 13)
        Me.chkDisableMessengerService.TabIndex = 65
        Me.chkDisableMessengerService.Text = "Disable Messenger Service (HKLM)"
        Me.chkDisableWindowsFileProtectionService.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableWindowsFileProtectionService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableWindowsFileProtectionService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub
End Class
