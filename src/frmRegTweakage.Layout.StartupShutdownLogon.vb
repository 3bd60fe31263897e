Option Strict Off
Option Explicit On
Partial Friend Class frmRegTweakage
	Inherits System.Windows.Forms.Form
	
	'UPGRADE_NOTE: Do not modify the contents of this method. Refer to 'Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="35D960B5-D113-48A6-9A74-3733E53F35DD"'
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmRegTweakage))
        Me.frmStartupShutdown.Controls.Add(Me.chkClearThePageFileAtSystemShutdown)
        Me.frmStartupShutdown.Controls.Add(Me.chkDisableGroupPolicyDuplication)
        Me.frmStartupShutdown.Controls.Add(Me.chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary)
        Me.frmStartupShutdown.Controls.Add(Me.chkPrefetcherTweak)
        Me.frmStartupShutdown.Controls.Add(Me.chkDisableAutomaticRestartInTheEventOfABSOD)
        Me.frmStartupShutdown.Controls.Add(Me.chkSpeedUpShutdown)
        Me.frmStartupShutdown.Controls.Add(Me.chkDisableWelcomeToWindowsSplashScreen)
        Me.frmStartupShutdown.Controls.Add(Me.imgStartupShutdownUnCheckAll)
        Me.frmStartupShutdown.Controls.Add(Me.imgStartupShutdownCheckAll)
        Me.frmStartupShutdown.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmStartupShutdown.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frmStartupShutdown.Location = New System.Drawing.Point(8, 143)
        Me.frmStartupShutdown.Name = "frmStartupShutdown"
        Me.frmStartupShutdown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmStartupShutdown.Size = New System.Drawing.Size(505, 441)
        Me.frmStartupShutdown.TabIndex = 25
        Me.frmStartupShutdown.TabStop = False
        Me.frmStartupShutdown.Text = "Startup / Shutdown"
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(160, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 13)
        Me.Label4.TabIndex = 253
        Me.Label4.Text = " (Faster Booting)"
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(272, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 13)
        Me.Label3.TabIndex = 252
        Me.Label3.Text = "(Slows Shutdown)"
        Me.chkDisableAnyDVDFromStartup.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableAnyDVDFromStartup.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableAnyDVDFromStartup.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.chkDisableAnyDVDFromStartup.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableAnyDVDFromStartup.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableAnyDVDFromStartup.Location = New System.Drawing.Point(16, 240)
        Me.chkDisableAnyDVDFromStartup.Name = "chkDisableAnyDVDFromStartup"
        Me.chkDisableAnyDVDFromStartup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableAnyDVDFromStartup.Size = New System.Drawing.Size(224, 13)
        Me.chkDisableAnyDVDFromStartup.TabIndex = 238
        Me.chkDisableAnyDVDFromStartup.Text = "Disable AnyDVD From Startup (HKLM)"
        Me.imgStartUpShutdownCheckHKLM.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgStartUpShutdownCheckHKLM.Image = CType(resources.GetObject("imgStartUpShutdownCheckHKLM.Image"), System.Drawing.Image)
        Me.imgStartUpShutdownCheckHKLM.Location = New System.Drawing.Point(416, 48)
        Me.imgStartUpShutdownCheckHKLM.Name = "imgStartUpShutdownCheckHKLM"
        Me.imgStartUpShutdownCheckHKLM.Size = New System.Drawing.Size(78, 15)
        Me.imgStartUpShutdownCheckHKLM.TabIndex = 236
        Me.imgStartUpShutdownCheckHKLM.TabStop = False
        Me.imgStartUpShutdownCheckHKCU.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgStartUpShutdownCheckHKCU.Image = CType(resources.GetObject("imgStartUpShutdownCheckHKCU.Image"), System.Drawing.Image)
        Me.imgStartUpShutdownCheckHKCU.Location = New System.Drawing.Point(416, 64)
        Me.imgStartUpShutdownCheckHKCU.Name = "imgStartUpShutdownCheckHKCU"
        Me.imgStartUpShutdownCheckHKCU.Size = New System.Drawing.Size(78, 15)
        Me.imgStartUpShutdownCheckHKCU.TabIndex = 237
        Me.imgStartUpShutdownCheckHKCU.TabStop = False
        Me.chkEnableCategorisedHeaderInCompileTweaksStartupShutdown.BackColor = System.Drawing.Color.Transparent
        Me.chkEnableCategorisedHeaderInCompileTweaksStartupShutdown.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkEnableCategorisedHeaderInCompileTweaksStartupShutdown.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.chkEnableCategorisedHeaderInCompileTweaksStartupShutdown.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableCategorisedHeaderInCompileTweaksStartupShutdown.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkEnableCategorisedHeaderInCompileTweaksStartupShutdown.Location = New System.Drawing.Point(16, 24)
        Me.chkEnableCategorisedHeaderInCompileTweaksStartupShutdown.Name = "chkEnableCategorisedHeaderInCompileTweaksStartupShutdown"
        Me.chkEnableCategorisedHeaderInCompileTweaksStartupShutdown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkEnableCategorisedHeaderInCompileTweaksStartupShutdown.Size = New System.Drawing.Size(200, 13)
        Me.chkEnableCategorisedHeaderInCompileTweaksStartupShutdown.TabIndex = 195
        Me.chkEnableCategorisedHeaderInCompileTweaksStartupShutdown.Text = "Enable Categorised Header In File"
        Me.chkPowerComputerOffAfterShutdown.BackColor = System.Drawing.Color.Transparent
        Me.chkPowerComputerOffAfterShutdown.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPowerComputerOffAfterShutdown.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.chkPowerComputerOffAfterShutdown.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPowerComputerOffAfterShutdown.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkPowerComputerOffAfterShutdown.Location = New System.Drawing.Point(16, 176)
        Me.chkPowerComputerOffAfterShutdown.Name = "chkPowerComputerOffAfterShutdown"
        Me.chkPowerComputerOffAfterShutdown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPowerComputerOffAfterShutdown.Size = New System.Drawing.Size(256, 13)
        Me.chkPowerComputerOffAfterShutdown.TabIndex = 119
        Me.chkPowerComputerOffAfterShutdown.Text = "Power Computer Off After Shutdown (HKLM)"
        Me.chkDisableMSNFromStartup.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableMSNFromStartup.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableMSNFromStartup.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.chkDisableMSNFromStartup.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableMSNFromStartup.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableMSNFromStartup.Location = New System.Drawing.Point(16, 224)
        Me.chkDisableMSNFromStartup.Name = "chkDisableMSNFromStartup"
        Me.chkDisableMSNFromStartup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableMSNFromStartup.Size = New System.Drawing.Size(256, 13)
        Me.chkDisableMSNFromStartup.TabIndex = 71
        Me.chkDisableMSNFromStartup.Text = "Disable MSN Messenger From Startup (HKCU)"
        Me.chkDisableNeroCheckFromStartup.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableNeroCheckFromStartup.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableNeroCheckFromStartup.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.chkDisableNeroCheckFromStartup.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableNeroCheckFromStartup.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableNeroCheckFromStartup.Location = New System.Drawing.Point(16, 208)
        Me.chkDisableNeroCheckFromStartup.Name = "chkDisableNeroCheckFromStartup"
        Me.chkDisableNeroCheckFromStartup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableNeroCheckFromStartup.Size = New System.Drawing.Size(240, 13)
        Me.chkDisableNeroCheckFromStartup.TabIndex = 70
        Me.chkDisableNeroCheckFromStartup.Text = "Disable NeroCheck From Startup (HKLM)"
        Me.chkDisableHibernation.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableHibernation.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableHibernation.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.chkDisableHibernation.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableHibernation.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableHibernation.Location = New System.Drawing.Point(16, 160)
        Me.chkDisableHibernation.Name = "chkDisableHibernation"
        Me.chkDisableHibernation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableHibernation.Size = New System.Drawing.Size(168, 13)
        Me.chkDisableHibernation.TabIndex = 33
        Me.chkDisableHibernation.Text = "Disable Hibernation (HKLM)"
        Me.chkClearThePageFileAtSystemShutdown.BackColor = System.Drawing.Color.Transparent
        Me.chkClearThePageFileAtSystemShutdown.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkClearThePageFileAtSystemShutdown.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.chkClearThePageFileAtSystemShutdown.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkClearThePageFileAtSystemShutdown.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkClearThePageFileAtSystemShutdown.Location = New System.Drawing.Point(16, 144)
        Me.chkClearThePageFileAtSystemShutdown.Name = "chkClearThePageFileAtSystemShutdown"
        Me.chkClearThePageFileAtSystemShutdown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkClearThePageFileAtSystemShutdown.Size = New System.Drawing.Size(272, 13)
        Me.chkClearThePageFileAtSystemShutdown.TabIndex = 32
        Me.chkClearThePageFileAtSystemShutdown.Text = "Clear The Page File At System Shutdown (HKLM)"
        Me.chkDisableGroupPolicyDuplication.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableGroupPolicyDuplication.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableGroupPolicyDuplication.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.chkDisableGroupPolicyDuplication.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableGroupPolicyDuplication.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableGroupPolicyDuplication.Location = New System.Drawing.Point(16, 128)
        Me.chkDisableGroupPolicyDuplication.Name = "chkDisableGroupPolicyDuplication"
        Me.chkDisableGroupPolicyDuplication.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableGroupPolicyDuplication.Size = New System.Drawing.Size(232, 13)
        Me.chkDisableGroupPolicyDuplication.TabIndex = 31
        Me.chkDisableGroupPolicyDuplication.Text = "Disable Group Policy Duplication (HKLM)"
        Me.chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary.BackColor = System.Drawing.Color.Transparent
        Me.chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary.Location = New System.Drawing.Point(16, 112)
        Me.chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary.Name = "chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary"
        Me.chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary.Size = New System.Drawing.Size(345, 13)
        Me.chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary.TabIndex = 30
        Me.chkMakeTheWindowsXPRegistrationWithMicrosoftUnnecessary.Text = "Make Windows XP Register With Microsoft Unnecessary (HKLM)"
        Me.chkPrefetcherTweak.BackColor = System.Drawing.Color.Transparent
        Me.chkPrefetcherTweak.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPrefetcherTweak.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.chkPrefetcherTweak.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPrefetcherTweak.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkPrefetcherTweak.Location = New System.Drawing.Point(16, 96)
        Me.chkPrefetcherTweak.Name = "chkPrefetcherTweak"
        Me.chkPrefetcherTweak.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPrefetcherTweak.Size = New System.Drawing.Size(160, 13)
        Me.chkPrefetcherTweak.TabIndex = 29
        Me.chkPrefetcherTweak.Text = "Prefetcher Tweak (HKLM)"
        Me.chkDisableAutomaticRestartInTheEventOfABSOD.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableAutomaticRestartInTheEventOfABSOD.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableAutomaticRestartInTheEventOfABSOD.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.chkDisableAutomaticRestartInTheEventOfABSOD.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableAutomaticRestartInTheEventOfABSOD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableAutomaticRestartInTheEventOfABSOD.Location = New System.Drawing.Point(16, 80)
        Me.chkDisableAutomaticRestartInTheEventOfABSOD.Name = "chkDisableAutomaticRestartInTheEventOfABSOD"
        Me.chkDisableAutomaticRestartInTheEventOfABSOD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableAutomaticRestartInTheEventOfABSOD.Size = New System.Drawing.Size(313, 13)
        Me.chkDisableAutomaticRestartInTheEventOfABSOD.TabIndex = 28
        Me.chkDisableAutomaticRestartInTheEventOfABSOD.Text = "Disable Automatic Restart In The Event Of A BSOD (HKLM)"
        Me.chkSpeedUpShutdown.BackColor = System.Drawing.Color.Transparent
        Me.chkSpeedUpShutdown.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSpeedUpShutdown.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.chkSpeedUpShutdown.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSpeedUpShutdown.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkSpeedUpShutdown.Location = New System.Drawing.Point(16, 64)
        Me.chkSpeedUpShutdown.Name = "chkSpeedUpShutdown"
        Me.chkSpeedUpShutdown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSpeedUpShutdown.Size = New System.Drawing.Size(176, 13)
        Me.chkSpeedUpShutdown.TabIndex = 27
        Me.chkSpeedUpShutdown.Text = "Speed Up Shutdown (HKCU)"
        Me.chkDisableWelcomeToWindowsSplashScreen.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableWelcomeToWindowsSplashScreen.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableWelcomeToWindowsSplashScreen.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.chkDisableWelcomeToWindowsSplashScreen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableWelcomeToWindowsSplashScreen.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableWelcomeToWindowsSplashScreen.Location = New System.Drawing.Point(16, 48)
        Me.chkDisableWelcomeToWindowsSplashScreen.Name = "chkDisableWelcomeToWindowsSplashScreen"
        Me.chkDisableWelcomeToWindowsSplashScreen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableWelcomeToWindowsSplashScreen.Size = New System.Drawing.Size(305, 13)
        Me.chkDisableWelcomeToWindowsSplashScreen.TabIndex = 26
        Me.chkDisableWelcomeToWindowsSplashScreen.Text = "Disable Welcome To Windows Splash Screen (HKCU)"
        Me.imgStartupShutdownUnCheckAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgStartupShutdownUnCheckAll.Image = CType(resources.GetObject("imgStartupShutdownUnCheckAll.Image"), System.Drawing.Image)
        Me.imgStartupShutdownUnCheckAll.Location = New System.Drawing.Point(416, 32)
        Me.imgStartupShutdownUnCheckAll.Name = "imgStartupShutdownUnCheckAll"
        Me.imgStartupShutdownUnCheckAll.Size = New System.Drawing.Size(78, 15)
        Me.imgStartupShutdownUnCheckAll.TabIndex = 196
        Me.imgStartupShutdownUnCheckAll.TabStop = False
        Me.imgStartupShutdownCheckAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgStartupShutdownCheckAll.Image = CType(resources.GetObject("imgStartupShutdownCheckAll.Image"), System.Drawing.Image)
        Me.imgStartupShutdownCheckAll.Location = New System.Drawing.Point(416, 16)
        Me.imgStartupShutdownCheckAll.Name = "imgStartupShutdownCheckAll"
        Me.imgStartupShutdownCheckAll.Size = New System.Drawing.Size(78, 15)
        Me.imgStartupShutdownCheckAll.TabIndex = 197
        Me.imgStartupShutdownCheckAll.TabStop = False
        Me.frmLogon.BackColor = System.Drawing.Color.Transparent
        Me.frmLogon.Controls.Add(Me.PictureBox1)
        Me.frmLogon.Controls.Add(Me.Label5)
        Me.frmLogon.Controls.Add(Me.chkEnableCategorisedHeaderInCompileTweaksLogon)
        Me.frmLogon.Controls.Add(Me.txtSetLogonBoxBackgroundImagePath)
        Me.frmLogon.Controls.Add(Me.chkSetLogonBoxBackgroundImage)
        Me.frmLogon.Controls.Add(Me.txtSetInfoAppearAboveNamePath)
        Me.frmLogon.Controls.Add(Me.chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt)
        Me.frmLogon.Controls.Add(Me.txtCustomLogonBoxPath)
        Me.frmLogon.Controls.Add(Me.chkSetCustomLogonBox)
        Me.frmLogon.Controls.Add(Me.chkDisableUnreadMailMessageAtWelcomeScreen)
        Me.frmLogon.Controls.Add(Me.chkDisableFastUserSwitching)
        Me.frmLogon.Controls.Add(Me.txtPassword)
        Me.frmLogon.Controls.Add(Me.txtUsername)
        Me.frmLogon.Controls.Add(Me.chkAutoLogonToAccount)
        Me.frmLogon.Controls.Add(Me.chkHideWelcomeScreen)
        Me.frmLogon.Controls.Add(Me.chkShowAdministratorOnTheWelcomeScreen)
        Me.frmLogon.Controls.Add(Me.imgLogonUnCheckAll)
        Me.frmLogon.Controls.Add(Me.imgLogonCheckAll)
        Me.frmLogon.Controls.Add(Me.imgLogonCheckHKLM)
        Me.frmLogon.Controls.Add(Me.imgLogonCheckHKU)
        Me.frmLogon.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmLogon.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frmLogon.Location = New System.Drawing.Point(8, 143)
        Me.frmLogon.Name = "frmLogon"
        Me.frmLogon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmLogon.Size = New System.Drawing.Size(505, 441)
        Me.frmLogon.TabIndex = 24
        Me.frmLogon.TabStop = False
        Me.frmLogon.Text = "Logon"
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 152)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 11)
        Me.PictureBox1.TabIndex = 256
        Me.PictureBox1.TabStop = False
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(272, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 13)
        Me.Label5.TabIndex = 255
        Me.Label5.Text = "(Warning)"
        Me.chkEnableCategorisedHeaderInCompileTweaksLogon.BackColor = System.Drawing.Color.Transparent
        Me.chkEnableCategorisedHeaderInCompileTweaksLogon.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkEnableCategorisedHeaderInCompileTweaksLogon.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.chkEnableCategorisedHeaderInCompileTweaksLogon.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableCategorisedHeaderInCompileTweaksLogon.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkEnableCategorisedHeaderInCompileTweaksLogon.Location = New System.Drawing.Point(16, 24)
        Me.chkEnableCategorisedHeaderInCompileTweaksLogon.Name = "chkEnableCategorisedHeaderInCompileTweaksLogon"
        Me.chkEnableCategorisedHeaderInCompileTweaksLogon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkEnableCategorisedHeaderInCompileTweaksLogon.Size = New System.Drawing.Size(192, 13)
        Me.chkEnableCategorisedHeaderInCompileTweaksLogon.TabIndex = 196
        Me.chkEnableCategorisedHeaderInCompileTweaksLogon.Text = "Enable Categorised Header In File"
        Me.txtSetLogonBoxBackgroundImagePath.AcceptsReturn = True
        Me.txtSetLogonBoxBackgroundImagePath.AutoSize = False
        Me.txtSetLogonBoxBackgroundImagePath.BackColor = System.Drawing.Color.White
        Me.txtSetLogonBoxBackgroundImagePath.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSetLogonBoxBackgroundImagePath.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSetLogonBoxBackgroundImagePath.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSetLogonBoxBackgroundImagePath.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtSetLogonBoxBackgroundImagePath.Location = New System.Drawing.Point(48, 248)
        Me.txtSetLogonBoxBackgroundImagePath.MaxLength = 0
        Me.txtSetLogonBoxBackgroundImagePath.Name = "txtSetLogonBoxBackgroundImagePath"
        Me.txtSetLogonBoxBackgroundImagePath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSetLogonBoxBackgroundImagePath.Size = New System.Drawing.Size(273, 19)
        Me.txtSetLogonBoxBackgroundImagePath.TabIndex = 186
        Me.txtSetLogonBoxBackgroundImagePath.Text = "C:\\Windows\\Web\\Wallpaper\\default.bmp"
        Me.chkSetLogonBoxBackgroundImage.BackColor = System.Drawing.Color.Transparent
        Me.chkSetLogonBoxBackgroundImage.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSetLogonBoxBackgroundImage.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.chkSetLogonBoxBackgroundImage.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSetLogonBoxBackgroundImage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkSetLogonBoxBackgroundImage.Location = New System.Drawing.Point(32, 232)
        Me.chkSetLogonBoxBackgroundImage.Name = "chkSetLogonBoxBackgroundImage"
        Me.chkSetLogonBoxBackgroundImage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSetLogonBoxBackgroundImage.Size = New System.Drawing.Size(344, 13)
        Me.chkSetLogonBoxBackgroundImage.TabIndex = 185
        Me.chkSetLogonBoxBackgroundImage.Text = "Set Logon Box Background Image (Enter Below) (HKU)"
        Me.txtSetInfoAppearAboveNamePath.AcceptsReturn = True
        Me.txtSetInfoAppearAboveNamePath.AutoSize = False
        Me.txtSetInfoAppearAboveNamePath.BackColor = System.Drawing.Color.White
        Me.txtSetInfoAppearAboveNamePath.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSetInfoAppearAboveNamePath.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSetInfoAppearAboveNamePath.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSetInfoAppearAboveNamePath.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtSetInfoAppearAboveNamePath.Location = New System.Drawing.Point(48, 208)
        Me.txtSetInfoAppearAboveNamePath.MaxLength = 0
        Me.txtSetInfoAppearAboveNamePath.Name = "txtSetInfoAppearAboveNamePath"
        Me.txtSetInfoAppearAboveNamePath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSetInfoAppearAboveNamePath.Size = New System.Drawing.Size(273, 19)
        Me.txtSetInfoAppearAboveNamePath.TabIndex = 184
        Me.txtSetInfoAppearAboveNamePath.Text = "Information Here"
        Me.chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt.BackColor = System.Drawing.Color.Transparent
        Me.chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt.Location = New System.Drawing.Point(32, 192)
        Me.chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt.Name = "chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt"
        Me.chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt.Size = New System.Drawing.Size(424, 13)
        Me.chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt.TabIndex = 183
        Me.chkSetInformationToAppearAboveNamePasswordFieldsInLogonPrompt.Text = "Set Information To Appear Above Name/Password Fields In Logon Prompt (HKLM)"
        Me.txtCustomLogonBoxPath.AcceptsReturn = True
        Me.txtCustomLogonBoxPath.AutoSize = False
        Me.txtCustomLogonBoxPath.BackColor = System.Drawing.Color.White
        Me.txtCustomLogonBoxPath.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustomLogonBoxPath.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCustomLogonBoxPath.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomLogonBoxPath.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCustomLogonBoxPath.Location = New System.Drawing.Point(48, 168)
        Me.txtCustomLogonBoxPath.MaxLength = 0
        Me.txtCustomLogonBoxPath.Name = "txtCustomLogonBoxPath"
        Me.txtCustomLogonBoxPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCustomLogonBoxPath.Size = New System.Drawing.Size(273, 19)
        Me.txtCustomLogonBoxPath.TabIndex = 182
        Me.txtCustomLogonBoxPath.Text = "C:\\Windows\\msgina.dll"
        Me.chkSetCustomLogonBox.BackColor = System.Drawing.Color.Transparent
        Me.chkSetCustomLogonBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSetCustomLogonBox.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.chkSetCustomLogonBox.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSetCustomLogonBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkSetCustomLogonBox.Location = New System.Drawing.Point(32, 152)
        Me.chkSetCustomLogonBox.Name = "chkSetCustomLogonBox"
        Me.chkSetCustomLogonBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSetCustomLogonBox.Size = New System.Drawing.Size(280, 13)
        Me.chkSetCustomLogonBox.TabIndex = 181
        Me.chkSetCustomLogonBox.Text = "Set Custom Logon Box (Enter Below) (HKLM)"
        Me.chkDisableUnreadMailMessageAtWelcomeScreen.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableUnreadMailMessageAtWelcomeScreen.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableUnreadMailMessageAtWelcomeScreen.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.chkDisableUnreadMailMessageAtWelcomeScreen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableUnreadMailMessageAtWelcomeScreen.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableUnreadMailMessageAtWelcomeScreen.Location = New System.Drawing.Point(32, 136)
        Me.chkDisableUnreadMailMessageAtWelcomeScreen.Name = "chkDisableUnreadMailMessageAtWelcomeScreen"
        Me.chkDisableUnreadMailMessageAtWelcomeScreen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableUnreadMailMessageAtWelcomeScreen.Size = New System.Drawing.Size(312, 13)
        Me.chkDisableUnreadMailMessageAtWelcomeScreen.TabIndex = 150
        Me.chkDisableUnreadMailMessageAtWelcomeScreen.Text = "Disable Unread Mail Message At Welcome Screen (HKLM)"
        Me.chkDisableFastUserSwitching.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableFastUserSwitching.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableFastUserSwitching.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.chkDisableFastUserSwitching.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableFastUserSwitching.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkDisableFastUserSwitching.Location = New System.Drawing.Point(32, 120)
        Me.chkDisableFastUserSwitching.Name = "chkDisableFastUserSwitching"
        Me.chkDisableFastUserSwitching.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableFastUserSwitching.Size = New System.Drawing.Size(216, 13)
        Me.chkDisableFastUserSwitching.TabIndex = 62
        Me.chkDisableFastUserSwitching.Text = "Disable Fast User Switching (HKLM)"
        Me.txtPassword.AcceptsReturn = True
        Me.txtPassword.AutoSize = False
        Me.txtPassword.BackColor = System.Drawing.Color.White
        Me.txtPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPassword.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPassword.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtPassword.Location = New System.Drawing.Point(192, 96)
        Me.txtPassword.MaxLength = 0
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPassword.Size = New System.Drawing.Size(137, 19)
        Me.txtPassword.TabIndex = 61
        Me.txtPassword.Text = "Password"
        Me.txtUsername.AcceptsReturn = True
        Me.txtUsername.AutoSize = False
        Me.txtUsername.BackColor = System.Drawing.Color.White
        Me.txtUsername.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUsername.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUsername.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsername.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtUsername.Location = New System.Drawing.Point(48, 96)
        Me.txtUsername.MaxLength = 0
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUsername.Size = New System.Drawing.Size(137, 19)
        Me.txtUsername.TabIndex = 60
        Me.txtUsername.Text = "Username"
        Me.chkAutoLogonToAccount.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoLogonToAccount.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAutoLogonToAccount.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.chkAutoLogonToAccount.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutoLogonToAccount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkAutoLogonToAccount.Location = New System.Drawing.Point(32, 80)
        Me.chkAutoLogonToAccount.Name = "chkAutoLogonToAccount"
        Me.chkAutoLogonToAccount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAutoLogonToAccount.Size = New System.Drawing.Size(296, 13)
        Me.chkAutoLogonToAccount.TabIndex = 59
        Me.chkAutoLogonToAccount.Text = "Enable Auto Logon To Account (Enter Below) (HKLM)"
        Me.chkHideWelcomeScreen.BackColor = System.Drawing.Color.Transparent
        Me.chkHideWelcomeScreen.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkHideWelcomeScreen.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.chkHideWelcomeScreen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHideWelcomeScreen.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkHideWelcomeScreen.Location = New System.Drawing.Point(32, 64)
        Me.chkHideWelcomeScreen.Name = "chkHideWelcomeScreen"
        Me.chkHideWelcomeScreen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkHideWelcomeScreen.Size = New System.Drawing.Size(201, 13)
        Me.chkHideWelcomeScreen.TabIndex = 58
        Me.chkHideWelcomeScreen.Text = "Hide Welcome Screen (HKLM)"
        Me.chkShowAdministratorOnTheWelcomeScreen.BackColor = System.Drawing.Color.Transparent
        Me.chkShowAdministratorOnTheWelcomeScreen.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkShowAdministratorOnTheWelcomeScreen.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.chkShowAdministratorOnTheWelcomeScreen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkShowAdministratorOnTheWelcomeScreen.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkShowAdministratorOnTheWelcomeScreen.Location = New System.Drawing.Point(32, 48)
        Me.chkShowAdministratorOnTheWelcomeScreen.Name = "chkShowAdministratorOnTheWelcomeScreen"
        Me.chkShowAdministratorOnTheWelcomeScreen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkShowAdministratorOnTheWelcomeScreen.Size = New System.Drawing.Size(288, 13)
        Me.chkShowAdministratorOnTheWelcomeScreen.TabIndex = 57
        Me.chkShowAdministratorOnTheWelcomeScreen.Text = "Show Administrator On The Welcome Screen (HKLM)"
        Me.imgLogonUnCheckAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgLogonUnCheckAll.Image = CType(resources.GetObject("imgLogonUnCheckAll.Image"), System.Drawing.Image)
        Me.imgLogonUnCheckAll.Location = New System.Drawing.Point(416, 32)
        Me.imgLogonUnCheckAll.Name = "imgLogonUnCheckAll"
        Me.imgLogonUnCheckAll.Size = New System.Drawing.Size(78, 15)
        Me.imgLogonUnCheckAll.TabIndex = 197
        Me.imgLogonUnCheckAll.TabStop = False
        Me.imgLogonCheckAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgLogonCheckAll.Image = CType(resources.GetObject("imgLogonCheckAll.Image"), System.Drawing.Image)
        Me.imgLogonCheckAll.Location = New System.Drawing.Point(416, 16)
        Me.imgLogonCheckAll.Name = "imgLogonCheckAll"
        Me.imgLogonCheckAll.Size = New System.Drawing.Size(78, 15)
        Me.imgLogonCheckAll.TabIndex = 198
        Me.imgLogonCheckAll.TabStop = False
        Me.imgLogonCheckHKLM.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgLogonCheckHKLM.Image = CType(resources.GetObject("imgLogonCheckHKLM.Image"), System.Drawing.Image)
        Me.imgLogonCheckHKLM.Location = New System.Drawing.Point(416, 48)
        Me.imgLogonCheckHKLM.Name = "imgLogonCheckHKLM"
        Me.imgLogonCheckHKLM.Size = New System.Drawing.Size(78, 15)
        Me.imgLogonCheckHKLM.TabIndex = 218
        Me.imgLogonCheckHKLM.TabStop = False
        Me.imgLogonCheckHKU.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgLogonCheckHKU.Image = CType(resources.GetObject("imgLogonCheckHKU.Image"), System.Drawing.Image)
        Me.imgLogonCheckHKU.Location = New System.Drawing.Point(416, 64)
        Me.imgLogonCheckHKU.Name = "imgLogonCheckHKU"
        Me.imgLogonCheckHKU.Size = New System.Drawing.Size(78, 15)
        Me.imgLogonCheckHKU.TabIndex = 219
        Me.imgLogonCheckHKU.TabStop = False
        Me.frmInternetExplorer.BackColor = System.Drawing.Color.Transparent
        Me.frmInternetExplorer.Controls.Add(Me.imgInternetExplorerPage2)
        Me.frmInternetExplorer.Controls.Add(Me.chkEnableInternetConnectionSharing)
        Me.frmInternetExplorer.Controls.Add(Me.chkEnableCategorisedHeaderInCompileTweaksIE)
        Me.frmInternetExplorer.Controls.Add(Me.chkRemoveUnderlineFromLinks)
        Me.frmInternetExplorer.Controls.Add(Me.chkRemoveGOButtonInAddressBar)
        Me.frmInternetExplorer.Controls.Add(Me.chkDisableInstallOnDemandSettings)
        Me.frmInternetExplorer.Controls.Add(Me.chkEnableInternetExplorerStatusBar)
        Me.frmInternetExplorer.Controls.Add(Me.chkRemoveAllInternetExplorerAddOns)
        Me.frmInternetExplorer.Controls.Add(Me.chkDisableIEScriptDebugger)
        Me.frmInternetExplorer.Controls.Add(Me.chkDisableAutoReSizeOfImages)
        Me.frmInternetExplorer.Controls.Add(Me.chkDisableLinksFolderInFavorites)
        Me.frmInternetExplorer.Controls.Add(Me.chkMaxInternetExplorerSimultaneousDownloadsTo10)
        Me.frmInternetExplorer.Controls.Add(Me.chkSkipInternetConnectionWizard)
        Me.frmInternetExplorer.Controls.Add(Me.chkEmptyTemporaryInternetFilesFolderWhenBrowserIsClosed)
        Me.frmInternetExplorer.Controls.Add(Me.txtIEHomePage)
        Me.frmInternetExplorer.Controls.Add(Me.chkSetTheInternetExplorerHomePage)
        Me.frmInternetExplorer.Controls.Add(Me.txtIEWindowTitle)
        Me.frmInternetExplorer.Controls.Add(Me.chkSetTheInternetExplorerWindowTitle)
        Me.frmInternetExplorer.Controls.Add(Me.chkAddGovernmentAndMilitaryToAutoURLSearches)
        Me.frmInternetExplorer.Controls.Add(Me.chkEnableInternetConnectionFirewall)
        Me.frmInternetExplorer.Controls.Add(Me.chkDisableInternetExplorerCookiePrivacyIconPrompt)
        Me.frmInternetExplorer.Controls.Add(Me.chkDisableInternetExplorerAutoCompletePrompt)
        Me.frmInternetExplorer.Controls.Add(Me.chkDisableInternetExplorerSendInformationToTheInternetPrompt)
    End Sub
End Class
