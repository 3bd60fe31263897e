Partial Class frmRegTweakage
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmRegTweakage))
        Me.chkDisableWindowsFileProtectionService.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableWindowsFileProtectionService.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableWindowsFileProtectionService.Location = New System.Drawing.Point(32, 80)
        Me.chkDisableWindowsFileProtectionService.Name = "chkDisableWindowsFileProtectionService"
        Me.chkDisableWindowsFileProtectionService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableWindowsFileProtectionService.Size = New System.Drawing.Size(264, 13)
        Me.chkDisableWindowsFileProtectionService.TabIndex = 64
        Me.chkDisableWindowsFileProtectionService.Text = "Disable Windows File Protection Service (HKLM)"
        Me.chkDisableBuiltInWindowsCDBurningService.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableBuiltInWindowsCDBurningService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableBuiltInWindowsCDBurningService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableBuiltInWindowsCDBurningService.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableBuiltInWindowsCDBurningService.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableBuiltInWindowsCDBurningService.Location = New System.Drawing.Point(32, 64)
        Me.chkDisableBuiltInWindowsCDBurningService.Name = "chkDisableBuiltInWindowsCDBurningService"
        Me.chkDisableBuiltInWindowsCDBurningService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableBuiltInWindowsCDBurningService.Size = New System.Drawing.Size(281, 13)
        Me.chkDisableBuiltInWindowsCDBurningService.TabIndex = 63
        Me.chkDisableBuiltInWindowsCDBurningService.Text = "Disable Built in Windows CD Burning Service (HKLM)"
        Me.chkDisableAutomaticUpdatesService.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableAutomaticUpdatesService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableAutomaticUpdatesService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableAutomaticUpdatesService.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableAutomaticUpdatesService.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableAutomaticUpdatesService.Location = New System.Drawing.Point(32, 48)
        Me.chkDisableAutomaticUpdatesService.Name = "chkDisableAutomaticUpdatesService"
        Me.chkDisableAutomaticUpdatesService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableAutomaticUpdatesService.Size = New System.Drawing.Size(240, 13)
        Me.chkDisableAutomaticUpdatesService.TabIndex = 1
        Me.chkDisableAutomaticUpdatesService.Text = "Disable Automatic Updates Service (HKLM)"
        Me.imgServicesPage2.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgServicesPage2.Image = CType(resources.GetObject("imgServicesPage2.Image"), System.Drawing.Image)
        Me.imgServicesPage2.Location = New System.Drawing.Point(416, 416)
        Me.imgServicesPage2.Name = "imgServicesPage2"
        Me.imgServicesPage2.Size = New System.Drawing.Size(78, 15)
        Me.imgServicesPage2.TabIndex = 200
        Me.imgServicesPage2.TabStop = False
        Me.imgServicesUnCheckAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgServicesUnCheckAll.Image = CType(resources.GetObject("imgServicesUnCheckAll.Image"), System.Drawing.Image)
        Me.imgServicesUnCheckAll.Location = New System.Drawing.Point(416, 32)
        Me.imgServicesUnCheckAll.Name = "imgServicesUnCheckAll"
        Me.imgServicesUnCheckAll.Size = New System.Drawing.Size(78, 15)
        Me.imgServicesUnCheckAll.TabIndex = 201
        Me.imgServicesUnCheckAll.TabStop = False
        Me.imgServicesCheckAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgServicesCheckAll.Image = CType(resources.GetObject("imgServicesCheckAll.Image"), System.Drawing.Image)
        Me.imgServicesCheckAll.Location = New System.Drawing.Point(416, 16)
        Me.imgServicesCheckAll.Name = "imgServicesCheckAll"
        Me.imgServicesCheckAll.Size = New System.Drawing.Size(78, 15)
        Me.imgServicesCheckAll.TabIndex = 202
        Me.imgServicesCheckAll.TabStop = False
        Me.imgApps.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgApps.Image = CType(resources.GetObject("imgApps.Image"), System.Drawing.Image)
        Me.imgApps.Location = New System.Drawing.Point(392, 104)
        Me.imgApps.Name = "imgApps"
        Me.imgApps.Size = New System.Drawing.Size(125, 15)
        Me.imgApps.TabIndex = 189
        Me.imgApps.TabStop = False
        Me.imgSaveRegFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgSaveRegFile.Image = CType(resources.GetObject("imgSaveRegFile.Image"), System.Drawing.Image)
        Me.imgSaveRegFile.Location = New System.Drawing.Point(136, 592)
        Me.imgSaveRegFile.Name = "imgSaveRegFile"
        Me.imgSaveRegFile.Size = New System.Drawing.Size(125, 15)
        Me.imgSaveRegFile.TabIndex = 190
        Me.imgSaveRegFile.TabStop = False
        Me.imgSaveRegFile.Visible = False
        Me.imgCompile.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgCompile.Image = CType(resources.GetObject("imgCompile.Image"), System.Drawing.Image)
        Me.imgCompile.Location = New System.Drawing.Point(8, 592)
        Me.imgCompile.Name = "imgCompile"
        Me.imgCompile.Size = New System.Drawing.Size(125, 15)
        Me.imgCompile.TabIndex = 191
        Me.imgCompile.TabStop = False
        Me.imgSecurity.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgSecurity.Image = CType(resources.GetObject("imgSecurity.Image"), System.Drawing.Image)
        Me.imgSecurity.Location = New System.Drawing.Point(136, 120)
        Me.imgSecurity.Name = "imgSecurity"
        Me.imgSecurity.Size = New System.Drawing.Size(125, 15)
        Me.imgSecurity.TabIndex = 192
        Me.imgSecurity.TabStop = False
        Me.imgMenus.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgMenus.Image = CType(resources.GetObject("imgMenus.Image"), System.Drawing.Image)
        Me.imgMenus.Location = New System.Drawing.Point(136, 104)
        Me.imgMenus.Name = "imgMenus"
        Me.imgMenus.Size = New System.Drawing.Size(125, 15)
        Me.imgMenus.TabIndex = 193
        Me.imgMenus.TabStop = False
        Me.imgExplorer.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgExplorer.Image = CType(resources.GetObject("imgExplorer.Image"), System.Drawing.Image)
        Me.imgExplorer.Location = New System.Drawing.Point(392, 88)
        Me.imgExplorer.Name = "imgExplorer"
        Me.imgExplorer.Size = New System.Drawing.Size(125, 15)
        Me.imgExplorer.TabIndex = 194
        Me.imgExplorer.TabStop = False
        Me.imgMyComp.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgMyComp.Image = CType(resources.GetObject("imgMyComp.Image"), System.Drawing.Image)
        Me.imgMyComp.Location = New System.Drawing.Point(8, 104)
        Me.imgMyComp.Name = "imgMyComp"
        Me.imgMyComp.Size = New System.Drawing.Size(125, 15)
        Me.imgMyComp.TabIndex = 195
        Me.imgMyComp.TabStop = False
        Me.imgStartupShutdown.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgStartupShutdown.Image = CType(resources.GetObject("imgStartupShutdown.Image"), System.Drawing.Image)
        Me.imgStartupShutdown.Location = New System.Drawing.Point(264, 88)
        Me.imgStartupShutdown.Name = "imgStartupShutdown"
        Me.imgStartupShutdown.Size = New System.Drawing.Size(125, 15)
        Me.imgStartupShutdown.TabIndex = 196
        Me.imgStartupShutdown.TabStop = False
        Me.imgLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgLogo.Image = CType(resources.GetObject("imgLogo.Image"), System.Drawing.Image)
        Me.imgLogo.Location = New System.Drawing.Point(8, 8)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Size = New System.Drawing.Size(508, 61)
        Me.imgLogo.TabIndex = 197
        Me.imgLogo.TabStop = False
        Me.imgLogon.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgLogon.Image = CType(resources.GetObject("imgLogon.Image"), System.Drawing.Image)
        Me.imgLogon.Location = New System.Drawing.Point(136, 88)
        Me.imgLogon.Name = "imgLogon"
        Me.imgLogon.Size = New System.Drawing.Size(125, 15)
        Me.imgLogon.TabIndex = 198
        Me.imgLogon.TabStop = False
        Me.imgMultimedia.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgMultimedia.Image = CType(resources.GetObject("imgMultimedia.Image"), System.Drawing.Image)
        Me.imgMultimedia.Location = New System.Drawing.Point(8, 88)
        Me.imgMultimedia.Name = "imgMultimedia"
        Me.imgMultimedia.Size = New System.Drawing.Size(125, 15)
        Me.imgMultimedia.TabIndex = 199
        Me.imgMultimedia.TabStop = False
        Me.imgNetworking.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgNetworking.Image = CType(resources.GetObject("imgNetworking.Image"), System.Drawing.Image)
        Me.imgNetworking.Location = New System.Drawing.Point(392, 72)
        Me.imgNetworking.Name = "imgNetworking"
        Me.imgNetworking.Size = New System.Drawing.Size(125, 15)
        Me.imgNetworking.TabIndex = 200
        Me.imgNetworking.TabStop = False
        Me.imgInternetExplorer.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgInternetExplorer.Image = CType(resources.GetObject("imgInternetExplorer.Image"), System.Drawing.Image)
        Me.imgInternetExplorer.Location = New System.Drawing.Point(264, 72)
        Me.imgInternetExplorer.Name = "imgInternetExplorer"
        Me.imgInternetExplorer.Size = New System.Drawing.Size(125, 15)
        Me.imgInternetExplorer.TabIndex = 201
        Me.imgInternetExplorer.TabStop = False
        Me.imgServices.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgServices.Image = CType(resources.GetObject("imgServices.Image"), System.Drawing.Image)
        Me.imgServices.Location = New System.Drawing.Point(136, 72)
        Me.imgServices.Name = "imgServices"
        Me.imgServices.Size = New System.Drawing.Size(125, 15)
        Me.imgServices.TabIndex = 202
        Me.imgServices.TabStop = False
        Me.imgServicePack2.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgServicePack2.Image = CType(resources.GetObject("imgServicePack2.Image"), System.Drawing.Image)
        Me.imgServicePack2.Location = New System.Drawing.Point(8, 72)
        Me.imgServicePack2.Name = "imgServicePack2"
        Me.imgServicePack2.Size = New System.Drawing.Size(125, 15)
        Me.imgServicePack2.TabIndex = 203
        Me.imgServicePack2.TabStop = False
        Me.frmApplications.BackColor = System.Drawing.Color.Transparent
        Me.frmApplications.Controls.Add(Me.imgAppsPage2)
        Me.frmApplications.Controls.Add(Me.txtCodeWinISO)
        Me.frmApplications.Controls.Add(Me.txtNameWinISO)
        Me.frmApplications.Controls.Add(Me.txtCodemirc)
        Me.frmApplications.Controls.Add(Me.txtNamemirc)
        Me.frmApplications.Controls.Add(Me.txtCodeWinImage)
        Me.frmApplications.Controls.Add(Me.txtNameWinImage)
        Me.frmApplications.Controls.Add(Me.chkRegisterWinISO)
        Me.frmApplications.Controls.Add(Me.chkRegistermirc)
        Me.frmApplications.Controls.Add(Me.chkRegisterWinImage)
        Me.frmApplications.Controls.Add(Me.chkEnableOpeningOfnfoFilesInNotepad)
        Me.frmApplications.Controls.Add(Me.chkDisableEULADialogInMSPowerPointViewer2003)
        Me.frmApplications.Controls.Add(Me.chkEnableLiveScrollingInMicrosoftWord)
        Me.frmApplications.Controls.Add(Me.chkDisableTrayIconForTakingSurveyInOffice2k3)
        Me.frmApplications.Controls.Add(Me.chkDisableMSNMessengerLoadingWithOutlook2003)
        Me.frmApplications.Controls.Add(Me.chkDisableMSNMessengerLoadingWithOutlookExpress)
        Me.frmApplications.Controls.Add(Me.chkEnablePlexToolsUpgradeInstallAsFullVersion)
        Me.frmApplications.Controls.Add(Me.chkEnableRealCDRecordingSpeedInNero)
        Me.frmApplications.Controls.Add(Me.chkDisableAdobeEULA)
        Me.frmApplications.Controls.Add(Me.chkDisableAdobeSplashScreen)
        Me.frmApplications.Controls.Add(Me.chkDisableAdobeAutomaticUpdates)
        Me.frmApplications.Controls.Add(Me.chkEnableWordWrapInNotepad)
        Me.frmApplications.Controls.Add(Me.chkEnableTahomaFontInNotepad)
        Me.frmApplications.Controls.Add(Me.chkEnableStatusBarInNotepad)
        Me.frmApplications.Controls.Add(Me.chkEnableCategorisedHeaderInCompileTweaksApps)
        Me.frmApplications.Controls.Add(Me.imgAppsUnCheckAll)
        Me.frmApplications.Controls.Add(Me.imgAppsCheckAll)
        Me.frmApplications.Controls.Add(Me.imgAppsCheckHKLM)
        Me.frmApplications.Controls.Add(Me.imgAppsCheckHKCU)
        Me.frmApplications.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmApplications.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frmApplications.Location = New System.Drawing.Point(8, 143)
        Me.frmApplications.Name = "frmApplications"
        Me.frmApplications.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmApplications.Size = New System.Drawing.Size(505, 441)
        Me.frmApplications.TabIndex = 204
        Me.frmApplications.TabStop = False
        Me.frmApplications.Text = "Applications"
        Me.imgAppsPage2.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgAppsPage2.Image = CType(resources.GetObject("imgAppsPage2.Image"), System.Drawing.Image)
        Me.imgAppsPage2.Location = New System.Drawing.Point(416, 416)
        Me.imgAppsPage2.Name = "imgAppsPage2"
        Me.imgAppsPage2.Size = New System.Drawing.Size(78, 15)
        Me.imgAppsPage2.TabIndex = 242
        Me.imgAppsPage2.TabStop = False
        Me.txtCodeWinISO.BackColor = System.Drawing.Color.White
        Me.txtCodeWinISO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCodeWinISO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCodeWinISO.Location = New System.Drawing.Point(176, 368)
        Me.txtCodeWinISO.Name = "txtCodeWinISO"
        Me.txtCodeWinISO.Size = New System.Drawing.Size(137, 20)
        Me.txtCodeWinISO.TabIndex = 235
        Me.txtCodeWinISO.Text = "Serial Code"
        Me.txtNameWinISO.BackColor = System.Drawing.Color.White
        Me.txtNameWinISO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNameWinISO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNameWinISO.Location = New System.Drawing.Point(32, 368)
        Me.txtNameWinISO.Name = "txtNameWinISO"
        Me.txtNameWinISO.Size = New System.Drawing.Size(137, 20)
        Me.txtNameWinISO.TabIndex = 234
        Me.txtNameWinISO.Text = "Registered Name"
        Me.txtCodemirc.BackColor = System.Drawing.Color.White
        Me.txtCodemirc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCodemirc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCodemirc.Location = New System.Drawing.Point(176, 328)
        Me.txtCodemirc.Name = "txtCodemirc"
        Me.txtCodemirc.Size = New System.Drawing.Size(137, 20)
        Me.txtCodemirc.TabIndex = 233
        Me.txtCodemirc.Text = "Serial Code"
        Me.txtNamemirc.BackColor = System.Drawing.Color.White
        Me.txtNamemirc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNamemirc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNamemirc.Location = New System.Drawing.Point(32, 328)
        Me.txtNamemirc.Name = "txtNamemirc"
        Me.txtNamemirc.Size = New System.Drawing.Size(137, 20)
        Me.txtNamemirc.TabIndex = 232
        Me.txtNamemirc.Text = "Registered Name"
        Me.txtCodeWinImage.BackColor = System.Drawing.Color.White
        Me.txtCodeWinImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCodeWinImage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCodeWinImage.Location = New System.Drawing.Point(176, 288)
        Me.txtCodeWinImage.Name = "txtCodeWinImage"
        Me.txtCodeWinImage.Size = New System.Drawing.Size(137, 20)
        Me.txtCodeWinImage.TabIndex = 231
        Me.txtCodeWinImage.Text = "Serial Code"
        Me.txtNameWinImage.BackColor = System.Drawing.Color.White
        Me.txtNameWinImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNameWinImage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNameWinImage.Location = New System.Drawing.Point(32, 288)
        Me.txtNameWinImage.Name = "txtNameWinImage"
        Me.txtNameWinImage.Size = New System.Drawing.Size(137, 20)
        Me.txtNameWinImage.TabIndex = 230
        Me.txtNameWinImage.Text = "Registered Name"
        Me.chkRegisterWinISO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkRegisterWinISO.Location = New System.Drawing.Point(16, 352)
        Me.chkRegisterWinISO.Name = "chkRegisterWinISO"
        Me.chkRegisterWinISO.Size = New System.Drawing.Size(216, 13)
        Me.chkRegisterWinISO.TabIndex = 228
        Me.chkRegisterWinISO.Text = "Register WinISO (Enter Below) (HKLM)"
        Me.chkRegistermirc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkRegistermirc.Location = New System.Drawing.Point(16, 312)
        Me.chkRegistermirc.Name = "chkRegistermirc"
        Me.chkRegistermirc.Size = New System.Drawing.Size(208, 13)
        Me.chkRegistermirc.TabIndex = 227
        Me.chkRegistermirc.Text = "Register mIRC (Enter Below) (HKCU)"
        Me.chkRegisterWinImage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkRegisterWinImage.Location = New System.Drawing.Point(16, 272)
        Me.chkRegisterWinImage.Name = "chkRegisterWinImage"
        Me.chkRegisterWinImage.Size = New System.Drawing.Size(240, 13)
        Me.chkRegisterWinImage.TabIndex = 224
        Me.chkRegisterWinImage.Text = "Register WinImage (Enter Below) (HKLM)"
        Me.chkEnableOpeningOfnfoFilesInNotepad.BackColor = System.Drawing.Color.Transparent
        Me.chkEnableOpeningOfnfoFilesInNotepad.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkEnableOpeningOfnfoFilesInNotepad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkEnableOpeningOfnfoFilesInNotepad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableOpeningOfnfoFilesInNotepad.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkEnableOpeningOfnfoFilesInNotepad.Location = New System.Drawing.Point(16, 144)
        Me.chkEnableOpeningOfnfoFilesInNotepad.Name = "chkEnableOpeningOfnfoFilesInNotepad"
        Me.chkEnableOpeningOfnfoFilesInNotepad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkEnableOpeningOfnfoFilesInNotepad.Size = New System.Drawing.Size(304, 13)
        Me.chkEnableOpeningOfnfoFilesInNotepad.TabIndex = 15
        Me.chkEnableOpeningOfnfoFilesInNotepad.Text = "Enable Opening Of .nfo Files In Notepad (HKCU)"
        Me.chkDisableEULADialogInMSPowerPointViewer2003.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableEULADialogInMSPowerPointViewer2003.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableEULADialogInMSPowerPointViewer2003.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableEULADialogInMSPowerPointViewer2003.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableEULADialogInMSPowerPointViewer2003.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableEULADialogInMSPowerPointViewer2003.Location = New System.Drawing.Point(16, 256)
        Me.chkDisableEULADialogInMSPowerPointViewer2003.Name = "chkDisableEULADialogInMSPowerPointViewer2003"
        Me.chkDisableEULADialogInMSPowerPointViewer2003.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableEULADialogInMSPowerPointViewer2003.Size = New System.Drawing.Size(336, 13)
        Me.chkDisableEULADialogInMSPowerPointViewer2003.TabIndex = 14
        Me.chkDisableEULADialogInMSPowerPointViewer2003.Text = "Disable EULA Dialog In MS-PowerPoint Viewer 2003 (HKCU)"
        Me.chkEnableLiveScrollingInMicrosoftWord.BackColor = System.Drawing.Color.Transparent
        Me.chkEnableLiveScrollingInMicrosoftWord.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkEnableLiveScrollingInMicrosoftWord.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkEnableLiveScrollingInMicrosoftWord.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableLiveScrollingInMicrosoftWord.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkEnableLiveScrollingInMicrosoftWord.Location = New System.Drawing.Point(16, 240)
        Me.chkEnableLiveScrollingInMicrosoftWord.Name = "chkEnableLiveScrollingInMicrosoftWord"
        Me.chkEnableLiveScrollingInMicrosoftWord.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkEnableLiveScrollingInMicrosoftWord.Size = New System.Drawing.Size(272, 13)
        Me.chkEnableLiveScrollingInMicrosoftWord.TabIndex = 13
        Me.chkEnableLiveScrollingInMicrosoftWord.Text = "Enable Live Scrolling In Microsoft Word (HKCU)"
        Me.chkDisableTrayIconForTakingSurveyInOffice2k3.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableTrayIconForTakingSurveyInOffice2k3.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableTrayIconForTakingSurveyInOffice2k3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableTrayIconForTakingSurveyInOffice2k3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableTrayIconForTakingSurveyInOffice2k3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableTrayIconForTakingSurveyInOffice2k3.Location = New System.Drawing.Point(16, 224)
        Me.chkDisableTrayIconForTakingSurveyInOffice2k3.Name = "chkDisableTrayIconForTakingSurveyInOffice2k3"
        Me.chkDisableTrayIconForTakingSurveyInOffice2k3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableTrayIconForTakingSurveyInOffice2k3.Size = New System.Drawing.Size(320, 13)
        Me.chkDisableTrayIconForTakingSurveyInOffice2k3.TabIndex = 12
        Me.chkDisableTrayIconForTakingSurveyInOffice2k3.Text = "Disable Tray Icon For Taking Survey In Office 2k3 (HKCU)"
        Me.chkDisableMSNMessengerLoadingWithOutlook2003.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableMSNMessengerLoadingWithOutlook2003.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableMSNMessengerLoadingWithOutlook2003.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableMSNMessengerLoadingWithOutlook2003.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableMSNMessengerLoadingWithOutlook2003.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableMSNMessengerLoadingWithOutlook2003.Location = New System.Drawing.Point(16, 176)
        Me.chkDisableMSNMessengerLoadingWithOutlook2003.Name = "chkDisableMSNMessengerLoadingWithOutlook2003"
        Me.chkDisableMSNMessengerLoadingWithOutlook2003.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableMSNMessengerLoadingWithOutlook2003.Size = New System.Drawing.Size(264, 13)
        Me.chkDisableMSNMessengerLoadingWithOutlook2003.TabIndex = 11
        Me.chkDisableMSNMessengerLoadingWithOutlook2003.Text = "Disable MSN Loading With Outlook 2003 (HKCU)"
        Me.chkDisableMSNMessengerLoadingWithOutlookExpress.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableMSNMessengerLoadingWithOutlookExpress.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableMSNMessengerLoadingWithOutlookExpress.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableMSNMessengerLoadingWithOutlookExpress.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableMSNMessengerLoadingWithOutlookExpress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableMSNMessengerLoadingWithOutlookExpress.Location = New System.Drawing.Point(16, 160)
        Me.chkDisableMSNMessengerLoadingWithOutlookExpress.Name = "chkDisableMSNMessengerLoadingWithOutlookExpress"
        Me.chkDisableMSNMessengerLoadingWithOutlookExpress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableMSNMessengerLoadingWithOutlookExpress.Size = New System.Drawing.Size(280, 13)
        Me.chkDisableMSNMessengerLoadingWithOutlookExpress.TabIndex = 10
        Me.chkDisableMSNMessengerLoadingWithOutlookExpress.Text = "Disable MSN Loading With Outlook Express (HKLM)"
        Me.chkEnablePlexToolsUpgradeInstallAsFullVersion.BackColor = System.Drawing.Color.Transparent
        Me.chkEnablePlexToolsUpgradeInstallAsFullVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkEnablePlexToolsUpgradeInstallAsFullVersion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkEnablePlexToolsUpgradeInstallAsFullVersion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnablePlexToolsUpgradeInstallAsFullVersion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkEnablePlexToolsUpgradeInstallAsFullVersion.Location = New System.Drawing.Point(16, 192)
        Me.chkEnablePlexToolsUpgradeInstallAsFullVersion.Name = "chkEnablePlexToolsUpgradeInstallAsFullVersion"
        Me.chkEnablePlexToolsUpgradeInstallAsFullVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkEnablePlexToolsUpgradeInstallAsFullVersion.Size = New System.Drawing.Size(312, 13)
        Me.chkEnablePlexToolsUpgradeInstallAsFullVersion.TabIndex = 9
        Me.chkEnablePlexToolsUpgradeInstallAsFullVersion.Text = "Enable PlexTools Upgrade Install As Full Version (HKLM)"
        Me.chkEnableRealCDRecordingSpeedInNero.BackColor = System.Drawing.Color.Transparent
        Me.chkEnableRealCDRecordingSpeedInNero.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkEnableRealCDRecordingSpeedInNero.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkEnableRealCDRecordingSpeedInNero.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableRealCDRecordingSpeedInNero.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkEnableRealCDRecordingSpeedInNero.Location = New System.Drawing.Point(16, 208)
        Me.chkEnableRealCDRecordingSpeedInNero.Name = "chkEnableRealCDRecordingSpeedInNero"
        Me.chkEnableRealCDRecordingSpeedInNero.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkEnableRealCDRecordingSpeedInNero.Size = New System.Drawing.Size(272, 13)
        Me.chkEnableRealCDRecordingSpeedInNero.TabIndex = 8
        Me.chkEnableRealCDRecordingSpeedInNero.Text = "Enable Real CD-Recording Speed In Nero (HKCU)"
        Me.chkDisableAdobeEULA.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableAdobeEULA.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableAdobeEULA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableAdobeEULA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableAdobeEULA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableAdobeEULA.Location = New System.Drawing.Point(16, 48)
        Me.chkDisableAdobeEULA.Name = "chkDisableAdobeEULA"
        Me.chkDisableAdobeEULA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableAdobeEULA.Size = New System.Drawing.Size(232, 13)
        Me.chkDisableAdobeEULA.TabIndex = 7
        Me.chkDisableAdobeEULA.Text = "Disable Adobe EULA (HKLM)"
        Me.chkDisableAdobeSplashScreen.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableAdobeSplashScreen.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableAdobeSplashScreen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableAdobeSplashScreen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableAdobeSplashScreen.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableAdobeSplashScreen.Location = New System.Drawing.Point(16, 80)
        Me.chkDisableAdobeSplashScreen.Name = "chkDisableAdobeSplashScreen"
        Me.chkDisableAdobeSplashScreen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableAdobeSplashScreen.Size = New System.Drawing.Size(240, 13)
        Me.chkDisableAdobeSplashScreen.TabIndex = 6
        Me.chkDisableAdobeSplashScreen.Text = "Disable Adobe Splash Screen (HKCU)"
        Me.chkDisableAdobeAutomaticUpdates.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableAdobeAutomaticUpdates.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableAdobeAutomaticUpdates.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDisableAdobeAutomaticUpdates.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableAdobeAutomaticUpdates.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableAdobeAutomaticUpdates.Location = New System.Drawing.Point(16, 64)
        Me.chkDisableAdobeAutomaticUpdates.Name = "chkDisableAdobeAutomaticUpdates"
        Me.chkDisableAdobeAutomaticUpdates.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableAdobeAutomaticUpdates.Size = New System.Drawing.Size(240, 13)
        Me.chkDisableAdobeAutomaticUpdates.TabIndex = 5
        Me.chkDisableAdobeAutomaticUpdates.Text = "Disable Adobe Automatic Updates (HKCU)"
        Me.chkEnableWordWrapInNotepad.BackColor = System.Drawing.Color.Transparent
        Me.chkEnableWordWrapInNotepad.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkEnableWordWrapInNotepad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkEnableWordWrapInNotepad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableWordWrapInNotepad.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkEnableWordWrapInNotepad.Location = New System.Drawing.Point(16, 128)
        Me.chkEnableWordWrapInNotepad.Name = "chkEnableWordWrapInNotepad"
        Me.chkEnableWordWrapInNotepad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkEnableWordWrapInNotepad.Size = New System.Drawing.Size(232, 13)
        Me.chkEnableWordWrapInNotepad.TabIndex = 4
        Me.chkEnableWordWrapInNotepad.Text = "Enable Word Wrap In Notepad (HKCU)"
        Me.chkEnableTahomaFontInNotepad.BackColor = System.Drawing.Color.Transparent
        Me.chkEnableTahomaFontInNotepad.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkEnableTahomaFontInNotepad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkEnableTahomaFontInNotepad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableTahomaFontInNotepad.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkEnableTahomaFontInNotepad.Location = New System.Drawing.Point(16, 112)
        Me.chkEnableTahomaFontInNotepad.Name = "chkEnableTahomaFontInNotepad"
        Me.chkEnableTahomaFontInNotepad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkEnableTahomaFontInNotepad.Size = New System.Drawing.Size(240, 13)
        Me.chkEnableTahomaFontInNotepad.TabIndex = 3
        Me.chkEnableTahomaFontInNotepad.Text = "Enable Tahoma Font In Notepad (HKCU)"
        Me.chkEnableStatusBarInNotepad.BackColor = System.Drawing.Color.Transparent
        Me.chkEnableStatusBarInNotepad.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkEnableStatusBarInNotepad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkEnableStatusBarInNotepad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableStatusBarInNotepad.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkEnableStatusBarInNotepad.Location = New System.Drawing.Point(16, 96)
        Me.chkEnableStatusBarInNotepad.Name = "chkEnableStatusBarInNotepad"
        Me.chkEnableStatusBarInNotepad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkEnableStatusBarInNotepad.Size = New System.Drawing.Size(272, 13)
        Me.chkEnableStatusBarInNotepad.TabIndex = 2
        Me.chkEnableStatusBarInNotepad.Text = "Enable Status Bar In Notepad (HKCU)"
        Me.chkEnableCategorisedHeaderInCompileTweaksApps.BackColor = System.Drawing.Color.Transparent
        Me.chkEnableCategorisedHeaderInCompileTweaksApps.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkEnableCategorisedHeaderInCompileTweaksApps.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkEnableCategorisedHeaderInCompileTweaksApps.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableCategorisedHeaderInCompileTweaksApps.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkEnableCategorisedHeaderInCompileTweaksApps.Location = New System.Drawing.Point(16, 24)
        Me.chkEnableCategorisedHeaderInCompileTweaksApps.Name = "chkEnableCategorisedHeaderInCompileTweaksApps"
        Me.chkEnableCategorisedHeaderInCompileTweaksApps.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkEnableCategorisedHeaderInCompileTweaksApps.Size = New System.Drawing.Size(265, 13)
        Me.chkEnableCategorisedHeaderInCompileTweaksApps.TabIndex = 1
        Me.chkEnableCategorisedHeaderInCompileTweaksApps.Text = "Enable Categorised Header In File"
        Me.imgAppsUnCheckAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgAppsUnCheckAll.Image = CType(resources.GetObject("imgAppsUnCheckAll.Image"), System.Drawing.Image)
        Me.imgAppsUnCheckAll.Location = New System.Drawing.Point(416, 32)
        Me.imgAppsUnCheckAll.Name = "imgAppsUnCheckAll"
        Me.imgAppsUnCheckAll.Size = New System.Drawing.Size(78, 15)
        Me.imgAppsUnCheckAll.TabIndex = 18
        Me.imgAppsUnCheckAll.TabStop = False
        Me.imgAppsCheckAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgAppsCheckAll.Image = CType(resources.GetObject("imgAppsCheckAll.Image"), System.Drawing.Image)
        Me.imgAppsCheckAll.Location = New System.Drawing.Point(416, 16)
        Me.imgAppsCheckAll.Name = "imgAppsCheckAll"
        Me.imgAppsCheckAll.Size = New System.Drawing.Size(78, 15)
        Me.imgAppsCheckAll.TabIndex = 19
        Me.imgAppsCheckAll.TabStop = False
        Me.imgAppsCheckHKLM.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgAppsCheckHKLM.Image = CType(resources.GetObject("imgAppsCheckHKLM.Image"), System.Drawing.Image)
        Me.imgAppsCheckHKLM.Location = New System.Drawing.Point(416, 48)
        Me.imgAppsCheckHKLM.Name = "imgAppsCheckHKLM"
        Me.imgAppsCheckHKLM.Size = New System.Drawing.Size(78, 15)
        Me.imgAppsCheckHKLM.TabIndex = 221
        Me.imgAppsCheckHKLM.TabStop = False
        Me.imgAppsCheckHKCU.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgAppsCheckHKCU.Image = CType(resources.GetObject("imgAppsCheckHKCU.Image"), System.Drawing.Image)
        Me.imgAppsCheckHKCU.Location = New System.Drawing.Point(416, 64)
        Me.imgAppsCheckHKCU.Name = "imgAppsCheckHKCU"
        Me.imgAppsCheckHKCU.Size = New System.Drawing.Size(78, 15)
        Me.imgAppsCheckHKCU.TabIndex = 222
        Me.imgAppsCheckHKCU.TabStop = False
        Me.frmInternetExplorer2.BackColor = System.Drawing.Color.Transparent
        Me.frmInternetExplorer2.Controls.Add(Me.chkLockDefaultBrowser)
        Me.frmInternetExplorer2.Controls.Add(Me.chkSetInternetExplorerToFullScreen)
        Me.frmInternetExplorer2.Controls.Add(Me.chkDisableIEWindowsFromBeingReUsed)
        Me.frmInternetExplorer2.Controls.Add(Me.chkLaunchIEBrowserInSeperateProcesses)
        Me.frmInternetExplorer2.Controls.Add(Me.imgInternetExplorerPage1)
        Me.frmInternetExplorer2.Controls.Add(Me.imgInternetExplorer2UnCheckAll)
        Me.frmInternetExplorer2.Controls.Add(Me.imgInternetExplorer2CheckAll)
        Me.frmInternetExplorer2.Controls.Add(Me.chkUseSmoothScrolling)
        Me.frmInternetExplorer2.Controls.Add(Me.chkSetHowLongHistoryIsStored)
        Me.frmInternetExplorer2.Controls.Add(Me.chkEnableGoogleAsMainDefaultSearchPage)
        Me.frmInternetExplorer2.Controls.Add(Me.chkDisableSpyingByWebsites)
        Me.frmInternetExplorer2.Controls.Add(Me.Combo1)
        Me.frmInternetExplorer2.Controls.Add(Me.chkRemoveNortonAntivirusFromIEToolbarList)
        Me.frmInternetExplorer2.Controls.Add(Me.imgInternetExplorer2CheckHKLM)
        Me.frmInternetExplorer2.Controls.Add(Me.imgInternetExplorer2CheckHKCU)
        Me.frmInternetExplorer2.Location = New System.Drawing.Point(8, 143)
        Me.frmInternetExplorer2.Name = "frmInternetExplorer2"
        Me.frmInternetExplorer2.Size = New System.Drawing.Size(505, 441)
        Me.frmInternetExplorer2.TabIndex = 205
        Me.frmInternetExplorer2.TabStop = False
        Me.frmInternetExplorer2.Text = "Internet Explorer"
        Me.chkLockDefaultBrowser.BackColor = System.Drawing.Color.Transparent
        Me.chkLockDefaultBrowser.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkLockDefaultBrowser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
