Partial Class frmRegTweakage
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmRegTweakage))
		Me.chkDisableWindowsTimeService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDisableWindowsTimeService.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkDisableWindowsTimeService.Location = New System.Drawing.Point(32, 168)
		Me.chkDisableWindowsTimeService.Name = "chkDisableWindowsTimeService"
		Me.chkDisableWindowsTimeService.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDisableWindowsTimeService.Size = New System.Drawing.Size(240, 13)
		Me.chkDisableWindowsTimeService.TabIndex = 142
		Me.chkDisableWindowsTimeService.Text = "Disable Windows Time Service (HKLM)"
		Me.chkDisableUniversalPlugnPlayService.BackColor = System.Drawing.Color.Transparent
		Me.chkDisableUniversalPlugnPlayService.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDisableUniversalPlugnPlayService.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkDisableUniversalPlugnPlayService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDisableUniversalPlugnPlayService.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkDisableUniversalPlugnPlayService.Location = New System.Drawing.Point(32, 152)
		Me.chkDisableUniversalPlugnPlayService.Name = "chkDisableUniversalPlugnPlayService"
		Me.chkDisableUniversalPlugnPlayService.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDisableUniversalPlugnPlayService.Size = New System.Drawing.Size(257, 13)
		Me.chkDisableUniversalPlugnPlayService.TabIndex = 141
		Me.chkDisableUniversalPlugnPlayService.Text = "Disable Universal Plug'n'Play Service (HKLM)"
		Me.chkDisableRemoteRegistryService.BackColor = System.Drawing.Color.Transparent
		Me.chkDisableRemoteRegistryService.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDisableRemoteRegistryService.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkDisableRemoteRegistryService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDisableRemoteRegistryService.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkDisableRemoteRegistryService.Location = New System.Drawing.Point(32, 136)
		Me.chkDisableRemoteRegistryService.Name = "chkDisableRemoteRegistryService"
		Me.chkDisableRemoteRegistryService.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDisableRemoteRegistryService.Size = New System.Drawing.Size(225, 13)
		Me.chkDisableRemoteRegistryService.TabIndex = 140
		Me.chkDisableRemoteRegistryService.Text = "Disable Remote Registry Service (HKLM)"
		Me.chkDisableIndexingService.BackColor = System.Drawing.Color.Transparent
		Me.chkDisableIndexingService.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDisableIndexingService.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkDisableIndexingService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDisableIndexingService.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkDisableIndexingService.Location = New System.Drawing.Point(32, 120)
		Me.chkDisableIndexingService.Name = "chkDisableIndexingService"
		Me.chkDisableIndexingService.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDisableIndexingService.Size = New System.Drawing.Size(217, 13)
		Me.chkDisableIndexingService.TabIndex = 139
		Me.chkDisableIndexingService.Text = "Disable Indexing Service (HKLM)"
		Me.chkDisableClipBookService.BackColor = System.Drawing.Color.Transparent
		Me.chkDisableClipBookService.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDisableClipBookService.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkDisableClipBookService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDisableClipBookService.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkDisableClipBookService.Location = New System.Drawing.Point(32, 104)
		Me.chkDisableClipBookService.Name = "chkDisableClipBookService"
		Me.chkDisableClipBookService.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDisableClipBookService.Size = New System.Drawing.Size(184, 13)
		Me.chkDisableClipBookService.TabIndex = 138
		Me.chkDisableClipBookService.Text = "Disable ClipBook Service (HKLM)"
		Me.chkDisableRoutingAndRemoteAccessService.BackColor = System.Drawing.Color.Transparent
		Me.chkDisableRoutingAndRemoteAccessService.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDisableRoutingAndRemoteAccessService.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkDisableRoutingAndRemoteAccessService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDisableRoutingAndRemoteAccessService.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkDisableRoutingAndRemoteAccessService.Location = New System.Drawing.Point(32, 88)
		Me.chkDisableRoutingAndRemoteAccessService.Name = "chkDisableRoutingAndRemoteAccessService"
		Me.chkDisableRoutingAndRemoteAccessService.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDisableRoutingAndRemoteAccessService.Size = New System.Drawing.Size(280, 13)
		Me.chkDisableRoutingAndRemoteAccessService.TabIndex = 137
		Me.chkDisableRoutingAndRemoteAccessService.Text = "Disable Routing and Remote Access Service (HKLM)"
		Me.chkDisableRemoteDesktopHelpSessionManagerService.BackColor = System.Drawing.Color.Transparent
		Me.chkDisableRemoteDesktopHelpSessionManagerService.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDisableRemoteDesktopHelpSessionManagerService.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkDisableRemoteDesktopHelpSessionManagerService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDisableRemoteDesktopHelpSessionManagerService.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkDisableRemoteDesktopHelpSessionManagerService.Location = New System.Drawing.Point(32, 72)
		Me.chkDisableRemoteDesktopHelpSessionManagerService.Name = "chkDisableRemoteDesktopHelpSessionManagerService"
		Me.chkDisableRemoteDesktopHelpSessionManagerService.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDisableRemoteDesktopHelpSessionManagerService.Size = New System.Drawing.Size(337, 13)
		Me.chkDisableRemoteDesktopHelpSessionManagerService.TabIndex = 136
		Me.chkDisableRemoteDesktopHelpSessionManagerService.Text = "Disable Remote Desktop Help Session Manager Service (HKLM)"
		Me.chkDisableTCPIPNetBIOSHelperService.BackColor = System.Drawing.Color.Transparent
		Me.chkDisableTCPIPNetBIOSHelperService.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDisableTCPIPNetBIOSHelperService.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkDisableTCPIPNetBIOSHelperService.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDisableTCPIPNetBIOSHelperService.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkDisableTCPIPNetBIOSHelperService.Location = New System.Drawing.Point(32, 56)
		Me.chkDisableTCPIPNetBIOSHelperService.Name = "chkDisableTCPIPNetBIOSHelperService"
		Me.chkDisableTCPIPNetBIOSHelperService.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDisableTCPIPNetBIOSHelperService.Size = New System.Drawing.Size(265, 13)
		Me.chkDisableTCPIPNetBIOSHelperService.TabIndex = 135
		Me.chkDisableTCPIPNetBIOSHelperService.Text = "Disable TCP/IP NetBIOS Helper Service (HKLM)"
		Me.imgServices2UnCheckAll.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgServices2UnCheckAll.Image = CType(resources.GetObject("imgServices2UnCheckAll.Image"), System.Drawing.Image)
		Me.imgServices2UnCheckAll.Location = New System.Drawing.Point(416, 32)
		Me.imgServices2UnCheckAll.Name = "imgServices2UnCheckAll"
		Me.imgServices2UnCheckAll.Size = New System.Drawing.Size(78, 15)
		Me.imgServices2UnCheckAll.TabIndex = 202
		Me.imgServices2UnCheckAll.TabStop = False
		Me.imgServices2CheckAll.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgServices2CheckAll.Image = CType(resources.GetObject("imgServices2CheckAll.Image"), System.Drawing.Image)
		Me.imgServices2CheckAll.Location = New System.Drawing.Point(416, 16)
		Me.imgServices2CheckAll.Name = "imgServices2CheckAll"
		Me.imgServices2CheckAll.Size = New System.Drawing.Size(78, 15)
		Me.imgServices2CheckAll.TabIndex = 203
		Me.imgServices2CheckAll.TabStop = False
		Me.imgServicesPage1.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgServicesPage1.Image = CType(resources.GetObject("imgServicesPage1.Image"), System.Drawing.Image)
		Me.imgServicesPage1.Location = New System.Drawing.Point(416, 416)
		Me.imgServicesPage1.Name = "imgServicesPage1"
		Me.imgServicesPage1.Size = New System.Drawing.Size(78, 15)
		Me.imgServicesPage1.TabIndex = 204
		Me.imgServicesPage1.TabStop = False
		Me.imgServices2CheckHKLM.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgServices2CheckHKLM.Image = CType(resources.GetObject("imgServices2CheckHKLM.Image"), System.Drawing.Image)
		Me.imgServices2CheckHKLM.Location = New System.Drawing.Point(416, 48)
		Me.imgServices2CheckHKLM.Name = "imgServices2CheckHKLM"
		Me.imgServices2CheckHKLM.Size = New System.Drawing.Size(78, 15)
		Me.imgServices2CheckHKLM.TabIndex = 206
		Me.imgServices2CheckHKLM.TabStop = False
		Me.frmWindowsExplorer2.BackColor = System.Drawing.Color.Transparent
		Me.frmWindowsExplorer2.Controls.Add(Me.L2CacheCombo)
		Me.frmWindowsExplorer2.Controls.Add(Me.chkEnableCPUL2Cache)
		Me.frmWindowsExplorer2.Controls.Add(Me.KeyboardCombo)
		Me.frmWindowsExplorer2.Controls.Add(Me.chkSetKeyboardLayout)
		Me.frmWindowsExplorer2.Controls.Add(Me.PowerComboBox)
		Me.frmWindowsExplorer2.Controls.Add(Me.chkSetPowerScheme)
		Me.frmWindowsExplorer2.Controls.Add(Me.imgExplorer2CheckHKCR)
		Me.frmWindowsExplorer2.Controls.Add(Me.chkDisableWindowsPictureAndFaxViewer)
		Me.frmWindowsExplorer2.Controls.Add(Me.Combo2)
		Me.frmWindowsExplorer2.Controls.Add(Me.chkRemoveSystemFoldersBaricade)
		Me.frmWindowsExplorer2.Controls.Add(Me.chkSetSpaceRecycleBinUses)
		Me.frmWindowsExplorer2.Controls.Add(Me.chkBypassTheRecycleBin)
		Me.frmWindowsExplorer2.Controls.Add(Me.chkDisableStickyKeysShortcut)
		Me.frmWindowsExplorer2.Controls.Add(Me.chkDisableToggleKeysShortcut)
		Me.frmWindowsExplorer2.Controls.Add(Me.chkDisableFilterKeysShortcut)
		Me.frmWindowsExplorer2.Controls.Add(Me.chkForcedllsToUnloadFromMemory)
		Me.frmWindowsExplorer2.Controls.Add(Me.chkDisableSearchDog)
		Me.frmWindowsExplorer2.Controls.Add(Me.chkEnableWindows2000FileSortingMethod)
		Me.frmWindowsExplorer2.Controls.Add(Me.imgExplorer2UnCheckAll)
		Me.frmWindowsExplorer2.Controls.Add(Me.imgExplorer2CheckAll)
		Me.frmWindowsExplorer2.Controls.Add(Me.imgExplorerPage1)
		Me.frmWindowsExplorer2.Controls.Add(Me.imgExplorer2CheckHKLM)
		Me.frmWindowsExplorer2.Controls.Add(Me.imgExplorer2CheckHKCU)
		Me.frmWindowsExplorer2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmWindowsExplorer2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frmWindowsExplorer2.Location = New System.Drawing.Point(8, 143)
		Me.frmWindowsExplorer2.Name = "frmWindowsExplorer2"
		Me.frmWindowsExplorer2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmWindowsExplorer2.Size = New System.Drawing.Size(505, 441)
		Me.frmWindowsExplorer2.TabIndex = 112
		Me.frmWindowsExplorer2.TabStop = False
		Me.frmWindowsExplorer2.Text = "Windows Explorer"
		Me.L2CacheCombo.BackColor = System.Drawing.Color.White
		Me.L2CacheCombo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.L2CacheCombo.Items.AddRange(New Object(){"256KB", "512KB", "1024KB"})
		Me.L2CacheCombo.Location = New System.Drawing.Point(32, 304)
		Me.L2CacheCombo.Name = "L2CacheCombo"
		Me.L2CacheCombo.Size = New System.Drawing.Size(137, 22)
		Me.L2CacheCombo.TabIndex = 237
		Me.L2CacheCombo.Text = "256KB"
		Me.chkEnableCPUL2Cache.BackColor = System.Drawing.Color.Transparent
		Me.chkEnableCPUL2Cache.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkEnableCPUL2Cache.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkEnableCPUL2Cache.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkEnableCPUL2Cache.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkEnableCPUL2Cache.Location = New System.Drawing.Point(16, 288)
		Me.chkEnableCPUL2Cache.Name = "chkEnableCPUL2Cache"
		Me.chkEnableCPUL2Cache.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkEnableCPUL2Cache.Size = New System.Drawing.Size(264, 13)
		Me.chkEnableCPUL2Cache.TabIndex = 236
		Me.chkEnableCPUL2Cache.Text = "Enable CPU L2 Cache (Select Below) (HKLM)"
		Me.KeyboardCombo.BackColor = System.Drawing.Color.White
		Me.KeyboardCombo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.KeyboardCombo.Items.AddRange(New Object(){"American English", "British English", "Irish English", "Canadian English"})
		Me.KeyboardCombo.Location = New System.Drawing.Point(32, 264)
		Me.KeyboardCombo.Name = "KeyboardCombo"
		Me.KeyboardCombo.Size = New System.Drawing.Size(137, 22)
		Me.KeyboardCombo.TabIndex = 235
		Me.KeyboardCombo.Text = "British English"
		Me.chkSetKeyboardLayout.BackColor = System.Drawing.Color.Transparent
		Me.chkSetKeyboardLayout.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSetKeyboardLayout.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkSetKeyboardLayout.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSetKeyboardLayout.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkSetKeyboardLayout.Location = New System.Drawing.Point(16, 248)
		Me.chkSetKeyboardLayout.Name = "chkSetKeyboardLayout"
		Me.chkSetKeyboardLayout.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSetKeyboardLayout.Size = New System.Drawing.Size(256, 13)
		Me.chkSetKeyboardLayout.TabIndex = 234
		Me.chkSetKeyboardLayout.Text = "Set Keyboard Layout (Select Below) (HKCU)"
		Me.PowerComboBox.BackColor = System.Drawing.Color.White
		Me.PowerComboBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.PowerComboBox.Items.AddRange(New Object(){"Home/Office Desk", "Portable/Laptop", "Presentation", "Always On", "Minimal Power Management", "Max Battery"})
		Me.PowerComboBox.Location = New System.Drawing.Point(32, 224)
		Me.PowerComboBox.Name = "PowerComboBox"
		Me.PowerComboBox.Size = New System.Drawing.Size(137, 22)
		Me.PowerComboBox.TabIndex = 233
		Me.PowerComboBox.Text = "Home/Office Desk"
		Me.chkSetPowerScheme.BackColor = System.Drawing.Color.Transparent
		Me.chkSetPowerScheme.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSetPowerScheme.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkSetPowerScheme.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSetPowerScheme.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkSetPowerScheme.Location = New System.Drawing.Point(16, 208)
		Me.chkSetPowerScheme.Name = "chkSetPowerScheme"
		Me.chkSetPowerScheme.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSetPowerScheme.Size = New System.Drawing.Size(240, 13)
		Me.chkSetPowerScheme.TabIndex = 232
		Me.chkSetPowerScheme.Text = "Set Power Scheme (Select Below) (HKCU)"
		Me.imgExplorer2CheckHKCR.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgExplorer2CheckHKCR.Image = CType(resources.GetObject("imgExplorer2CheckHKCR.Image"), System.Drawing.Image)
		Me.imgExplorer2CheckHKCR.Location = New System.Drawing.Point(416, 80)
		Me.imgExplorer2CheckHKCR.Name = "imgExplorer2CheckHKCR"
		Me.imgExplorer2CheckHKCR.Size = New System.Drawing.Size(78, 15)
		Me.imgExplorer2CheckHKCR.TabIndex = 231
		Me.imgExplorer2CheckHKCR.TabStop = False
		Me.chkDisableWindowsPictureAndFaxViewer.BackColor = System.Drawing.Color.Transparent
		Me.chkDisableWindowsPictureAndFaxViewer.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDisableWindowsPictureAndFaxViewer.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkDisableWindowsPictureAndFaxViewer.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDisableWindowsPictureAndFaxViewer.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkDisableWindowsPictureAndFaxViewer.Location = New System.Drawing.Point(16, 192)
		Me.chkDisableWindowsPictureAndFaxViewer.Name = "chkDisableWindowsPictureAndFaxViewer"
		Me.chkDisableWindowsPictureAndFaxViewer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDisableWindowsPictureAndFaxViewer.Size = New System.Drawing.Size(288, 13)
		Me.chkDisableWindowsPictureAndFaxViewer.TabIndex = 230
		Me.chkDisableWindowsPictureAndFaxViewer.Text = "Disable Windows Picture And Fax Viewer (HKCR)"
		Me.Combo2.BackColor = System.Drawing.Color.White
		Me.Combo2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Combo2.Items.AddRange(New Object(){"1%", "2%", "3%", "4%", "5%", "6%", "7%", "8%", "9%", "10%"})
		Me.Combo2.Location = New System.Drawing.Point(32, 168)
		Me.Combo2.Name = "Combo2"
		Me.Combo2.Size = New System.Drawing.Size(137, 22)
		Me.Combo2.TabIndex = 229
		Me.Combo2.Text = "10%"
		Me.chkRemoveSystemFoldersBaricade.BackColor = System.Drawing.Color.Transparent
		Me.chkRemoveSystemFoldersBaricade.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkRemoveSystemFoldersBaricade.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkRemoveSystemFoldersBaricade.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRemoveSystemFoldersBaricade.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkRemoveSystemFoldersBaricade.Location = New System.Drawing.Point(16, 120)
		Me.chkRemoveSystemFoldersBaricade.Name = "chkRemoveSystemFoldersBaricade"
		Me.chkRemoveSystemFoldersBaricade.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkRemoveSystemFoldersBaricade.Size = New System.Drawing.Size(232, 13)
		Me.chkRemoveSystemFoldersBaricade.TabIndex = 228
		Me.chkRemoveSystemFoldersBaricade.Text = "Remove System Folders Baricade (HKCU)"
		Me.chkSetSpaceRecycleBinUses.BackColor = System.Drawing.Color.Transparent
		Me.chkSetSpaceRecycleBinUses.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSetSpaceRecycleBinUses.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkSetSpaceRecycleBinUses.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSetSpaceRecycleBinUses.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkSetSpaceRecycleBinUses.Location = New System.Drawing.Point(16, 152)
		Me.chkSetSpaceRecycleBinUses.Name = "chkSetSpaceRecycleBinUses"
		Me.chkSetSpaceRecycleBinUses.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSetSpaceRecycleBinUses.Size = New System.Drawing.Size(288, 13)
		Me.chkSetSpaceRecycleBinUses.TabIndex = 227
		Me.chkSetSpaceRecycleBinUses.Text = "Set Space Recycle Bin Uses (Select Below) (HKLM)"
		Me.chkBypassTheRecycleBin.BackColor = System.Drawing.Color.Transparent
		Me.chkBypassTheRecycleBin.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkBypassTheRecycleBin.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkBypassTheRecycleBin.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBypassTheRecycleBin.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkBypassTheRecycleBin.Location = New System.Drawing.Point(16, 136)
		Me.chkBypassTheRecycleBin.Name = "chkBypassTheRecycleBin"
		Me.chkBypassTheRecycleBin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkBypassTheRecycleBin.Size = New System.Drawing.Size(232, 13)
		Me.chkBypassTheRecycleBin.TabIndex = 226
		Me.chkBypassTheRecycleBin.Text = "Bypass The Recycle Bin (HKLM)"
		Me.chkDisableStickyKeysShortcut.BackColor = System.Drawing.Color.Transparent
		Me.chkDisableStickyKeysShortcut.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDisableStickyKeysShortcut.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkDisableStickyKeysShortcut.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDisableStickyKeysShortcut.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkDisableStickyKeysShortcut.Location = New System.Drawing.Point(16, 104)
		Me.chkDisableStickyKeysShortcut.Name = "chkDisableStickyKeysShortcut"
		Me.chkDisableStickyKeysShortcut.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDisableStickyKeysShortcut.Size = New System.Drawing.Size(232, 13)
		Me.chkDisableStickyKeysShortcut.TabIndex = 176
		Me.chkDisableStickyKeysShortcut.Text = "Disable StickyKeys Shortcut (HKCU)"
		Me.chkDisableToggleKeysShortcut.BackColor = System.Drawing.Color.Transparent
		Me.chkDisableToggleKeysShortcut.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDisableToggleKeysShortcut.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkDisableToggleKeysShortcut.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDisableToggleKeysShortcut.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkDisableToggleKeysShortcut.Location = New System.Drawing.Point(16, 72)
		Me.chkDisableToggleKeysShortcut.Name = "chkDisableToggleKeysShortcut"
		Me.chkDisableToggleKeysShortcut.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDisableToggleKeysShortcut.Size = New System.Drawing.Size(256, 13)
		Me.chkDisableToggleKeysShortcut.TabIndex = 175
		Me.chkDisableToggleKeysShortcut.Text = "Disable ToggleKeys Shortcut (HKCU)"
		Me.chkDisableFilterKeysShortcut.BackColor = System.Drawing.Color.Transparent
		Me.chkDisableFilterKeysShortcut.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDisableFilterKeysShortcut.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkDisableFilterKeysShortcut.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDisableFilterKeysShortcut.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkDisableFilterKeysShortcut.Location = New System.Drawing.Point(16, 88)
		Me.chkDisableFilterKeysShortcut.Name = "chkDisableFilterKeysShortcut"
		Me.chkDisableFilterKeysShortcut.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDisableFilterKeysShortcut.Size = New System.Drawing.Size(224, 13)
		Me.chkDisableFilterKeysShortcut.TabIndex = 174
		Me.chkDisableFilterKeysShortcut.Text = "Disable FilterKeys Shortcut (HKCU)"
		Me.chkForcedllsToUnloadFromMemory.BackColor = System.Drawing.Color.Transparent
		Me.chkForcedllsToUnloadFromMemory.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkForcedllsToUnloadFromMemory.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkForcedllsToUnloadFromMemory.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkForcedllsToUnloadFromMemory.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkForcedllsToUnloadFromMemory.Location = New System.Drawing.Point(16, 56)
		Me.chkForcedllsToUnloadFromMemory.Name = "chkForcedllsToUnloadFromMemory"
		Me.chkForcedllsToUnloadFromMemory.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkForcedllsToUnloadFromMemory.Size = New System.Drawing.Size(256, 13)
		Me.chkForcedllsToUnloadFromMemory.TabIndex = 162
		Me.chkForcedllsToUnloadFromMemory.Text = "Force .dll's To Unload From Memory (HKLM)"
		Me.chkDisableSearchDog.BackColor = System.Drawing.Color.Transparent
		Me.chkDisableSearchDog.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDisableSearchDog.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkDisableSearchDog.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDisableSearchDog.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkDisableSearchDog.Location = New System.Drawing.Point(16, 24)
		Me.chkDisableSearchDog.Name = "chkDisableSearchDog"
		Me.chkDisableSearchDog.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDisableSearchDog.Size = New System.Drawing.Size(169, 13)
		Me.chkDisableSearchDog.TabIndex = 154
		Me.chkDisableSearchDog.Text = "Disable Search Dog (HKCU)"
		Me.chkEnableWindows2000FileSortingMethod.BackColor = System.Drawing.Color.Transparent
		Me.chkEnableWindows2000FileSortingMethod.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkEnableWindows2000FileSortingMethod.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkEnableWindows2000FileSortingMethod.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkEnableWindows2000FileSortingMethod.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkEnableWindows2000FileSortingMethod.Location = New System.Drawing.Point(16, 40)
		Me.chkEnableWindows2000FileSortingMethod.Name = "chkEnableWindows2000FileSortingMethod"
		Me.chkEnableWindows2000FileSortingMethod.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkEnableWindows2000FileSortingMethod.Size = New System.Drawing.Size(281, 13)
		Me.chkEnableWindows2000FileSortingMethod.TabIndex = 152
		Me.chkEnableWindows2000FileSortingMethod.Text = "Enable Windows 2000 File Sorting Method (HKCU)"
		Me.imgExplorer2UnCheckAll.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgExplorer2UnCheckAll.Image = CType(resources.GetObject("imgExplorer2UnCheckAll.Image"), System.Drawing.Image)
		Me.imgExplorer2UnCheckAll.Location = New System.Drawing.Point(416, 32)
		Me.imgExplorer2UnCheckAll.Name = "imgExplorer2UnCheckAll"
		Me.imgExplorer2UnCheckAll.Size = New System.Drawing.Size(78, 15)
		Me.imgExplorer2UnCheckAll.TabIndex = 205
		Me.imgExplorer2UnCheckAll.TabStop = False
		Me.imgExplorer2CheckAll.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgExplorer2CheckAll.Image = CType(resources.GetObject("imgExplorer2CheckAll.Image"), System.Drawing.Image)
		Me.imgExplorer2CheckAll.Location = New System.Drawing.Point(416, 16)
		Me.imgExplorer2CheckAll.Name = "imgExplorer2CheckAll"
		Me.imgExplorer2CheckAll.Size = New System.Drawing.Size(78, 15)
		Me.imgExplorer2CheckAll.TabIndex = 206
		Me.imgExplorer2CheckAll.TabStop = False
		Me.imgExplorerPage1.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgExplorerPage1.Image = CType(resources.GetObject("imgExplorerPage1.Image"), System.Drawing.Image)
		Me.imgExplorerPage1.Location = New System.Drawing.Point(416, 416)
		Me.imgExplorerPage1.Name = "imgExplorerPage1"
		Me.imgExplorerPage1.Size = New System.Drawing.Size(78, 15)
		Me.imgExplorerPage1.TabIndex = 207
		Me.imgExplorerPage1.TabStop = False
		Me.imgExplorer2CheckHKLM.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgExplorer2CheckHKLM.Image = CType(resources.GetObject("imgExplorer2CheckHKLM.Image"), System.Drawing.Image)
		Me.imgExplorer2CheckHKLM.Location = New System.Drawing.Point(416, 48)
		Me.imgExplorer2CheckHKLM.Name = "imgExplorer2CheckHKLM"
		Me.imgExplorer2CheckHKLM.Size = New System.Drawing.Size(78, 15)
		Me.imgExplorer2CheckHKLM.TabIndex = 224
		Me.imgExplorer2CheckHKLM.TabStop = False
		Me.imgExplorer2CheckHKCU.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgExplorer2CheckHKCU.Image = CType(resources.GetObject("imgExplorer2CheckHKCU.Image"), System.Drawing.Image)
		Me.imgExplorer2CheckHKCU.Location = New System.Drawing.Point(416, 64)
		Me.imgExplorer2CheckHKCU.Name = "imgExplorer2CheckHKCU"
		Me.imgExplorer2CheckHKCU.Size = New System.Drawing.Size(78, 15)
		Me.imgExplorer2CheckHKCU.TabIndex = 225
		Me.imgExplorer2CheckHKCU.TabStop = False
		Me.chkRemoveLogoffFromStartMenu.BackColor = System.Drawing.Color.Transparent
		Me.chkRemoveLogoffFromStartMenu.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkRemoveLogoffFromStartMenu.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkRemoveLogoffFromStartMenu.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRemoveLogoffFromStartMenu.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkRemoveLogoffFromStartMenu.Location = New System.Drawing.Point(16, 160)
		Me.chkRemoveLogoffFromStartMenu.Name = "chkRemoveLogoffFromStartMenu"
		Me.chkRemoveLogoffFromStartMenu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkRemoveLogoffFromStartMenu.Size = New System.Drawing.Size(288, 13)
		Me.chkRemoveLogoffFromStartMenu.TabIndex = 204
		Me.chkRemoveLogoffFromStartMenu.Text = "Remove Logoff From Start Menu (HKCU)"
		Me.chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu.BackColor = System.Drawing.Color.Transparent
		Me.chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu.Location = New System.Drawing.Point(16, 176)
		Me.chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu.Name = "chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu"
		Me.chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu.Size = New System.Drawing.Size(376, 13)
		Me.chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu.TabIndex = 203
		Me.chkRemoveMyPicturesMyMusicRecentDocsFromStartMenu.Text = "Remove My Pictures / My Music / Recent Docs From Start Menu (HKLM)"
		Me.frmContextMenus.BackColor = System.Drawing.Color.Transparent
		Me.frmContextMenus.Controls.Add(Me.Label2)
		Me.frmContextMenus.Controls.Add(Me.Label1)
		Me.frmContextMenus.Controls.Add(Me.imgHelpAddMoveToToRightClickMenu)
		Me.frmContextMenus.Controls.Add(Me.imgHelpAddCopyToToRightClickMenu)
		Me.frmContextMenus.Controls.Add(Me.imgMenusCheckHKCU)
		Me.frmContextMenus.Controls.Add(Me.chkAddEmptyRecycleBinToRightClickMenu)
		Me.frmContextMenus.Controls.Add(Me.chkRemoveToolbarsFromTaskbarRightClickMenu)
		Me.frmContextMenus.Controls.Add(Me.chkEnableCategorisedHeaderInCompileTweaksMenus)
		Me.frmContextMenus.Controls.Add(Me.chkRemoveBriefcaseAndRichTextDocumentFromNewMenu)
		Me.frmContextMenus.Controls.Add(Me.chkAddCommandPromptToRightClickMenu)
		Me.frmContextMenus.Controls.Add(Me.chkAddRegisterUnregisterToTheContextMenuForocxFiles)
		Me.frmContextMenus.Controls.Add(Me.chkAddRegisterUnregisterToTheContextMenuFordllFiles)
		Me.frmContextMenus.Controls.Add(Me.chkRemoveNvidiaDesktopContextMenuForDigitalDisplays)
		Me.frmContextMenus.Controls.Add(Me.chkAddMoveToToRightClickMenu)
		Me.frmContextMenus.Controls.Add(Me.chkAddCopyToToRightClickMenu)
		Me.frmContextMenus.Controls.Add(Me.imgMenuUnCheckAll)
		Me.frmContextMenus.Controls.Add(Me.imgMenuCheckAll)
		Me.frmContextMenus.Controls.Add(Me.imgMenusCheckHKCR)
		Me.frmContextMenus.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmContextMenus.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frmContextMenus.Location = New System.Drawing.Point(8, 143)
		Me.frmContextMenus.Name = "frmContextMenus"
		Me.frmContextMenus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmContextMenus.Size = New System.Drawing.Size(505, 441)
		Me.frmContextMenus.TabIndex = 103
		Me.frmContextMenus.TabStop = False
		Me.frmContextMenus.Text = "Context Menus"
		Me.Label2.ForeColor = System.Drawing.Color.Red
		Me.Label2.Location = New System.Drawing.Point(253, 64)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(128, 13)
		Me.Label2.TabIndex = 254
		Me.Label2.Text = "(Not Recommended)"
		Me.Label1.ForeColor = System.Drawing.Color.Red
		Me.Label1.Location = New System.Drawing.Point(253, 48)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(128, 13)
		Me.Label1.TabIndex = 253
		Me.Label1.Text = "(Not Recommended)"
		Me.imgHelpAddMoveToToRightClickMenu.Image = CType(resources.GetObject("imgHelpAddMoveToToRightClickMenu.Image"), System.Drawing.Image)
		Me.imgHelpAddMoveToToRightClickMenu.Location = New System.Drawing.Point(16, 64)
		Me.imgHelpAddMoveToToRightClickMenu.Name = "imgHelpAddMoveToToRightClickMenu"
		Me.imgHelpAddMoveToToRightClickMenu.Size = New System.Drawing.Size(10, 11)
		Me.imgHelpAddMoveToToRightClickMenu.TabIndex = 252
		Me.imgHelpAddMoveToToRightClickMenu.TabStop = False
		Me.imgHelpAddCopyToToRightClickMenu.Image = CType(resources.GetObject("imgHelpAddCopyToToRightClickMenu.Image"), System.Drawing.Image)
		Me.imgHelpAddCopyToToRightClickMenu.Location = New System.Drawing.Point(16, 48)
		Me.imgHelpAddCopyToToRightClickMenu.Name = "imgHelpAddCopyToToRightClickMenu"
		Me.imgHelpAddCopyToToRightClickMenu.Size = New System.Drawing.Size(10, 11)
		Me.imgHelpAddCopyToToRightClickMenu.TabIndex = 251
		Me.imgHelpAddCopyToToRightClickMenu.TabStop = False
		Me.imgMenusCheckHKCU.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgMenusCheckHKCU.Image = CType(resources.GetObject("imgMenusCheckHKCU.Image"), System.Drawing.Image)
		Me.imgMenusCheckHKCU.Location = New System.Drawing.Point(416, 48)
		Me.imgMenusCheckHKCU.Name = "imgMenusCheckHKCU"
		Me.imgMenusCheckHKCU.Size = New System.Drawing.Size(78, 15)
		Me.imgMenusCheckHKCU.TabIndex = 232
		Me.imgMenusCheckHKCU.TabStop = False
		Me.chkAddEmptyRecycleBinToRightClickMenu.BackColor = System.Drawing.Color.Transparent
		Me.chkAddEmptyRecycleBinToRightClickMenu.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkAddEmptyRecycleBinToRightClickMenu.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkAddEmptyRecycleBinToRightClickMenu.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkAddEmptyRecycleBinToRightClickMenu.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkAddEmptyRecycleBinToRightClickMenu.Location = New System.Drawing.Point(32, 176)
		Me.chkAddEmptyRecycleBinToRightClickMenu.Name = "chkAddEmptyRecycleBinToRightClickMenu"
		Me.chkAddEmptyRecycleBinToRightClickMenu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkAddEmptyRecycleBinToRightClickMenu.Size = New System.Drawing.Size(280, 13)
		Me.chkAddEmptyRecycleBinToRightClickMenu.TabIndex = 231
		Me.chkAddEmptyRecycleBinToRightClickMenu.Text = "Add 'Empty Recycle Bin' To Right Click Menu (HKCR)"
		Me.chkRemoveToolbarsFromTaskbarRightClickMenu.BackColor = System.Drawing.Color.Transparent
		Me.chkRemoveToolbarsFromTaskbarRightClickMenu.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkRemoveToolbarsFromTaskbarRightClickMenu.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkRemoveToolbarsFromTaskbarRightClickMenu.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRemoveToolbarsFromTaskbarRightClickMenu.ForeColor = System.Drawing.SystemColors.WindowText
		Me.chkRemoveToolbarsFromTaskbarRightClickMenu.Location = New System.Drawing.Point(32, 160)
		Me.chkRemoveToolbarsFromTaskbarRightClickMenu.Name = "chkRemoveToolbarsFromTaskbarRightClickMenu"
		Me.chkRemoveToolbarsFromTaskbarRightClickMenu.RightToLeft = System.Windows.Forms.RightToLeft.No
	End Sub
#End Region
End Class
