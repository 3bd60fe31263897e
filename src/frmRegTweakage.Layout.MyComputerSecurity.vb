Partial Class frmRegTweakage
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmRegTweakage))
        '
        'chkDisableHighlightingOfNewApplicationsInStartMenu
        '
        Me.chkDisableHighlightingOfNewApplicationsInStartMenu.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableHighlightingOfNewApplicationsInStartMenu.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableHighlightingOfNewApplicationsInStartMenu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableHighlightingOfNewApplicationsInStartMenu.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableHighlightingOfNewApplicationsInStartMenu.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableHighlightingOfNewApplicationsInStartMenu.Location = New System.Drawing.Point(16, 128)
        Me.chkDisableHighlightingOfNewApplicationsInStartMenu.Name = "chkDisableHighlightingOfNewApplicationsInStartMenu"
        Me.chkDisableHighlightingOfNewApplicationsInStartMenu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableHighlightingOfNewApplicationsInStartMenu.Size = New System.Drawing.Size(352, 13)
        Me.chkDisableHighlightingOfNewApplicationsInStartMenu.TabIndex = 110
        Me.chkDisableHighlightingOfNewApplicationsInStartMenu.Text = "Disable Highlighting Of New Applications In Start Menu (HKCU)"
        '
        'chkDisableStartMenuPoppingUpOnFirstBoot
        '
        Me.chkDisableStartMenuPoppingUpOnFirstBoot.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableStartMenuPoppingUpOnFirstBoot.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableStartMenuPoppingUpOnFirstBoot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableStartMenuPoppingUpOnFirstBoot.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableStartMenuPoppingUpOnFirstBoot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableStartMenuPoppingUpOnFirstBoot.Location = New System.Drawing.Point(16, 112)
        Me.chkDisableStartMenuPoppingUpOnFirstBoot.Name = "chkDisableStartMenuPoppingUpOnFirstBoot"
        Me.chkDisableStartMenuPoppingUpOnFirstBoot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableStartMenuPoppingUpOnFirstBoot.Size = New System.Drawing.Size(353, 13)
        Me.chkDisableStartMenuPoppingUpOnFirstBoot.TabIndex = 102
        Me.chkDisableStartMenuPoppingUpOnFirstBoot.Text = "Disable Start Menu Popping Up On First Boot (HKLM)"
        '
        'chkSortStartMenuAndFavoritesInAlphabeticalOrder
        '
        Me.chkSortStartMenuAndFavoritesInAlphabeticalOrder.BackColor = System.Drawing.Color.Transparent
        Me.chkSortStartMenuAndFavoritesInAlphabeticalOrder.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSortStartMenuAndFavoritesInAlphabeticalOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkSortStartMenuAndFavoritesInAlphabeticalOrder.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSortStartMenuAndFavoritesInAlphabeticalOrder.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkSortStartMenuAndFavoritesInAlphabeticalOrder.Location = New System.Drawing.Point(16, 96)
        Me.chkSortStartMenuAndFavoritesInAlphabeticalOrder.Name = "chkSortStartMenuAndFavoritesInAlphabeticalOrder"
        Me.chkSortStartMenuAndFavoritesInAlphabeticalOrder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSortStartMenuAndFavoritesInAlphabeticalOrder.Size = New System.Drawing.Size(320, 13)
        Me.chkSortStartMenuAndFavoritesInAlphabeticalOrder.TabIndex = 101
        Me.chkSortStartMenuAndFavoritesInAlphabeticalOrder.Text = "Sort Start Menu And Favorites In Alphabetical Order (HKCU)"
        '
        'chkDisableAutoHidingOfInactiveTaskbarIcons
        '
        Me.chkDisableAutoHidingOfInactiveTaskbarIcons.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableAutoHidingOfInactiveTaskbarIcons.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableAutoHidingOfInactiveTaskbarIcons.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableAutoHidingOfInactiveTaskbarIcons.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableAutoHidingOfInactiveTaskbarIcons.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableAutoHidingOfInactiveTaskbarIcons.Location = New System.Drawing.Point(16, 80)
        Me.chkDisableAutoHidingOfInactiveTaskbarIcons.Name = "chkDisableAutoHidingOfInactiveTaskbarIcons"
        Me.chkDisableAutoHidingOfInactiveTaskbarIcons.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableAutoHidingOfInactiveTaskbarIcons.Size = New System.Drawing.Size(312, 13)
        Me.chkDisableAutoHidingOfInactiveTaskbarIcons.TabIndex = 98
        Me.chkDisableAutoHidingOfInactiveTaskbarIcons.Text = "Disable Auto Hiding Of Inactive Taskbar Icons (HKLM)"
        '
        'chkDisableLanguageBarFromTaskbar
        '
        Me.chkDisableLanguageBarFromTaskbar.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableLanguageBarFromTaskbar.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableLanguageBarFromTaskbar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableLanguageBarFromTaskbar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableLanguageBarFromTaskbar.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableLanguageBarFromTaskbar.Location = New System.Drawing.Point(16, 48)
        Me.chkDisableLanguageBarFromTaskbar.Name = "chkDisableLanguageBarFromTaskbar"
        Me.chkDisableLanguageBarFromTaskbar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableLanguageBarFromTaskbar.Size = New System.Drawing.Size(256, 13)
        Me.chkDisableLanguageBarFromTaskbar.TabIndex = 92
        Me.chkDisableLanguageBarFromTaskbar.Text = "Disable Language Bar From Taskbar (HKCR)"
        '
        'chkDisableGroupingOfSimilarTaskbarButtons
        '
        Me.chkDisableGroupingOfSimilarTaskbarButtons.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableGroupingOfSimilarTaskbarButtons.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableGroupingOfSimilarTaskbarButtons.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableGroupingOfSimilarTaskbarButtons.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableGroupingOfSimilarTaskbarButtons.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableGroupingOfSimilarTaskbarButtons.Location = New System.Drawing.Point(16, 64)
        Me.chkDisableGroupingOfSimilarTaskbarButtons.Name = "chkDisableGroupingOfSimilarTaskbarButtons"
        Me.chkDisableGroupingOfSimilarTaskbarButtons.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableGroupingOfSimilarTaskbarButtons.Size = New System.Drawing.Size(312, 13)
        Me.chkDisableGroupingOfSimilarTaskbarButtons.TabIndex = 90
        Me.chkDisableGroupingOfSimilarTaskbarButtons.Text = "Disable Grouping Of Similar Taskbar Buttons (HKCU)"
        '
        'frmMyComputer
        '
        Me.frmMyComputer.BackColor = System.Drawing.Color.Transparent
        Me.frmMyComputer.Controls.Add(Me.chkAddWindowsSecurityCenterToRightClickOfMYComputer)
        Me.frmMyComputer.Controls.Add(Me.chkAddWindowsFirewallToRightClickOfMYComputer)
        Me.frmMyComputer.Controls.Add(Me.chkAddInternetPropertiesToRightClickOfMYComputer)
        Me.frmMyComputer.Controls.Add(Me.chkAddSoundAndAudioDevicesToRightClickOfMYComputer)
        Me.frmMyComputer.Controls.Add(Me.chkAddMsConfigToRightClickOfMYComputer)
        Me.frmMyComputer.Controls.Add(Me.chkEnableCategorisedHeaderInCompileTweaksMYComp)
        Me.frmMyComputer.Controls.Add(Me.chkAddScheduledTasksToMYComputer)
        Me.frmMyComputer.Controls.Add(Me.chkAddAdministrativeToolsToMYComputer)
        Me.frmMyComputer.Controls.Add(Me.chkAddNetworkConnectionsToMYComputer)
        Me.frmMyComputer.Controls.Add(Me.chkAddRecycleBinToMYComputer)
        Me.frmMyComputer.Controls.Add(Me.chkAddPrintersAndFaxesToMYComputer)
        Me.frmMyComputer.Controls.Add(Me.chkAddShutdown)
        Me.frmMyComputer.Controls.Add(Me.chkAddReboot)
        Me.frmMyComputer.Controls.Add(Me.chkAddLogOff)
        Me.frmMyComputer.Controls.Add(Me.chkAddRegistryEditor)
        Me.frmMyComputer.Controls.Add(Me.chkAddDeviceManager)
        Me.frmMyComputer.Controls.Add(Me.chkAddServices)
        Me.frmMyComputer.Controls.Add(Me.chkAddAddRemovePrograms)
        Me.frmMyComputer.Controls.Add(Me.chkAddControlPanel)
        Me.frmMyComputer.Controls.Add(Me.imgMyCompRightClickUnCheckAll)
        Me.frmMyComputer.Controls.Add(Me.imgMyCompRightClickCheckAll)
        Me.frmMyComputer.Controls.Add(Me.imgMYCompCheckHKLM)
        Me.frmMyComputer.Controls.Add(Me.imgMYCompCheckHKCR)
        Me.frmMyComputer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmMyComputer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frmMyComputer.Location = New System.Drawing.Point(8, 143)
        Me.frmMyComputer.Name = "frmMyComputer"
        Me.frmMyComputer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmMyComputer.Size = New System.Drawing.Size(505, 441)
        Me.frmMyComputer.TabIndex = 76
        Me.frmMyComputer.TabStop = False
        Me.frmMyComputer.Text = "MY Computer"
        '
        'chkAddWindowsSecurityCenterToRightClickOfMYComputer
        '
        Me.chkAddWindowsSecurityCenterToRightClickOfMYComputer.BackColor = System.Drawing.Color.Transparent
        Me.chkAddWindowsSecurityCenterToRightClickOfMYComputer.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAddWindowsSecurityCenterToRightClickOfMYComputer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAddWindowsSecurityCenterToRightClickOfMYComputer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddWindowsSecurityCenterToRightClickOfMYComputer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkAddWindowsSecurityCenterToRightClickOfMYComputer.Location = New System.Drawing.Point(16, 224)
        Me.chkAddWindowsSecurityCenterToRightClickOfMYComputer.Name = "chkAddWindowsSecurityCenterToRightClickOfMYComputer"
        Me.chkAddWindowsSecurityCenterToRightClickOfMYComputer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAddWindowsSecurityCenterToRightClickOfMYComputer.Size = New System.Drawing.Size(280, 13)
        Me.chkAddWindowsSecurityCenterToRightClickOfMYComputer.TabIndex = 216
        Me.chkAddWindowsSecurityCenterToRightClickOfMYComputer.Text = "Add Windows Security Center To Right Click (HKCR)"
        '
        'chkAddWindowsFirewallToRightClickOfMYComputer
        '
        Me.chkAddWindowsFirewallToRightClickOfMYComputer.BackColor = System.Drawing.Color.Transparent
        Me.chkAddWindowsFirewallToRightClickOfMYComputer.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAddWindowsFirewallToRightClickOfMYComputer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAddWindowsFirewallToRightClickOfMYComputer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddWindowsFirewallToRightClickOfMYComputer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkAddWindowsFirewallToRightClickOfMYComputer.Location = New System.Drawing.Point(16, 240)
        Me.chkAddWindowsFirewallToRightClickOfMYComputer.Name = "chkAddWindowsFirewallToRightClickOfMYComputer"
        Me.chkAddWindowsFirewallToRightClickOfMYComputer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAddWindowsFirewallToRightClickOfMYComputer.Size = New System.Drawing.Size(248, 13)
        Me.chkAddWindowsFirewallToRightClickOfMYComputer.TabIndex = 215
        Me.chkAddWindowsFirewallToRightClickOfMYComputer.Text = "Add Windows Firewall To Right Click (HKCR)"
        '
        'chkAddInternetPropertiesToRightClickOfMYComputer
        '
        Me.chkAddInternetPropertiesToRightClickOfMYComputer.BackColor = System.Drawing.Color.Transparent
        Me.chkAddInternetPropertiesToRightClickOfMYComputer.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAddInternetPropertiesToRightClickOfMYComputer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAddInternetPropertiesToRightClickOfMYComputer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddInternetPropertiesToRightClickOfMYComputer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkAddInternetPropertiesToRightClickOfMYComputer.Location = New System.Drawing.Point(16, 208)
        Me.chkAddInternetPropertiesToRightClickOfMYComputer.Name = "chkAddInternetPropertiesToRightClickOfMYComputer"
        Me.chkAddInternetPropertiesToRightClickOfMYComputer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAddInternetPropertiesToRightClickOfMYComputer.Size = New System.Drawing.Size(248, 13)
        Me.chkAddInternetPropertiesToRightClickOfMYComputer.TabIndex = 214
        Me.chkAddInternetPropertiesToRightClickOfMYComputer.Text = "Add Internet Properties To Right Click (HKCR)"
        '
        'chkAddSoundAndAudioDevicesToRightClickOfMYComputer
        '
        Me.chkAddSoundAndAudioDevicesToRightClickOfMYComputer.BackColor = System.Drawing.Color.Transparent
        Me.chkAddSoundAndAudioDevicesToRightClickOfMYComputer.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAddSoundAndAudioDevicesToRightClickOfMYComputer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAddSoundAndAudioDevicesToRightClickOfMYComputer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddSoundAndAudioDevicesToRightClickOfMYComputer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkAddSoundAndAudioDevicesToRightClickOfMYComputer.Location = New System.Drawing.Point(16, 192)
        Me.chkAddSoundAndAudioDevicesToRightClickOfMYComputer.Name = "chkAddSoundAndAudioDevicesToRightClickOfMYComputer"
        Me.chkAddSoundAndAudioDevicesToRightClickOfMYComputer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAddSoundAndAudioDevicesToRightClickOfMYComputer.Size = New System.Drawing.Size(288, 13)
        Me.chkAddSoundAndAudioDevicesToRightClickOfMYComputer.TabIndex = 213
        Me.chkAddSoundAndAudioDevicesToRightClickOfMYComputer.Text = "Add Sound And Audio Devices To Right Click (HKCR)"
        '
        'chkAddMsConfigToRightClickOfMYComputer
        '
        Me.chkAddMsConfigToRightClickOfMYComputer.BackColor = System.Drawing.Color.Transparent
        Me.chkAddMsConfigToRightClickOfMYComputer.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAddMsConfigToRightClickOfMYComputer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAddMsConfigToRightClickOfMYComputer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddMsConfigToRightClickOfMYComputer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkAddMsConfigToRightClickOfMYComputer.Location = New System.Drawing.Point(16, 176)
        Me.chkAddMsConfigToRightClickOfMYComputer.Name = "chkAddMsConfigToRightClickOfMYComputer"
        Me.chkAddMsConfigToRightClickOfMYComputer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAddMsConfigToRightClickOfMYComputer.Size = New System.Drawing.Size(264, 13)
        Me.chkAddMsConfigToRightClickOfMYComputer.TabIndex = 212
        Me.chkAddMsConfigToRightClickOfMYComputer.Text = "Add Microsoft Configurator To Right Click (HKCR)"
        '
        'chkEnableCategorisedHeaderInCompileTweaksMYComp
        '
        Me.chkEnableCategorisedHeaderInCompileTweaksMYComp.BackColor = System.Drawing.Color.Transparent
        Me.chkEnableCategorisedHeaderInCompileTweaksMYComp.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkEnableCategorisedHeaderInCompileTweaksMYComp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkEnableCategorisedHeaderInCompileTweaksMYComp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableCategorisedHeaderInCompileTweaksMYComp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkEnableCategorisedHeaderInCompileTweaksMYComp.Location = New System.Drawing.Point(16, 24)
        Me.chkEnableCategorisedHeaderInCompileTweaksMYComp.Name = "chkEnableCategorisedHeaderInCompileTweaksMYComp"
        Me.chkEnableCategorisedHeaderInCompileTweaksMYComp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkEnableCategorisedHeaderInCompileTweaksMYComp.Size = New System.Drawing.Size(265, 13)
        Me.chkEnableCategorisedHeaderInCompileTweaksMYComp.TabIndex = 191
        Me.chkEnableCategorisedHeaderInCompileTweaksMYComp.Text = "Enable Categorised Header In File"
        '
        'chkAddScheduledTasksToMYComputer
        '
        Me.chkAddScheduledTasksToMYComputer.BackColor = System.Drawing.Color.Transparent
        Me.chkAddScheduledTasksToMYComputer.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAddScheduledTasksToMYComputer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAddScheduledTasksToMYComputer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddScheduledTasksToMYComputer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkAddScheduledTasksToMYComputer.Location = New System.Drawing.Point(16, 328)
        Me.chkAddScheduledTasksToMYComputer.Name = "chkAddScheduledTasksToMYComputer"
        Me.chkAddScheduledTasksToMYComputer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAddScheduledTasksToMYComputer.Size = New System.Drawing.Size(256, 13)
        Me.chkAddScheduledTasksToMYComputer.TabIndex = 149
        Me.chkAddScheduledTasksToMYComputer.Text = "Add Scheduled Tasks To MY Computer (HKLM)"
        '
        'chkAddAdministrativeToolsToMYComputer
        '
        Me.chkAddAdministrativeToolsToMYComputer.BackColor = System.Drawing.Color.Transparent
        Me.chkAddAdministrativeToolsToMYComputer.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAddAdministrativeToolsToMYComputer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAddAdministrativeToolsToMYComputer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddAdministrativeToolsToMYComputer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkAddAdministrativeToolsToMYComputer.Location = New System.Drawing.Point(16, 312)
        Me.chkAddAdministrativeToolsToMYComputer.Name = "chkAddAdministrativeToolsToMYComputer"
        Me.chkAddAdministrativeToolsToMYComputer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAddAdministrativeToolsToMYComputer.Size = New System.Drawing.Size(289, 13)
        Me.chkAddAdministrativeToolsToMYComputer.TabIndex = 148
        Me.chkAddAdministrativeToolsToMYComputer.Text = "Add Administrative Tools To MY Computer (HKLM)"
        '
        'chkAddNetworkConnectionsToMYComputer
        '
        Me.chkAddNetworkConnectionsToMYComputer.BackColor = System.Drawing.Color.Transparent
        Me.chkAddNetworkConnectionsToMYComputer.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAddNetworkConnectionsToMYComputer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAddNetworkConnectionsToMYComputer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddNetworkConnectionsToMYComputer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkAddNetworkConnectionsToMYComputer.Location = New System.Drawing.Point(16, 296)
        Me.chkAddNetworkConnectionsToMYComputer.Name = "chkAddNetworkConnectionsToMYComputer"
        Me.chkAddNetworkConnectionsToMYComputer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAddNetworkConnectionsToMYComputer.Size = New System.Drawing.Size(296, 13)
        Me.chkAddNetworkConnectionsToMYComputer.TabIndex = 147
        Me.chkAddNetworkConnectionsToMYComputer.Text = "Add Network Connections To MY Computer (HKLM)"
        '
        'chkAddRecycleBinToMYComputer
        '
        Me.chkAddRecycleBinToMYComputer.BackColor = System.Drawing.Color.Transparent
        Me.chkAddRecycleBinToMYComputer.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAddRecycleBinToMYComputer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAddRecycleBinToMYComputer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddRecycleBinToMYComputer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkAddRecycleBinToMYComputer.Location = New System.Drawing.Point(16, 280)
        Me.chkAddRecycleBinToMYComputer.Name = "chkAddRecycleBinToMYComputer"
        Me.chkAddRecycleBinToMYComputer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAddRecycleBinToMYComputer.Size = New System.Drawing.Size(248, 13)
        Me.chkAddRecycleBinToMYComputer.TabIndex = 146
        Me.chkAddRecycleBinToMYComputer.Text = "Add Recycle Bin To MY Computer (HKLM)"
        '
        'chkAddPrintersAndFaxesToMYComputer
        '
        Me.chkAddPrintersAndFaxesToMYComputer.BackColor = System.Drawing.Color.Transparent
        Me.chkAddPrintersAndFaxesToMYComputer.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAddPrintersAndFaxesToMYComputer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAddPrintersAndFaxesToMYComputer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddPrintersAndFaxesToMYComputer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkAddPrintersAndFaxesToMYComputer.Location = New System.Drawing.Point(16, 264)
        Me.chkAddPrintersAndFaxesToMYComputer.Name = "chkAddPrintersAndFaxesToMYComputer"
        Me.chkAddPrintersAndFaxesToMYComputer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAddPrintersAndFaxesToMYComputer.Size = New System.Drawing.Size(272, 13)
        Me.chkAddPrintersAndFaxesToMYComputer.TabIndex = 145
        Me.chkAddPrintersAndFaxesToMYComputer.Text = "Add Printers And Faxes To MY Computer (HKLM)"
        '
        'chkAddShutdown
        '
        Me.chkAddShutdown.BackColor = System.Drawing.Color.Transparent
        Me.chkAddShutdown.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAddShutdown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAddShutdown.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddShutdown.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkAddShutdown.Location = New System.Drawing.Point(16, 160)
        Me.chkAddShutdown.Name = "chkAddShutdown"
        Me.chkAddShutdown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAddShutdown.Size = New System.Drawing.Size(216, 13)
        Me.chkAddShutdown.TabIndex = 85
        Me.chkAddShutdown.Text = "Add Shutdown To Right Click (HKCR)"
        '
        'chkAddReboot
        '
        Me.chkAddReboot.BackColor = System.Drawing.Color.Transparent
        Me.chkAddReboot.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAddReboot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAddReboot.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddReboot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkAddReboot.Location = New System.Drawing.Point(16, 144)
        Me.chkAddReboot.Name = "chkAddReboot"
        Me.chkAddReboot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAddReboot.Size = New System.Drawing.Size(192, 13)
        Me.chkAddReboot.TabIndex = 84
        Me.chkAddReboot.Text = "Add Reboot To Right Click (HKCR)"
        '
        'chkAddLogOff
        '
        Me.chkAddLogOff.BackColor = System.Drawing.Color.Transparent
        Me.chkAddLogOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAddLogOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAddLogOff.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddLogOff.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkAddLogOff.Location = New System.Drawing.Point(16, 128)
        Me.chkAddLogOff.Name = "chkAddLogOff"
        Me.chkAddLogOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAddLogOff.Size = New System.Drawing.Size(200, 13)
        Me.chkAddLogOff.TabIndex = 83
        Me.chkAddLogOff.Text = "Add LogOff To Right Click (HKCR)"
        '
        'chkAddRegistryEditor
        '
        Me.chkAddRegistryEditor.BackColor = System.Drawing.Color.Transparent
        Me.chkAddRegistryEditor.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAddRegistryEditor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAddRegistryEditor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddRegistryEditor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkAddRegistryEditor.Location = New System.Drawing.Point(16, 112)
        Me.chkAddRegistryEditor.Name = "chkAddRegistryEditor"
        Me.chkAddRegistryEditor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAddRegistryEditor.Size = New System.Drawing.Size(232, 13)
        Me.chkAddRegistryEditor.TabIndex = 82
        Me.chkAddRegistryEditor.Text = "Add Registry Editor To Right Click (HKCR)"
        '
        'chkAddDeviceManager
        '
        Me.chkAddDeviceManager.BackColor = System.Drawing.Color.Transparent
        Me.chkAddDeviceManager.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAddDeviceManager.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAddDeviceManager.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddDeviceManager.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkAddDeviceManager.Location = New System.Drawing.Point(16, 96)
        Me.chkAddDeviceManager.Name = "chkAddDeviceManager"
        Me.chkAddDeviceManager.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAddDeviceManager.Size = New System.Drawing.Size(240, 13)
        Me.chkAddDeviceManager.TabIndex = 81
        Me.chkAddDeviceManager.Text = "Add Device Manager To Right Click (HKLM)"
        '
        'chkAddServices
        '
        Me.chkAddServices.BackColor = System.Drawing.Color.Transparent
        Me.chkAddServices.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAddServices.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAddServices.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddServices.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkAddServices.Location = New System.Drawing.Point(16, 80)
        Me.chkAddServices.Name = "chkAddServices"
        Me.chkAddServices.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAddServices.Size = New System.Drawing.Size(208, 13)
        Me.chkAddServices.TabIndex = 80
        Me.chkAddServices.Text = "Add Services To Right Click  (HKCR)"
        '
        'chkAddAddRemovePrograms
        '
        Me.chkAddAddRemovePrograms.BackColor = System.Drawing.Color.Transparent
        Me.chkAddAddRemovePrograms.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAddAddRemovePrograms.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAddAddRemovePrograms.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddAddRemovePrograms.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkAddAddRemovePrograms.Location = New System.Drawing.Point(16, 64)
        Me.chkAddAddRemovePrograms.Name = "chkAddAddRemovePrograms"
        Me.chkAddAddRemovePrograms.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAddAddRemovePrograms.Size = New System.Drawing.Size(272, 13)
        Me.chkAddAddRemovePrograms.TabIndex = 79
        Me.chkAddAddRemovePrograms.Text = "Add Add/Remove Programs To Right Click (HKCR)"
        '
        'chkAddControlPanel
        '
        Me.chkAddControlPanel.BackColor = System.Drawing.Color.Transparent
        Me.chkAddControlPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAddControlPanel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAddControlPanel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddControlPanel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkAddControlPanel.Location = New System.Drawing.Point(16, 48)
        Me.chkAddControlPanel.Name = "chkAddControlPanel"
        Me.chkAddControlPanel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAddControlPanel.Size = New System.Drawing.Size(224, 13)
        Me.chkAddControlPanel.TabIndex = 78
        Me.chkAddControlPanel.Text = "Add Control Panel To Right Click (HKLM)"
        '
        'imgMyCompRightClickUnCheckAll
        '
        Me.imgMyCompRightClickUnCheckAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgMyCompRightClickUnCheckAll.Image = CType(resources.GetObject("imgMyCompRightClickUnCheckAll.Image"), System.Drawing.Image)
        Me.imgMyCompRightClickUnCheckAll.Location = New System.Drawing.Point(416, 32)
        Me.imgMyCompRightClickUnCheckAll.Name = "imgMyCompRightClickUnCheckAll"
        Me.imgMyCompRightClickUnCheckAll.Size = New System.Drawing.Size(78, 15)
        Me.imgMyCompRightClickUnCheckAll.TabIndex = 192
        Me.imgMyCompRightClickUnCheckAll.TabStop = False
        '
        'imgMyCompRightClickCheckAll
        '
        Me.imgMyCompRightClickCheckAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgMyCompRightClickCheckAll.Image = CType(resources.GetObject("imgMyCompRightClickCheckAll.Image"), System.Drawing.Image)
        Me.imgMyCompRightClickCheckAll.Location = New System.Drawing.Point(416, 16)
        Me.imgMyCompRightClickCheckAll.Name = "imgMyCompRightClickCheckAll"
        Me.imgMyCompRightClickCheckAll.Size = New System.Drawing.Size(78, 15)
        Me.imgMyCompRightClickCheckAll.TabIndex = 193
        Me.imgMyCompRightClickCheckAll.TabStop = False
        '
        'imgMYCompCheckHKLM
        '
        Me.imgMYCompCheckHKLM.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgMYCompCheckHKLM.Image = CType(resources.GetObject("imgMYCompCheckHKLM.Image"), System.Drawing.Image)
        Me.imgMYCompCheckHKLM.Location = New System.Drawing.Point(416, 48)
        Me.imgMYCompCheckHKLM.Name = "imgMYCompCheckHKLM"
        Me.imgMYCompCheckHKLM.Size = New System.Drawing.Size(78, 15)
        Me.imgMYCompCheckHKLM.TabIndex = 209
        Me.imgMYCompCheckHKLM.TabStop = False
        '
        'imgMYCompCheckHKCR
        '
        Me.imgMYCompCheckHKCR.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgMYCompCheckHKCR.Image = CType(resources.GetObject("imgMYCompCheckHKCR.Image"), System.Drawing.Image)
        Me.imgMYCompCheckHKCR.Location = New System.Drawing.Point(416, 64)
        Me.imgMYCompCheckHKCR.Name = "imgMYCompCheckHKCR"
        Me.imgMYCompCheckHKCR.Size = New System.Drawing.Size(78, 15)
        Me.imgMYCompCheckHKCR.TabIndex = 211
        Me.imgMYCompCheckHKCR.TabStop = False
        '
        'frmSecurity
        '
        Me.frmSecurity.BackColor = System.Drawing.Color.Transparent
        Me.frmSecurity.Controls.Add(Me.chkDisableCtrlAltDel)
        Me.frmSecurity.Controls.Add(Me.chkDisableRegistryEditingTools)
        Me.frmSecurity.Controls.Add(Me.chkDisableWindowsInstaller)
        Me.frmSecurity.Controls.Add(Me.chkEnableCategorisedHeaderInCompileTweaksSecurity)
        Me.frmSecurity.Controls.Add(Me.chkPromptForPasswordOnResume)
        Me.frmSecurity.Controls.Add(Me.chkFixDSOExploit)
        Me.frmSecurity.Controls.Add(Me.chkDisableDefaultHiddenShares)
        Me.frmSecurity.Controls.Add(Me.chkHideScreensaverSettings)
        Me.frmSecurity.Controls.Add(Me.chkDisableInternetOptionsFromToolsMenu)
        Me.frmSecurity.Controls.Add(Me.chkDisableFolderOptions)
        Me.frmSecurity.Controls.Add(Me.chkDisableAllAccessToControlPanel)
        Me.frmSecurity.Controls.Add(Me.chkDisableRightClick)
        Me.frmSecurity.Controls.Add(Me.imgSecurityUnCheckAll)
        Me.frmSecurity.Controls.Add(Me.imgSecurityCheckAll)
        Me.frmSecurity.Controls.Add(Me.imgSecurityCheckHKCU)
        Me.frmSecurity.Controls.Add(Me.imgSecurityCheckHKLM)
        Me.frmSecurity.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSecurity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frmSecurity.Location = New System.Drawing.Point(8, 143)
        Me.frmSecurity.Name = "frmSecurity"
        Me.frmSecurity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSecurity.Size = New System.Drawing.Size(505, 441)
        Me.frmSecurity.TabIndex = 36
        Me.frmSecurity.TabStop = False
        Me.frmSecurity.Text = "Security"
        '
        'chkDisableCtrlAltDel
        '
        Me.chkDisableCtrlAltDel.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableCtrlAltDel.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableCtrlAltDel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableCtrlAltDel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableCtrlAltDel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableCtrlAltDel.Location = New System.Drawing.Point(16, 176)
        Me.chkDisableCtrlAltDel.Name = "chkDisableCtrlAltDel"
        Me.chkDisableCtrlAltDel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableCtrlAltDel.Size = New System.Drawing.Size(232, 13)
        Me.chkDisableCtrlAltDel.TabIndex = 216
        Me.chkDisableCtrlAltDel.Text = "Disable Ctrl+Alt+Del (HKLM)"
        '
        'chkDisableRegistryEditingTools
        '
        Me.chkDisableRegistryEditingTools.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableRegistryEditingTools.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableRegistryEditingTools.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableRegistryEditingTools.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableRegistryEditingTools.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableRegistryEditingTools.Location = New System.Drawing.Point(16, 192)
        Me.chkDisableRegistryEditingTools.Name = "chkDisableRegistryEditingTools"
        Me.chkDisableRegistryEditingTools.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableRegistryEditingTools.Size = New System.Drawing.Size(232, 13)
        Me.chkDisableRegistryEditingTools.TabIndex = 215
        Me.chkDisableRegistryEditingTools.Text = "Disable Registry Editing Tools (HKCU)"
        '
        'chkDisableWindowsInstaller
        '
        Me.chkDisableWindowsInstaller.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableWindowsInstaller.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableWindowsInstaller.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableWindowsInstaller.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableWindowsInstaller.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableWindowsInstaller.Location = New System.Drawing.Point(16, 208)
        Me.chkDisableWindowsInstaller.Name = "chkDisableWindowsInstaller"
        Me.chkDisableWindowsInstaller.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableWindowsInstaller.Size = New System.Drawing.Size(232, 13)
        Me.chkDisableWindowsInstaller.TabIndex = 214
        Me.chkDisableWindowsInstaller.Text = "Disable Windows Installer (.msi) (HKLM)"
        '
        'chkEnableCategorisedHeaderInCompileTweaksSecurity
        '
        Me.chkEnableCategorisedHeaderInCompileTweaksSecurity.BackColor = System.Drawing.Color.Transparent
        Me.chkEnableCategorisedHeaderInCompileTweaksSecurity.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkEnableCategorisedHeaderInCompileTweaksSecurity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkEnableCategorisedHeaderInCompileTweaksSecurity.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableCategorisedHeaderInCompileTweaksSecurity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkEnableCategorisedHeaderInCompileTweaksSecurity.Location = New System.Drawing.Point(16, 24)
        Me.chkEnableCategorisedHeaderInCompileTweaksSecurity.Name = "chkEnableCategorisedHeaderInCompileTweaksSecurity"
        Me.chkEnableCategorisedHeaderInCompileTweaksSecurity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkEnableCategorisedHeaderInCompileTweaksSecurity.Size = New System.Drawing.Size(192, 13)
        Me.chkEnableCategorisedHeaderInCompileTweaksSecurity.TabIndex = 192
        Me.chkEnableCategorisedHeaderInCompileTweaksSecurity.Text = "Enable Categorised Header In File"
        '
        'chkPromptForPasswordOnResume
        '
        Me.chkPromptForPasswordOnResume.BackColor = System.Drawing.Color.Transparent
        Me.chkPromptForPasswordOnResume.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPromptForPasswordOnResume.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkPromptForPasswordOnResume.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPromptForPasswordOnResume.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkPromptForPasswordOnResume.Location = New System.Drawing.Point(16, 160)
        Me.chkPromptForPasswordOnResume.Name = "chkPromptForPasswordOnResume"
        Me.chkPromptForPasswordOnResume.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPromptForPasswordOnResume.Size = New System.Drawing.Size(232, 13)
        Me.chkPromptForPasswordOnResume.TabIndex = 172
        Me.chkPromptForPasswordOnResume.Text = "Prompt For Password on Resume (HKCU)"
        '
        'chkFixDSOExploit
        '
        Me.chkFixDSOExploit.BackColor = System.Drawing.Color.Transparent
        Me.chkFixDSOExploit.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkFixDSOExploit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkFixDSOExploit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFixDSOExploit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkFixDSOExploit.Location = New System.Drawing.Point(16, 144)
        Me.chkFixDSOExploit.Name = "chkFixDSOExploit"
        Me.chkFixDSOExploit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkFixDSOExploit.Size = New System.Drawing.Size(144, 13)
        Me.chkFixDSOExploit.TabIndex = 171
        Me.chkFixDSOExploit.Text = "Fix DSO Exploit (HKCU)"
        '
        'chkDisableDefaultHiddenShares
        '
        Me.chkDisableDefaultHiddenShares.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableDefaultHiddenShares.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableDefaultHiddenShares.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableDefaultHiddenShares.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableDefaultHiddenShares.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableDefaultHiddenShares.Location = New System.Drawing.Point(16, 128)
        Me.chkDisableDefaultHiddenShares.Name = "chkDisableDefaultHiddenShares"
        Me.chkDisableDefaultHiddenShares.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableDefaultHiddenShares.Size = New System.Drawing.Size(225, 13)
        Me.chkDisableDefaultHiddenShares.TabIndex = 170
        Me.chkDisableDefaultHiddenShares.Text = "Disable Default Hidden Shares (HKLM)"
        '
        'chkHideScreensaverSettings
        '
        Me.chkHideScreensaverSettings.BackColor = System.Drawing.Color.Transparent
        Me.chkHideScreensaverSettings.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkHideScreensaverSettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
