Imports Microsoft.Win32

Partial Friend Class frmRegTweakage
    Inherits System.Windows.Forms.Form

    
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
        '*
        '* Resources
        '*
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmRegTweakage))
        '*
        '* chkRemoveArrowsFromShortcuts
        '*
        chkRemoveArrowsFromShortcuts.RightToLeft = System.Windows.Forms.RightToLeft.No
        chkRemoveArrowsFromShortcuts.Size = New System.Drawing.Size(248, 13)
        chkRemoveArrowsFromShortcuts.TabIndex = 96
        chkRemoveArrowsFromShortcuts.Text = "Remove Arrows From Shortcuts (HKCR)"
        '*
        '* chkRemoveShotcutToInNewShorcuts
        '*
        chkRemoveShotcutToInNewShorcuts.BackColor = System.Drawing.Color.Transparent
        chkRemoveShotcutToInNewShorcuts.Cursor = System.Windows.Forms.Cursors.Default
        chkRemoveShotcutToInNewShorcuts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chkRemoveShotcutToInNewShorcuts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkRemoveShotcutToInNewShorcuts.ForeColor = System.Drawing.SystemColors.WindowText
        chkRemoveShotcutToInNewShorcuts.Location = New System.Drawing.Point(16, 80)
        chkRemoveShotcutToInNewShorcuts.Name = "chkRemoveShotcutToInNewShorcuts"
        chkRemoveShotcutToInNewShorcuts.RightToLeft = System.Windows.Forms.RightToLeft.No
        chkRemoveShotcutToInNewShorcuts.Size = New System.Drawing.Size(280, 13)
        chkRemoveShotcutToInNewShorcuts.TabIndex = 95
        chkRemoveShotcutToInNewShorcuts.Text = "Remove 'Shotcut To' In New Shorcuts (HKCU)"
        '*
        '* chkPutMYComputerShortcutOnDesktop
        '*
        chkPutMYComputerShortcutOnDesktop.BackColor = System.Drawing.Color.Transparent
        chkPutMYComputerShortcutOnDesktop.Cursor = System.Windows.Forms.Cursors.Default
        chkPutMYComputerShortcutOnDesktop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chkPutMYComputerShortcutOnDesktop.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkPutMYComputerShortcutOnDesktop.ForeColor = System.Drawing.SystemColors.WindowText
        chkPutMYComputerShortcutOnDesktop.Location = New System.Drawing.Point(16, 112)
        chkPutMYComputerShortcutOnDesktop.Name = "chkPutMYComputerShortcutOnDesktop"
        chkPutMYComputerShortcutOnDesktop.RightToLeft = System.Windows.Forms.RightToLeft.No
        chkPutMYComputerShortcutOnDesktop.Size = New System.Drawing.Size(280, 13)
        chkPutMYComputerShortcutOnDesktop.TabIndex = 94
        chkPutMYComputerShortcutOnDesktop.Text = "Put MY Computer Shortcut On The Desktop (HKLM)"
        '*
        '* chkSortMYComputerAboveMYDocumentsOnDesktop
        '*
        chkSortMYComputerAboveMYDocumentsOnDesktop.BackColor = System.Drawing.Color.Transparent
        chkSortMYComputerAboveMYDocumentsOnDesktop.Cursor = System.Windows.Forms.Cursors.Default
        chkSortMYComputerAboveMYDocumentsOnDesktop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chkSortMYComputerAboveMYDocumentsOnDesktop.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkSortMYComputerAboveMYDocumentsOnDesktop.ForeColor = System.Drawing.SystemColors.WindowText
        chkSortMYComputerAboveMYDocumentsOnDesktop.Location = New System.Drawing.Point(16, 48)
        chkSortMYComputerAboveMYDocumentsOnDesktop.Name = "chkSortMYComputerAboveMYDocumentsOnDesktop"
        chkSortMYComputerAboveMYDocumentsOnDesktop.RightToLeft = System.Windows.Forms.RightToLeft.No
        chkSortMYComputerAboveMYDocumentsOnDesktop.Size = New System.Drawing.Size(337, 13)
        chkSortMYComputerAboveMYDocumentsOnDesktop.TabIndex = 93
        chkSortMYComputerAboveMYDocumentsOnDesktop.Text = "Sort MY Computer Above MY Documents On Desktop (HKCR)"
        '*
        '* frmDesktop
        '*
        frmDesktop.BackColor = System.Drawing.Color.Transparent
        frmDesktop.Controls.Add(chkShowWindowsVersionOnDesktop)
        frmDesktop.Controls.Add(chkPutMYBluetoothPlacesShortcutOnDesktop)
        frmDesktop.Controls.Add(chkPutDialupShortcutOnDesktop)
        frmDesktop.Controls.Add(chkPutAOLShortcutOnDesktop)
        frmDesktop.Controls.Add(chkPutMSNShortcutOnDesktop)
        frmDesktop.Controls.Add(chkPutOutlookInboxShortcutOnDesktop)
        frmDesktop.Controls.Add(chkPutScheduledTasksShortcutOnDesktop)
        frmDesktop.Controls.Add(chkPutControlPanelShortcutOnDesktop)
        frmDesktop.Controls.Add(chkPutPrintersShortcutOnDesktop)
        frmDesktop.Controls.Add(chkPutMYDocumentsShortcutOnDesktop)
        frmDesktop.Controls.Add(chkPutMYNetworkPlacesShortcutOnDesktop)
        frmDesktop.Controls.Add(chkEnableCategorisedHeaderInCompileTweaksDesktop)
        frmDesktop.Controls.Add(imgDesktopUnCheckAll)
        frmDesktop.Controls.Add(imgDesktopCheckAll)
        frmDesktop.Controls.Add(imgDesktopCheckHKLM)
        frmDesktop.Controls.Add(imgDesktopCheckHKCU)
        frmDesktop.Controls.Add(imgDesktopCheckHKCR)
        frmDesktop.Controls.Add(chkDisableDesktopCleanupWizard)
        frmDesktop.Controls.Add(chkRemoveArrowsFromShortcuts)
        frmDesktop.Controls.Add(chkRemoveShotcutToInNewShorcuts)
        frmDesktop.Controls.Add(chkPutMYComputerShortcutOnDesktop)
        frmDesktop.Controls.Add(chkSortMYComputerAboveMYDocumentsOnDesktop)
        frmDesktop.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        frmDesktop.Location = New System.Drawing.Point(8, 143)
        frmDesktop.Name = "frmDesktop"
        frmDesktop.Size = New System.Drawing.Size(505, 441)
        frmDesktop.TabIndex = 210
        frmDesktop.TabStop = False
        frmDesktop.Text = "Desktop"
        '*
        '* chkShowWindowsVersionOnDesktop
        '*
        chkShowWindowsVersionOnDesktop.BackColor = System.Drawing.Color.Transparent
        chkShowWindowsVersionOnDesktop.Cursor = System.Windows.Forms.Cursors.Default
        chkShowWindowsVersionOnDesktop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chkShowWindowsVersionOnDesktop.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkShowWindowsVersionOnDesktop.ForeColor = System.Drawing.SystemColors.WindowText
        chkShowWindowsVersionOnDesktop.Location = New System.Drawing.Point(16, 288)
        chkShowWindowsVersionOnDesktop.Name = "chkShowWindowsVersionOnDesktop"
        chkShowWindowsVersionOnDesktop.RightToLeft = System.Windows.Forms.RightToLeft.No
        chkShowWindowsVersionOnDesktop.Size = New System.Drawing.Size(248, 13)
        chkShowWindowsVersionOnDesktop.TabIndex = 249
        chkShowWindowsVersionOnDesktop.Text = "Show Windows Version On Desktop (HKCU)"
        '*
        '* chkPutMYBluetoothPlacesShortcutOnDesktop
        '*
        chkPutMYBluetoothPlacesShortcutOnDesktop.BackColor = System.Drawing.Color.Transparent
        chkPutMYBluetoothPlacesShortcutOnDesktop.Cursor = System.Windows.Forms.Cursors.Default
        chkPutMYBluetoothPlacesShortcutOnDesktop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chkPutMYBluetoothPlacesShortcutOnDesktop.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkPutMYBluetoothPlacesShortcutOnDesktop.ForeColor = System.Drawing.SystemColors.WindowText
        chkPutMYBluetoothPlacesShortcutOnDesktop.Location = New System.Drawing.Point(16, 272)
        chkPutMYBluetoothPlacesShortcutOnDesktop.Name = "chkPutMYBluetoothPlacesShortcutOnDesktop"
        chkPutMYBluetoothPlacesShortcutOnDesktop.RightToLeft = System.Windows.Forms.RightToLeft.No
        chkPutMYBluetoothPlacesShortcutOnDesktop.Size = New System.Drawing.Size(312, 13)
        chkPutMYBluetoothPlacesShortcutOnDesktop.TabIndex = 248
        chkPutMYBluetoothPlacesShortcutOnDesktop.Text = "Put MY Bluetooth Places Shortcut On The Desktop (HKLM)"
        '*
        '* chkPutDialupShortcutOnDesktop
        '*
        chkPutDialupShortcutOnDesktop.BackColor = System.Drawing.Color.Transparent
        chkPutDialupShortcutOnDesktop.Cursor = System.Windows.Forms.Cursors.Default
        chkPutDialupShortcutOnDesktop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chkPutDialupShortcutOnDesktop.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkPutDialupShortcutOnDesktop.ForeColor = System.Drawing.SystemColors.WindowText
        chkPutDialupShortcutOnDesktop.Location = New System.Drawing.Point(16, 256)
        chkPutDialupShortcutOnDesktop.Name = "chkPutDialupShortcutOnDesktop"
        chkPutDialupShortcutOnDesktop.RightToLeft = System.Windows.Forms.RightToLeft.No
        chkPutDialupShortcutOnDesktop.Size = New System.Drawing.Size(312, 13)
        chkPutDialupShortcutOnDesktop.TabIndex = 247
        chkPutDialupShortcutOnDesktop.Text = "Put Dial-Up And Network Shortcut On The Desktop (HKLM)"
        '*
        '* chkPutAOLShortcutOnDesktop
        '*
        chkPutAOLShortcutOnDesktop.BackColor = System.Drawing.Color.Transparent
        chkPutAOLShortcutOnDesktop.Cursor = System.Windows.Forms.Cursors.Default
        chkPutAOLShortcutOnDesktop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chkPutAOLShortcutOnDesktop.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkPutAOLShortcutOnDesktop.ForeColor = System.Drawing.SystemColors.WindowText
        chkPutAOLShortcutOnDesktop.Location = New System.Drawing.Point(16, 240)
        chkPutAOLShortcutOnDesktop.Name = "chkPutAOLShortcutOnDesktop"
        chkPutAOLShortcutOnDesktop.RightToLeft = System.Windows.Forms.RightToLeft.No
        chkPutAOLShortcutOnDesktop.Size = New System.Drawing.Size(240, 13)
        chkPutAOLShortcutOnDesktop.TabIndex = 246
        chkPutAOLShortcutOnDesktop.Text = "Put AOL Shortcut On The Desktop (HKLM)"
        '*
        '* chkPutMSNShortcutOnDesktop
        '*
        chkPutMSNShortcutOnDesktop.BackColor = System.Drawing.Color.Transparent
        chkPutMSNShortcutOnDesktop.Cursor = System.Windows.Forms.Cursors.Default
        chkPutMSNShortcutOnDesktop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chkPutMSNShortcutOnDesktop.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkPutMSNShortcutOnDesktop.ForeColor = System.Drawing.SystemColors.WindowText
        chkPutMSNShortcutOnDesktop.Location = New System.Drawing.Point(16, 224)
        chkPutMSNShortcutOnDesktop.Name = "chkPutMSNShortcutOnDesktop"
        chkPutMSNShortcutOnDesktop.RightToLeft = System.Windows.Forms.RightToLeft.No
        chkPutMSNShortcutOnDesktop.Size = New System.Drawing.Size(232, 13)
        chkPutMSNShortcutOnDesktop.TabIndex = 245
        chkPutMSNShortcutOnDesktop.Text = "Put MSN Shortcut On The Desktop (HKLM)"
        '*
        '* chkPutOutlookInboxShortcutOnDesktop
        '*
        chkPutOutlookInboxShortcutOnDesktop.BackColor = System.Drawing.Color.Transparent
        chkPutOutlookInboxShortcutOnDesktop.Cursor = System.Windows.Forms.Cursors.Default
        chkPutOutlookInboxShortcutOnDesktop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chkPutOutlookInboxShortcutOnDesktop.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkPutOutlookInboxShortcutOnDesktop.ForeColor = System.Drawing.SystemColors.WindowText
        chkPutOutlookInboxShortcutOnDesktop.Location = New System.Drawing.Point(16, 208)
        chkPutOutlookInboxShortcutOnDesktop.Name = "chkPutOutlookInboxShortcutOnDesktop"
        chkPutOutlookInboxShortcutOnDesktop.RightToLeft = System.Windows.Forms.RightToLeft.No
        chkPutOutlookInboxShortcutOnDesktop.Size = New System.Drawing.Size(280, 13)
        chkPutOutlookInboxShortcutOnDesktop.TabIndex = 244
        chkPutOutlookInboxShortcutOnDesktop.Text = "Put Outlook/Inbox Shortcut On The Desktop (HKLM)"
        '*
        '* chkPutScheduledTasksShortcutOnDesktop
        '*
        chkPutScheduledTasksShortcutOnDesktop.BackColor = System.Drawing.Color.Transparent
        chkPutScheduledTasksShortcutOnDesktop.Cursor = System.Windows.Forms.Cursors.Default
        chkPutScheduledTasksShortcutOnDesktop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chkPutScheduledTasksShortcutOnDesktop.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkPutScheduledTasksShortcutOnDesktop.ForeColor = System.Drawing.SystemColors.WindowText
        chkPutScheduledTasksShortcutOnDesktop.Location = New System.Drawing.Point(16, 192)
        chkPutScheduledTasksShortcutOnDesktop.Name = "chkPutScheduledTasksShortcutOnDesktop"
        chkPutScheduledTasksShortcutOnDesktop.RightToLeft = System.Windows.Forms.RightToLeft.No
        chkPutScheduledTasksShortcutOnDesktop.Size = New System.Drawing.Size(296, 13)
        chkPutScheduledTasksShortcutOnDesktop.TabIndex = 243
        chkPutScheduledTasksShortcutOnDesktop.Text = "Put Scheduled Tasks Shortcut On The Desktop (HKLM)"
        '*
        '* imgLoadSettings
        '*
        imgLoadSettings.Image = CType(resources.GetObject("imgLoadSettings.Image"), System.Drawing.Image)
        imgLoadSettings.Location = New System.Drawing.Point(417, 51)
        imgLoadSettings.Name = "imgLoadSettings"
        imgLoadSettings.Size = New System.Drawing.Size(44, 15)
        imgLoadSettings.TabIndex = 214
        imgLoadSettings.TabStop = False
        '*
        '* imgSaveSettings
        '*
        imgSaveSettings.Image = CType(resources.GetObject("imgSaveSettings.Image"), System.Drawing.Image)
        imgSaveSettings.Location = New System.Drawing.Point(464, 51)
        imgSaveSettings.Name = "imgSaveSettings"
        imgSaveSettings.Size = New System.Drawing.Size(44, 15)
        imgSaveSettings.TabIndex = 215
        imgSaveSettings.TabStop = False
        '*
        '* TextBox1
        '*
        TextBox1.Location = New System.Drawing.Point(528, 272)
        TextBox1.Name = "TextBox1"
        TextBox1.Size = New System.Drawing.Size(24, 20)
        TextBox1.TabIndex = 216
        TextBox1.Text = "TextBox1"
        '*
        '* ToolTip1
        '*
        ToolTip1.AutoPopDelay = 10000000
        ToolTip1.ShowAlways = True
        '*
        '* Label6
        '*
        Label6.ForeColor = System.Drawing.Color.Gray
        Label6.Location = New System.Drawing.Point(368, 592)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(176, 16)
        Label6.TabIndex = 217
        Label6.Text = "Sam 'sQ' Carter / 0.3 BETA"
        '*
        '* PictureBox5
        '*
        PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        PictureBox5.Location = New System.Drawing.Point(16, 48)
        PictureBox5.Name = "PictureBox5"
        PictureBox5.Size = New System.Drawing.Size(10, 11)
        PictureBox5.TabIndex = 258
        PictureBox5.TabStop = False
        '*
        '* PictureBox6
        '*
        PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        PictureBox6.Location = New System.Drawing.Point(16, 144)
        PictureBox6.Name = "PictureBox6"
        PictureBox6.Size = New System.Drawing.Size(10, 11)
        PictureBox6.TabIndex = 259
        PictureBox6.TabStop = False
        '*
        '* PictureBox7
        '*
        PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        PictureBox7.Location = New System.Drawing.Point(16, 184)
        PictureBox7.Name = "PictureBox7"
        PictureBox7.Size = New System.Drawing.Size(10, 11)
        PictureBox7.TabIndex = 263
        PictureBox7.TabStop = False
        '*
        '* frmRegTweakage
        '*
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(202, Byte), Integer))
        ClientSize = New System.Drawing.Size(521, 615)
        Controls.Add(Label6)
        Controls.Add(TextBox1)
        Controls.Add(imgSaveSettings)
        Controls.Add(imgLoadSettings)
        Controls.Add(imgStartMenuTaskBar)
        Controls.Add(imgDesktop)
        Controls.Add(imgApps)
        Controls.Add(imgSaveRegFile)
        Controls.Add(imgCompile)
        Controls.Add(imgSecurity)
        Controls.Add(imgMenus)
        Controls.Add(imgExplorer)
        Controls.Add(imgMyComp)
        Controls.Add(imgStartupShutdown)
        Controls.Add(imgLogo)
        Controls.Add(imgLogon)
        Controls.Add(imgMultimedia)
        Controls.Add(imgNetworking)
        Controls.Add(imgInternetExplorer)
        Controls.Add(imgServices)
        Controls.Add(imgServicePack2)
        Controls.Add(frmServices2)
        Controls.Add(frmMyComputer)
        Controls.Add(frmSecurity)
        Controls.Add(frmMultimedia)
        Controls.Add(frmLogon)
        Controls.Add(frmApplications2)
        Controls.Add(frmApplications)
        Controls.Add(frmMain)
        Controls.Add(frmStartMenuTaskBar)
        Controls.Add(frmDesktop)
        Controls.Add(frmWindowsExplorer2)
        Controls.Add(frmContextMenus)
        Controls.Add(frmWindowsExplorer)
        Controls.Add(frmNetworking)
        Controls.Add(frmStartupShutdown)
        Controls.Add(frmInternetExplorer2)
        Controls.Add(frmInternetExplorer)
        Controls.Add(frmFile)
        Controls.Add(frmServicePack2)
        Controls.Add(frmServices)
        Cursor = System.Windows.Forms.Cursors.Default
        Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Location = New System.Drawing.Point(244, 58)
        MaximizeBox = False
        Name = "frmRegTweakage"
        RightToLeft = System.Windows.Forms.RightToLeft.No
        StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Text = "Registry Tweakage .NET"
        frmMain.ResumeLayout(False)
        frmServices2.ResumeLayout(False)
        frmWindowsExplorer2.ResumeLayout(False)
        frmContextMenus.ResumeLayout(False)
        frmWindowsExplorer.ResumeLayout(False)
        frmMyComputer.ResumeLayout(False)
        frmSecurity.ResumeLayout(False)
        frmMultimedia.ResumeLayout(False)
        frmNetworking.ResumeLayout(False)
        frmStartupShutdown.ResumeLayout(False)
        frmLogon.ResumeLayout(False)
        frmInternetExplorer.ResumeLayout(False)
        frmFile.ResumeLayout(False)
        frmServicePack2.ResumeLayout(False)
        frmServices.ResumeLayout(False)
        frmApplications.ResumeLayout(False)
        frmInternetExplorer2.ResumeLayout(False)
        frmApplications2.ResumeLayout(False)
        frmStartMenuTaskBar.ResumeLayout(False)
        frmDesktop.ResumeLayout(False)
        ResumeLayout(False)

    End Sub
#End Region 

End Class
