Partial Friend Class frmRegTweakage
	Inherits System.Windows.Forms.Form
	
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmRegTweakage))
		chkHideScreensaverSettings.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkHideScreensaverSettings.ForeColor = System.Drawing.SystemColors.WindowText
		chkHideScreensaverSettings.Location = New System.Drawing.Point(16, 112)
		chkHideScreensaverSettings.Name = "chkHideScreensaverSettings"
		chkHideScreensaverSettings.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkHideScreensaverSettings.Size = New System.Drawing.Size(225, 13)
		chkHideScreensaverSettings.TabIndex = 169
		chkHideScreensaverSettings.Text = "Hide Screensaver Settings (HKCU)"
		chkDisableInternetOptionsFromToolsMenu.BackColor = System.Drawing.Color.Transparent
		chkDisableInternetOptionsFromToolsMenu.Cursor = System.Windows.Forms.Cursors.Default
		chkDisableInternetOptionsFromToolsMenu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkDisableInternetOptionsFromToolsMenu.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkDisableInternetOptionsFromToolsMenu.ForeColor = System.Drawing.SystemColors.WindowText
		chkDisableInternetOptionsFromToolsMenu.Location = New System.Drawing.Point(16, 96)
		chkDisableInternetOptionsFromToolsMenu.Name = "chkDisableInternetOptionsFromToolsMenu"
		chkDisableInternetOptionsFromToolsMenu.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkDisableInternetOptionsFromToolsMenu.Size = New System.Drawing.Size(288, 13)
		chkDisableInternetOptionsFromToolsMenu.TabIndex = 168
		chkDisableInternetOptionsFromToolsMenu.Text = "Disable 'Internet Options' From Tools Menu (HKCU)"
		chkDisableFolderOptions.BackColor = System.Drawing.Color.Transparent
		chkDisableFolderOptions.Cursor = System.Windows.Forms.Cursors.Default
		chkDisableFolderOptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkDisableFolderOptions.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkDisableFolderOptions.ForeColor = System.Drawing.SystemColors.WindowText
		chkDisableFolderOptions.Location = New System.Drawing.Point(16, 80)
		chkDisableFolderOptions.Name = "chkDisableFolderOptions"
		chkDisableFolderOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkDisableFolderOptions.Size = New System.Drawing.Size(272, 13)
		chkDisableFolderOptions.TabIndex = 167
		chkDisableFolderOptions.Text = "Disable 'Folder Options' From Tools Menu (HKCU)"
		chkDisableAllAccessToControlPanel.BackColor = System.Drawing.Color.Transparent
		chkDisableAllAccessToControlPanel.Cursor = System.Windows.Forms.Cursors.Default
		chkDisableAllAccessToControlPanel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkDisableAllAccessToControlPanel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkDisableAllAccessToControlPanel.ForeColor = System.Drawing.SystemColors.WindowText
		chkDisableAllAccessToControlPanel.Location = New System.Drawing.Point(16, 64)
		chkDisableAllAccessToControlPanel.Name = "chkDisableAllAccessToControlPanel"
		chkDisableAllAccessToControlPanel.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkDisableAllAccessToControlPanel.Size = New System.Drawing.Size(328, 13)
		chkDisableAllAccessToControlPanel.TabIndex = 166
		chkDisableAllAccessToControlPanel.Text = "Disable All Access To Control Panel (All Modules) (HKLM)"
		chkDisableRightClick.BackColor = System.Drawing.Color.Transparent
		chkDisableRightClick.Cursor = System.Windows.Forms.Cursors.Default
		chkDisableRightClick.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkDisableRightClick.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkDisableRightClick.ForeColor = System.Drawing.SystemColors.WindowText
		chkDisableRightClick.Location = New System.Drawing.Point(16, 48)
		chkDisableRightClick.Name = "chkDisableRightClick"
		chkDisableRightClick.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkDisableRightClick.Size = New System.Drawing.Size(200, 13)
		chkDisableRightClick.TabIndex = 165
		chkDisableRightClick.Text = "Disable Right-Click (HKLM)"
		imgSecurityUnCheckAll.Cursor = System.Windows.Forms.Cursors.Default
		imgSecurityUnCheckAll.Image = CType(resources.GetObject("imgSecurityUnCheckAll.Image"), System.Drawing.Image)
		imgSecurityUnCheckAll.Location = New System.Drawing.Point(416, 32)
		imgSecurityUnCheckAll.Name = "imgSecurityUnCheckAll"
		imgSecurityUnCheckAll.Size = New System.Drawing.Size(78, 15)
		imgSecurityUnCheckAll.TabIndex = 193
		imgSecurityUnCheckAll.TabStop = False
		imgSecurityCheckAll.Cursor = System.Windows.Forms.Cursors.Default
		imgSecurityCheckAll.Image = CType(resources.GetObject("imgSecurityCheckAll.Image"), System.Drawing.Image)
		imgSecurityCheckAll.Location = New System.Drawing.Point(416, 16)
		imgSecurityCheckAll.Name = "imgSecurityCheckAll"
		imgSecurityCheckAll.Size = New System.Drawing.Size(78, 15)
		imgSecurityCheckAll.TabIndex = 194
		imgSecurityCheckAll.TabStop = False
		imgSecurityCheckHKCU.Cursor = System.Windows.Forms.Cursors.Default
		imgSecurityCheckHKCU.Image = CType(resources.GetObject("imgSecurityCheckHKCU.Image"), System.Drawing.Image)
		imgSecurityCheckHKCU.Location = New System.Drawing.Point(416, 64)
		imgSecurityCheckHKCU.Name = "imgSecurityCheckHKCU"
		imgSecurityCheckHKCU.Size = New System.Drawing.Size(78, 15)
		imgSecurityCheckHKCU.TabIndex = 213
		imgSecurityCheckHKCU.TabStop = False
		imgSecurityCheckHKLM.Cursor = System.Windows.Forms.Cursors.Default
		imgSecurityCheckHKLM.Image = CType(resources.GetObject("imgSecurityCheckHKLM.Image"), System.Drawing.Image)
		imgSecurityCheckHKLM.Location = New System.Drawing.Point(416, 48)
		imgSecurityCheckHKLM.Name = "imgSecurityCheckHKLM"
		imgSecurityCheckHKLM.Size = New System.Drawing.Size(78, 15)
		imgSecurityCheckHKLM.TabIndex = 212
		imgSecurityCheckHKLM.TabStop = False
		frmMultimedia.BackColor = System.Drawing.Color.Transparent
		frmMultimedia.Controls.Add(txtWMPWindowTitle)
		frmMultimedia.Controls.Add(chkChangeTheWMPWindowTitle)
		frmMultimedia.Controls.Add(chkEnableCategorisedHeaderInCompileTweaksMultimedia)
		frmMultimedia.Controls.Add(chkShowVolumeIconInTheTaskTray)
		frmMultimedia.Controls.Add(chkDisableMediaPlayerRightClickOptions)
		frmMultimedia.Controls.Add(chkSpeedUpAccessToAVIMediaFiles)
		frmMultimedia.Controls.Add(chkDisablePreviewOfMovieFileFormats)
		frmMultimedia.Controls.Add(chkEnableMP3EncodingFromRightClickWhileBrowsing)
		frmMultimedia.Controls.Add(chkEnableDVDSupportInWMP)
		frmMultimedia.Controls.Add(chkDisableCodecDownloadsInWMP)
		frmMultimedia.Controls.Add(chkMediaPlayerEULAAutoaccept)
		frmMultimedia.Controls.Add(imgMultimediaUnCheckAll)
		frmMultimedia.Controls.Add(imgMultimediaCheckAll)
		frmMultimedia.Controls.Add(imgMultimediaCheckHKLM)
		frmMultimedia.Controls.Add(imgMultimediaCheckHKCR)
		frmMultimedia.Controls.Add(imgMultimediaCheckHKCU)
		frmMultimedia.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		frmMultimedia.ForeColor = System.Drawing.SystemColors.WindowText
		frmMultimedia.Location = New System.Drawing.Point(8, 143)
		frmMultimedia.Name = "frmMultimedia"
		frmMultimedia.RightToLeft = System.Windows.Forms.RightToLeft.No
		frmMultimedia.Size = New System.Drawing.Size(505, 441)
		frmMultimedia.TabIndex = 35
		frmMultimedia.TabStop = False
		frmMultimedia.Text = "Multimedia"
		txtWMPWindowTitle.BackColor = System.Drawing.Color.White
		txtWMPWindowTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		txtWMPWindowTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		txtWMPWindowTitle.Location = New System.Drawing.Point(32, 192)
		txtWMPWindowTitle.Name = "txtWMPWindowTitle"
		txtWMPWindowTitle.Size = New System.Drawing.Size(273, 20)
		txtWMPWindowTitle.TabIndex = 219
		txtWMPWindowTitle.Text = "Windows Media Player"
		chkChangeTheWMPWindowTitle.BackColor = System.Drawing.Color.Transparent
		chkChangeTheWMPWindowTitle.Cursor = System.Windows.Forms.Cursors.Default
		chkChangeTheWMPWindowTitle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkChangeTheWMPWindowTitle.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkChangeTheWMPWindowTitle.ForeColor = System.Drawing.SystemColors.WindowText
		chkChangeTheWMPWindowTitle.Location = New System.Drawing.Point(16, 176)
		chkChangeTheWMPWindowTitle.Name = "chkChangeTheWMPWindowTitle"
		chkChangeTheWMPWindowTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkChangeTheWMPWindowTitle.Size = New System.Drawing.Size(304, 13)
		chkChangeTheWMPWindowTitle.TabIndex = 218
		chkChangeTheWMPWindowTitle.Text = "Change The WMP Window Title (Enter Below) (HKCU)"
		chkEnableCategorisedHeaderInCompileTweaksMultimedia.BackColor = System.Drawing.Color.Transparent
		chkEnableCategorisedHeaderInCompileTweaksMultimedia.Cursor = System.Windows.Forms.Cursors.Default
		chkEnableCategorisedHeaderInCompileTweaksMultimedia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkEnableCategorisedHeaderInCompileTweaksMultimedia.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkEnableCategorisedHeaderInCompileTweaksMultimedia.ForeColor = System.Drawing.SystemColors.WindowText
		chkEnableCategorisedHeaderInCompileTweaksMultimedia.Location = New System.Drawing.Point(16, 24)
		chkEnableCategorisedHeaderInCompileTweaksMultimedia.Name = "chkEnableCategorisedHeaderInCompileTweaksMultimedia"
		chkEnableCategorisedHeaderInCompileTweaksMultimedia.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkEnableCategorisedHeaderInCompileTweaksMultimedia.Size = New System.Drawing.Size(192, 13)
		chkEnableCategorisedHeaderInCompileTweaksMultimedia.TabIndex = 193
		chkEnableCategorisedHeaderInCompileTweaksMultimedia.Text = "Enable Categorised Header In File"
		chkShowVolumeIconInTheTaskTray.BackColor = System.Drawing.Color.Transparent
		chkShowVolumeIconInTheTaskTray.Cursor = System.Windows.Forms.Cursors.Default
		chkShowVolumeIconInTheTaskTray.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkShowVolumeIconInTheTaskTray.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkShowVolumeIconInTheTaskTray.ForeColor = System.Drawing.SystemColors.WindowText
		chkShowVolumeIconInTheTaskTray.Location = New System.Drawing.Point(16, 160)
		chkShowVolumeIconInTheTaskTray.Name = "chkShowVolumeIconInTheTaskTray"
		chkShowVolumeIconInTheTaskTray.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkShowVolumeIconInTheTaskTray.Size = New System.Drawing.Size(248, 13)
		chkShowVolumeIconInTheTaskTray.TabIndex = 44
		chkShowVolumeIconInTheTaskTray.Text = "Show Volume Icon In The Task Tray (HKCU)"
		chkDisableMediaPlayerRightClickOptions.BackColor = System.Drawing.Color.Transparent
		chkDisableMediaPlayerRightClickOptions.Cursor = System.Windows.Forms.Cursors.Default
		chkDisableMediaPlayerRightClickOptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkDisableMediaPlayerRightClickOptions.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkDisableMediaPlayerRightClickOptions.ForeColor = System.Drawing.SystemColors.WindowText
		chkDisableMediaPlayerRightClickOptions.Location = New System.Drawing.Point(16, 144)
		chkDisableMediaPlayerRightClickOptions.Name = "chkDisableMediaPlayerRightClickOptions"
		chkDisableMediaPlayerRightClickOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkDisableMediaPlayerRightClickOptions.Size = New System.Drawing.Size(320, 13)
		chkDisableMediaPlayerRightClickOptions.TabIndex = 43
		chkDisableMediaPlayerRightClickOptions.Text = "Disable WMP Right Click Options (Queue-it-up, etc.)  (HKCR)"
		chkSpeedUpAccessToAVIMediaFiles.BackColor = System.Drawing.Color.Transparent
		chkSpeedUpAccessToAVIMediaFiles.Cursor = System.Windows.Forms.Cursors.Default
		chkSpeedUpAccessToAVIMediaFiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkSpeedUpAccessToAVIMediaFiles.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkSpeedUpAccessToAVIMediaFiles.ForeColor = System.Drawing.SystemColors.WindowText
		chkSpeedUpAccessToAVIMediaFiles.Location = New System.Drawing.Point(16, 128)
		chkSpeedUpAccessToAVIMediaFiles.Name = "chkSpeedUpAccessToAVIMediaFiles"
		chkSpeedUpAccessToAVIMediaFiles.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkSpeedUpAccessToAVIMediaFiles.Size = New System.Drawing.Size(256, 13)
		chkSpeedUpAccessToAVIMediaFiles.TabIndex = 42
		chkSpeedUpAccessToAVIMediaFiles.Text = "Speed-Up Access To AVI Media Files (HKCR)"
		chkDisablePreviewOfMovieFileFormats.BackColor = System.Drawing.Color.Transparent
		chkDisablePreviewOfMovieFileFormats.Cursor = System.Windows.Forms.Cursors.Default
		chkDisablePreviewOfMovieFileFormats.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkDisablePreviewOfMovieFileFormats.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkDisablePreviewOfMovieFileFormats.ForeColor = System.Drawing.SystemColors.WindowText
		chkDisablePreviewOfMovieFileFormats.Location = New System.Drawing.Point(16, 112)
		chkDisablePreviewOfMovieFileFormats.Name = "chkDisablePreviewOfMovieFileFormats"
		chkDisablePreviewOfMovieFileFormats.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkDisablePreviewOfMovieFileFormats.Size = New System.Drawing.Size(264, 13)
		chkDisablePreviewOfMovieFileFormats.TabIndex = 41
		chkDisablePreviewOfMovieFileFormats.Text = "Disable Preview Of Movie File Formats (HKCR)"
		chkEnableMP3EncodingFromRightClickWhileBrowsing.BackColor = System.Drawing.Color.Transparent
		chkEnableMP3EncodingFromRightClickWhileBrowsing.Cursor = System.Windows.Forms.Cursors.Default
		chkEnableMP3EncodingFromRightClickWhileBrowsing.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkEnableMP3EncodingFromRightClickWhileBrowsing.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkEnableMP3EncodingFromRightClickWhileBrowsing.ForeColor = System.Drawing.SystemColors.WindowText
		chkEnableMP3EncodingFromRightClickWhileBrowsing.Location = New System.Drawing.Point(16, 96)
		chkEnableMP3EncodingFromRightClickWhileBrowsing.Name = "chkEnableMP3EncodingFromRightClickWhileBrowsing"
		chkEnableMP3EncodingFromRightClickWhileBrowsing.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkEnableMP3EncodingFromRightClickWhileBrowsing.Size = New System.Drawing.Size(344, 13)
		chkEnableMP3EncodingFromRightClickWhileBrowsing.TabIndex = 40
		chkEnableMP3EncodingFromRightClickWhileBrowsing.Text = "Enable MP3 Encoding From Right-Click While Browsing (HKLM)"
		chkEnableDVDSupportInWMP.BackColor = System.Drawing.Color.Transparent
		chkEnableDVDSupportInWMP.Cursor = System.Windows.Forms.Cursors.Default
		chkEnableDVDSupportInWMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkEnableDVDSupportInWMP.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkEnableDVDSupportInWMP.ForeColor = System.Drawing.SystemColors.WindowText
		chkEnableDVDSupportInWMP.Location = New System.Drawing.Point(16, 80)
		chkEnableDVDSupportInWMP.Name = "chkEnableDVDSupportInWMP"
		chkEnableDVDSupportInWMP.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkEnableDVDSupportInWMP.Size = New System.Drawing.Size(248, 13)
		chkEnableDVDSupportInWMP.TabIndex = 39
		chkEnableDVDSupportInWMP.Text = "Enable DVD Support In WMP (HKCU)"
		chkDisableCodecDownloadsInWMP.BackColor = System.Drawing.Color.Transparent
		chkDisableCodecDownloadsInWMP.Cursor = System.Windows.Forms.Cursors.Default
		chkDisableCodecDownloadsInWMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkDisableCodecDownloadsInWMP.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkDisableCodecDownloadsInWMP.ForeColor = System.Drawing.SystemColors.WindowText
		chkDisableCodecDownloadsInWMP.Location = New System.Drawing.Point(16, 64)
		chkDisableCodecDownloadsInWMP.Name = "chkDisableCodecDownloadsInWMP"
		chkDisableCodecDownloadsInWMP.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkDisableCodecDownloadsInWMP.Size = New System.Drawing.Size(272, 13)
		chkDisableCodecDownloadsInWMP.TabIndex = 38
		chkDisableCodecDownloadsInWMP.Text = "Disable Codec Downloads In WMP (HKLM)"
		chkMediaPlayerEULAAutoaccept.BackColor = System.Drawing.Color.Transparent
		chkMediaPlayerEULAAutoaccept.Cursor = System.Windows.Forms.Cursors.Default
		chkMediaPlayerEULAAutoaccept.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkMediaPlayerEULAAutoaccept.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkMediaPlayerEULAAutoaccept.ForeColor = System.Drawing.SystemColors.WindowText
		chkMediaPlayerEULAAutoaccept.Location = New System.Drawing.Point(16, 48)
		chkMediaPlayerEULAAutoaccept.Name = "chkMediaPlayerEULAAutoaccept"
		chkMediaPlayerEULAAutoaccept.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkMediaPlayerEULAAutoaccept.Size = New System.Drawing.Size(184, 13)
		chkMediaPlayerEULAAutoaccept.TabIndex = 37
		chkMediaPlayerEULAAutoaccept.Text = "WMP EULA Autoaccept (HKLM)"
		imgMultimediaUnCheckAll.Cursor = System.Windows.Forms.Cursors.Default
		imgMultimediaUnCheckAll.Image = CType(resources.GetObject("imgMultimediaUnCheckAll.Image"), System.Drawing.Image)
		imgMultimediaUnCheckAll.Location = New System.Drawing.Point(416, 32)
		imgMultimediaUnCheckAll.Name = "imgMultimediaUnCheckAll"
		imgMultimediaUnCheckAll.Size = New System.Drawing.Size(78, 15)
		imgMultimediaUnCheckAll.TabIndex = 194
		imgMultimediaUnCheckAll.TabStop = False
		imgMultimediaCheckAll.Cursor = System.Windows.Forms.Cursors.Default
		imgMultimediaCheckAll.Image = CType(resources.GetObject("imgMultimediaCheckAll.Image"), System.Drawing.Image)
		imgMultimediaCheckAll.Location = New System.Drawing.Point(416, 16)
		imgMultimediaCheckAll.Name = "imgMultimediaCheckAll"
		imgMultimediaCheckAll.Size = New System.Drawing.Size(78, 15)
		imgMultimediaCheckAll.TabIndex = 195
		imgMultimediaCheckAll.TabStop = False
		imgMultimediaCheckHKLM.Cursor = System.Windows.Forms.Cursors.Default
		imgMultimediaCheckHKLM.Image = CType(resources.GetObject("imgMultimediaCheckHKLM.Image"), System.Drawing.Image)
		imgMultimediaCheckHKLM.Location = New System.Drawing.Point(416, 48)
		imgMultimediaCheckHKLM.Name = "imgMultimediaCheckHKLM"
		imgMultimediaCheckHKLM.Size = New System.Drawing.Size(78, 15)
		imgMultimediaCheckHKLM.TabIndex = 215
		imgMultimediaCheckHKLM.TabStop = False
		imgMultimediaCheckHKCR.Cursor = System.Windows.Forms.Cursors.Default
		imgMultimediaCheckHKCR.Image = CType(resources.GetObject("imgMultimediaCheckHKCR.Image"), System.Drawing.Image)
		imgMultimediaCheckHKCR.Location = New System.Drawing.Point(416, 80)
		imgMultimediaCheckHKCR.Name = "imgMultimediaCheckHKCR"
		imgMultimediaCheckHKCR.Size = New System.Drawing.Size(78, 15)
		imgMultimediaCheckHKCR.TabIndex = 217
		imgMultimediaCheckHKCR.TabStop = False
		imgMultimediaCheckHKCU.Cursor = System.Windows.Forms.Cursors.Default
		imgMultimediaCheckHKCU.Image = CType(resources.GetObject("imgMultimediaCheckHKCU.Image"), System.Drawing.Image)
		imgMultimediaCheckHKCU.Location = New System.Drawing.Point(416, 64)
		imgMultimediaCheckHKCU.Name = "imgMultimediaCheckHKCU"
		imgMultimediaCheckHKCU.Size = New System.Drawing.Size(78, 15)
		imgMultimediaCheckHKCU.TabIndex = 216
		imgMultimediaCheckHKCU.TabStop = False
		frmNetworking.BackColor = System.Drawing.Color.Transparent
		frmNetworking.Controls.Add(chkEnableCategorisedHeaderInCompileTweaksNetworking)
		frmNetworking.Controls.Add(chkRemoveSharedDocumentsFromMyComputer)
		frmNetworking.Controls.Add(chkMountNetDrivesFirst)
		frmNetworking.Controls.Add(chkSpeedUpBrowsingRemoteComputers)
		frmNetworking.Controls.Add(chkIncreaseRemoteProcedureCallRPCPacketSize)
		frmNetworking.Controls.Add(chkIncreaseNetworkThroughput)
		frmNetworking.Controls.Add(chkShowLanErrors)
		frmNetworking.Controls.Add(chkDisableQualityOfServiceQoS)
		frmNetworking.Controls.Add(chkEnableFasterWebPageLoading)
		frmNetworking.Controls.Add(chkMaximizeNumberOfSimultaneousConnections)
		frmNetworking.Controls.Add(chkStoreMoreDNSEntries)
		frmNetworking.Controls.Add(chkRemoveSignUpWithPassportWizard)
		frmNetworking.Controls.Add(imgNetworkingUnCheckAll)
		frmNetworking.Controls.Add(imgNetworkingCheckAll)
		frmNetworking.Controls.Add(imgNetworkingCheckHKLM)
		frmNetworking.Controls.Add(imgNetworkingCheckHKCU)
		frmNetworking.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		frmNetworking.ForeColor = System.Drawing.SystemColors.WindowText
		frmNetworking.Location = New System.Drawing.Point(8, 143)
		frmNetworking.Name = "frmNetworking"
		frmNetworking.RightToLeft = System.Windows.Forms.RightToLeft.No
		frmNetworking.Size = New System.Drawing.Size(505, 441)
		frmNetworking.TabIndex = 34
		frmNetworking.TabStop = False
		frmNetworking.Text = "Networking"
		chkEnableCategorisedHeaderInCompileTweaksNetworking.BackColor = System.Drawing.Color.Transparent
		chkEnableCategorisedHeaderInCompileTweaksNetworking.Cursor = System.Windows.Forms.Cursors.Default
		chkEnableCategorisedHeaderInCompileTweaksNetworking.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkEnableCategorisedHeaderInCompileTweaksNetworking.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkEnableCategorisedHeaderInCompileTweaksNetworking.ForeColor = System.Drawing.SystemColors.WindowText
		chkEnableCategorisedHeaderInCompileTweaksNetworking.Location = New System.Drawing.Point(16, 24)
		chkEnableCategorisedHeaderInCompileTweaksNetworking.Name = "chkEnableCategorisedHeaderInCompileTweaksNetworking"
		chkEnableCategorisedHeaderInCompileTweaksNetworking.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkEnableCategorisedHeaderInCompileTweaksNetworking.Size = New System.Drawing.Size(265, 13)
		chkEnableCategorisedHeaderInCompileTweaksNetworking.TabIndex = 194
		chkEnableCategorisedHeaderInCompileTweaksNetworking.Text = "Enable Categorised Header In File"
		chkRemoveSharedDocumentsFromMyComputer.BackColor = System.Drawing.Color.Transparent
		chkRemoveSharedDocumentsFromMyComputer.Cursor = System.Windows.Forms.Cursors.Default
		chkRemoveSharedDocumentsFromMyComputer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkRemoveSharedDocumentsFromMyComputer.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkRemoveSharedDocumentsFromMyComputer.ForeColor = System.Drawing.SystemColors.WindowText
		chkRemoveSharedDocumentsFromMyComputer.Location = New System.Drawing.Point(16, 208)
		chkRemoveSharedDocumentsFromMyComputer.Name = "chkRemoveSharedDocumentsFromMyComputer"
		chkRemoveSharedDocumentsFromMyComputer.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkRemoveSharedDocumentsFromMyComputer.Size = New System.Drawing.Size(312, 13)
		chkRemoveSharedDocumentsFromMyComputer.TabIndex = 86
		chkRemoveSharedDocumentsFromMyComputer.Text = "Remove Shared Documents From MY Computer (HKLM)"
		chkMountNetDrivesFirst.BackColor = System.Drawing.Color.Transparent
		chkMountNetDrivesFirst.Cursor = System.Windows.Forms.Cursors.Default
		chkMountNetDrivesFirst.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkMountNetDrivesFirst.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkMountNetDrivesFirst.ForeColor = System.Drawing.SystemColors.WindowText
		chkMountNetDrivesFirst.Location = New System.Drawing.Point(16, 192)
		chkMountNetDrivesFirst.Name = "chkMountNetDrivesFirst"
		chkMountNetDrivesFirst.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkMountNetDrivesFirst.Size = New System.Drawing.Size(184, 13)
		chkMountNetDrivesFirst.TabIndex = 56
		chkMountNetDrivesFirst.Text = "Mount Net-Drives First (HKLM)"
		chkSpeedUpBrowsingRemoteComputers.BackColor = System.Drawing.Color.Transparent
		chkSpeedUpBrowsingRemoteComputers.Cursor = System.Windows.Forms.Cursors.Default
		chkSpeedUpBrowsingRemoteComputers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkSpeedUpBrowsingRemoteComputers.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkSpeedUpBrowsingRemoteComputers.ForeColor = System.Drawing.SystemColors.WindowText
		chkSpeedUpBrowsingRemoteComputers.Location = New System.Drawing.Point(16, 176)
		chkSpeedUpBrowsingRemoteComputers.Name = "chkSpeedUpBrowsingRemoteComputers"
		chkSpeedUpBrowsingRemoteComputers.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkSpeedUpBrowsingRemoteComputers.Size = New System.Drawing.Size(344, 13)
		chkSpeedUpBrowsingRemoteComputers.TabIndex = 55
		chkSpeedUpBrowsingRemoteComputers.Text = "Speed Up Browsing Remote Computers (Your Network) (HKLM)"
		chkIncreaseRemoteProcedureCallRPCPacketSize.BackColor = System.Drawing.Color.Transparent
		chkIncreaseRemoteProcedureCallRPCPacketSize.Cursor = System.Windows.Forms.Cursors.Default
		chkIncreaseRemoteProcedureCallRPCPacketSize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkIncreaseRemoteProcedureCallRPCPacketSize.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkIncreaseRemoteProcedureCallRPCPacketSize.ForeColor = System.Drawing.SystemColors.WindowText
		chkIncreaseRemoteProcedureCallRPCPacketSize.Location = New System.Drawing.Point(16, 160)
		chkIncreaseRemoteProcedureCallRPCPacketSize.Name = "chkIncreaseRemoteProcedureCallRPCPacketSize"
		chkIncreaseRemoteProcedureCallRPCPacketSize.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkIncreaseRemoteProcedureCallRPCPacketSize.Size = New System.Drawing.Size(328, 13)
		chkIncreaseRemoteProcedureCallRPCPacketSize.TabIndex = 54
		chkIncreaseRemoteProcedureCallRPCPacketSize.Text = "Increase Remote Procedure Call (RPC) Packet Size (HKLM)"
		chkIncreaseNetworkThroughput.BackColor = System.Drawing.Color.Transparent
		chkIncreaseNetworkThroughput.Cursor = System.Windows.Forms.Cursors.Default
		chkIncreaseNetworkThroughput.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkIncreaseNetworkThroughput.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkIncreaseNetworkThroughput.ForeColor = System.Drawing.SystemColors.WindowText
		chkIncreaseNetworkThroughput.Location = New System.Drawing.Point(16, 144)
		chkIncreaseNetworkThroughput.Name = "chkIncreaseNetworkThroughput"
		chkIncreaseNetworkThroughput.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkIncreaseNetworkThroughput.Size = New System.Drawing.Size(216, 13)
		chkIncreaseNetworkThroughput.TabIndex = 52
		chkIncreaseNetworkThroughput.Text = "Increase Network Throughput (HKLM)"
		chkShowLanErrors.BackColor = System.Drawing.Color.Transparent
		chkShowLanErrors.Cursor = System.Windows.Forms.Cursors.Default
		chkShowLanErrors.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkShowLanErrors.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkShowLanErrors.ForeColor = System.Drawing.SystemColors.WindowText
		chkShowLanErrors.Location = New System.Drawing.Point(16, 128)
		chkShowLanErrors.Name = "chkShowLanErrors"
		chkShowLanErrors.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkShowLanErrors.Size = New System.Drawing.Size(152, 13)
		chkShowLanErrors.TabIndex = 51
		chkShowLanErrors.Text = "Show Lan Errors (HKLM)"
		chkDisableQualityOfServiceQoS.BackColor = System.Drawing.Color.Transparent
		chkDisableQualityOfServiceQoS.Cursor = System.Windows.Forms.Cursors.Default
		chkDisableQualityOfServiceQoS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkDisableQualityOfServiceQoS.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkDisableQualityOfServiceQoS.ForeColor = System.Drawing.SystemColors.WindowText
		chkDisableQualityOfServiceQoS.Location = New System.Drawing.Point(16, 112)
		chkDisableQualityOfServiceQoS.Name = "chkDisableQualityOfServiceQoS"
		chkDisableQualityOfServiceQoS.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkDisableQualityOfServiceQoS.Size = New System.Drawing.Size(240, 13)
		chkDisableQualityOfServiceQoS.TabIndex = 50
		chkDisableQualityOfServiceQoS.Text = "Disable Quality Of Service (QoS) (HKLM)"
		chkEnableFasterWebPageLoading.BackColor = System.Drawing.Color.Transparent
		chkEnableFasterWebPageLoading.Cursor = System.Windows.Forms.Cursors.Default
		chkEnableFasterWebPageLoading.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkEnableFasterWebPageLoading.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkEnableFasterWebPageLoading.ForeColor = System.Drawing.SystemColors.WindowText
		chkEnableFasterWebPageLoading.Location = New System.Drawing.Point(16, 96)
		chkEnableFasterWebPageLoading.Name = "chkEnableFasterWebPageLoading"
		chkEnableFasterWebPageLoading.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkEnableFasterWebPageLoading.Size = New System.Drawing.Size(248, 13)
		chkEnableFasterWebPageLoading.TabIndex = 49
		chkEnableFasterWebPageLoading.Text = "Enable Faster Web Page Loading (HKLM)"
		chkMaximizeNumberOfSimultaneousConnections.BackColor = System.Drawing.Color.Transparent
		chkMaximizeNumberOfSimultaneousConnections.Cursor = System.Windows.Forms.Cursors.Default
		chkMaximizeNumberOfSimultaneousConnections.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkMaximizeNumberOfSimultaneousConnections.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkMaximizeNumberOfSimultaneousConnections.ForeColor = System.Drawing.SystemColors.WindowText
		chkMaximizeNumberOfSimultaneousConnections.Location = New System.Drawing.Point(16, 80)
		chkMaximizeNumberOfSimultaneousConnections.Name = "chkMaximizeNumberOfSimultaneousConnections"
		chkMaximizeNumberOfSimultaneousConnections.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkMaximizeNumberOfSimultaneousConnections.Size = New System.Drawing.Size(312, 13)
		chkMaximizeNumberOfSimultaneousConnections.TabIndex = 48
		chkMaximizeNumberOfSimultaneousConnections.Text = "Maximize Number Of Simultaneous Connections (HKCU)"
		chkStoreMoreDNSEntries.BackColor = System.Drawing.Color.Transparent
		chkStoreMoreDNSEntries.Cursor = System.Windows.Forms.Cursors.Default
		chkStoreMoreDNSEntries.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkStoreMoreDNSEntries.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkStoreMoreDNSEntries.ForeColor = System.Drawing.SystemColors.WindowText
		chkStoreMoreDNSEntries.Location = New System.Drawing.Point(16, 64)
		chkStoreMoreDNSEntries.Name = "chkStoreMoreDNSEntries"
		chkStoreMoreDNSEntries.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkStoreMoreDNSEntries.Size = New System.Drawing.Size(192, 13)
		chkStoreMoreDNSEntries.TabIndex = 47
		chkStoreMoreDNSEntries.Text = "Store More DNS Entries (HKLM)"
		chkRemoveSignUpWithPassportWizard.BackColor = System.Drawing.Color.Transparent
		chkRemoveSignUpWithPassportWizard.Cursor = System.Windows.Forms.Cursors.Default
		chkRemoveSignUpWithPassportWizard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		chkRemoveSignUpWithPassportWizard.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkRemoveSignUpWithPassportWizard.ForeColor = System.Drawing.SystemColors.WindowText
		chkRemoveSignUpWithPassportWizard.Location = New System.Drawing.Point(16, 48)
		chkRemoveSignUpWithPassportWizard.Name = "chkRemoveSignUpWithPassportWizard"
		chkRemoveSignUpWithPassportWizard.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkRemoveSignUpWithPassportWizard.Size = New System.Drawing.Size(272, 13)
		chkRemoveSignUpWithPassportWizard.TabIndex = 45
		chkRemoveSignUpWithPassportWizard.Text = "Remove Sign Up With Passport Wizard (HKCU)"
		imgNetworkingUnCheckAll.Cursor = System.Windows.Forms.Cursors.Default
		imgNetworkingUnCheckAll.Image = CType(resources.GetObject("imgNetworkingUnCheckAll.Image"), System.Drawing.Image)
		imgNetworkingUnCheckAll.Location = New System.Drawing.Point(416, 32)
		imgNetworkingUnCheckAll.Name = "imgNetworkingUnCheckAll"
		imgNetworkingUnCheckAll.Size = New System.Drawing.Size(78, 15)
		imgNetworkingUnCheckAll.TabIndex = 195
		imgNetworkingUnCheckAll.TabStop = False
		imgNetworkingCheckAll.Cursor = System.Windows.Forms.Cursors.Default
		imgNetworkingCheckAll.Image = CType(resources.GetObject("imgNetworkingCheckAll.Image"), System.Drawing.Image)
		imgNetworkingCheckAll.Location = New System.Drawing.Point(416, 16)
		imgNetworkingCheckAll.Name = "imgNetworkingCheckAll"
		imgNetworkingCheckAll.Size = New System.Drawing.Size(78, 15)
		imgNetworkingCheckAll.TabIndex = 196
		imgNetworkingCheckAll.TabStop = False
		imgNetworkingCheckHKLM.Cursor = System.Windows.Forms.Cursors.Default
		imgNetworkingCheckHKLM.Image = CType(resources.GetObject("imgNetworkingCheckHKLM.Image"), System.Drawing.Image)
		imgNetworkingCheckHKLM.Location = New System.Drawing.Point(416, 48)
		imgNetworkingCheckHKLM.Name = "imgNetworkingCheckHKLM"
		imgNetworkingCheckHKLM.Size = New System.Drawing.Size(78, 15)
		imgNetworkingCheckHKLM.TabIndex = 233
		imgNetworkingCheckHKLM.TabStop = False
		imgNetworkingCheckHKCU.Cursor = System.Windows.Forms.Cursors.Default
		imgNetworkingCheckHKCU.Image = CType(resources.GetObject("imgNetworkingCheckHKCU.Image"), System.Drawing.Image)
		imgNetworkingCheckHKCU.Location = New System.Drawing.Point(416, 64)
		imgNetworkingCheckHKCU.Name = "imgNetworkingCheckHKCU"
		imgNetworkingCheckHKCU.Size = New System.Drawing.Size(78, 15)
		imgNetworkingCheckHKCU.TabIndex = 234
		imgNetworkingCheckHKCU.TabStop = False
		frmStartupShutdown.BackColor = System.Drawing.Color.Transparent
		frmStartupShutdown.Controls.Add(Label4)
		frmStartupShutdown.Controls.Add(Label3)
		frmStartupShutdown.Controls.Add(chkDisableAnyDVDFromStartup)
		frmStartupShutdown.Controls.Add(imgStartUpShutdownCheckHKLM)
		frmStartupShutdown.Controls.Add(imgStartUpShutdownCheckHKCU)
		frmStartupShutdown.Controls.Add(chkEnableCategorisedHeaderInCompileTweaksStartupShutdown)
		frmStartupShutdown.Controls.Add(chkPowerComputerOffAfterShutdown)
		frmStartupShutdown.Controls.Add(chkDisableMSNFromStartup)
		frmStartupShutdown.Controls.Add(chkDisableNeroCheckFromStartup)
		frmStartupShutdown.Controls.Add(chkDisableHibernation)
	End Sub
End Class
