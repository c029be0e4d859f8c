Partial Public Class frmPocketUAELauncher
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPocketUAELauncher))
        Me.btnHelpHardDirectory = New System.Windows.Forms.Button
        Me.pnlDriveNote = New System.Windows.Forms.Panel
        Me.lblDriveNote = New System.Windows.Forms.Label
        Me.btnQuit = New System.Windows.Forms.Button
        Me.tab1Files = New System.Windows.Forms.TabPage
        Me.lblBy = New System.Windows.Forms.Label
        Me.lblBy2 = New System.Windows.Forms.Label
        Me.lblURL = New System.Windows.Forms.Label
        Me.lblPocketUAEL = New System.Windows.Forms.Label
        Me.lblPocketUAEL2 = New System.Windows.Forms.Label
        Me.pnlConfigs = New System.Windows.Forms.Panel
        Me.btnHelpSave = New System.Windows.Forms.Button
        Me.txtFileName = New System.Windows.Forms.TextBox
        Me.btnSave = New System.Windows.Forms.Button
        Me.cboConfigs = New System.Windows.Forms.ComboBox
        Me.btnDelete = New System.Windows.Forms.Button
        Me.lblFileName = New System.Windows.Forms.Label
        Me.btnHelpConfigs = New System.Windows.Forms.Button
        Me.lblConfigs = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.picFloppy = New System.Windows.Forms.PictureBox
        Me.mnuHelp = New System.Windows.Forms.MainMenu
        Me.mnuPUAEHelp = New System.Windows.Forms.MenuItem
        Me.pnlRed = New System.Windows.Forms.Panel
        Me.pnlGreen = New System.Windows.Forms.Panel
        Me.btnStart = New System.Windows.Forms.Button
        Me.tabUAE = New System.Windows.Forms.TabControl
        Me.tab2Chipset = New System.Windows.Forms.TabPage
        Me.chkFastCopper = New System.Windows.Forms.CheckBox
        Me.chkCPUCompatible = New System.Windows.Forms.CheckBox
        Me.cboKickstart = New System.Windows.Forms.ComboBox
        Me.lblKickstart = New System.Windows.Forms.Label
        Me.cboKickstartKEY = New System.Windows.Forms.ComboBox
        Me.lblChipset = New System.Windows.Forms.Label
        Me.cboChipset = New System.Windows.Forms.ComboBox
        Me.lblProcessor = New System.Windows.Forms.Label
        Me.cboProcessor = New System.Windows.Forms.ComboBox
        Me.trkSpeed = New System.Windows.Forms.TrackBar
        Me.btnHelpProcessor = New System.Windows.Forms.Button
        Me.btnHelpChipset = New System.Windows.Forms.Button
        Me.btnHelpKickstart = New System.Windows.Forms.Button
        Me.btnHelpSpeed = New System.Windows.Forms.Button
        Me.btnHelpCpuCompatible = New System.Windows.Forms.Button
        Me.btnHelpFastCopper = New System.Windows.Forms.Button
        Me.lblKickstartKEY = New System.Windows.Forms.Label
        Me.btnHelpKickstartKEY = New System.Windows.Forms.Button
        Me.lblSpeed = New System.Windows.Forms.Label
        Me.tab3Memory = New System.Windows.Forms.TabPage
        Me.lblZ3Memory = New System.Windows.Forms.Label
        Me.trkFastMemory = New System.Windows.Forms.TrackBar
        Me.lblFastMemory = New System.Windows.Forms.Label
        Me.lblBogoMemory = New System.Windows.Forms.Label
        Me.trkChipMemory = New System.Windows.Forms.TrackBar
        Me.trkZ3Memory = New System.Windows.Forms.TrackBar
        Me.trkBogoMemory = New System.Windows.Forms.TrackBar
        Me.lblChipMemory = New System.Windows.Forms.Label
        Me.btnHelpBogoMemory = New System.Windows.Forms.Button
        Me.btnHelpZ3Memory = New System.Windows.Forms.Button
        Me.btnHelpFastMemory = New System.Windows.Forms.Button
        Me.btnHelpChipMemory = New System.Windows.Forms.Button
        Me.tab4Graphics = New System.Windows.Forms.TabPage
        Me.btnHelpRotation = New System.Windows.Forms.Button
        Me.radRotateRight = New System.Windows.Forms.RadioButton
        Me.radRotateLeft = New System.Windows.Forms.RadioButton
        Me.lblRotation = New System.Windows.Forms.Label
        Me.btnHelpDriver = New System.Windows.Forms.Button
        Me.cboDriver = New System.Windows.Forms.ComboBox
        Me.btnDetectScreenMode = New System.Windows.Forms.Button
        Me.lblFrameSkipping = New System.Windows.Forms.Label
        Me.chkFullScreen = New System.Windows.Forms.CheckBox
        Me.trkFrameSkip = New System.Windows.Forms.TrackBar
        Me.cboScreenMode = New System.Windows.Forms.ComboBox
        Me.lblScreenMode = New System.Windows.Forms.Label
        Me.chkFastBlitter = New System.Windows.Forms.CheckBox
        Me.chkNTSC = New System.Windows.Forms.CheckBox
        Me.btnHelpNTSC = New System.Windows.Forms.Button
        Me.btnHelpFastBlitter = New System.Windows.Forms.Button
        Me.btnHelpFullScreen = New System.Windows.Forms.Button
        Me.btnHelpSkipping = New System.Windows.Forms.Button
        Me.btnHelpScreenMode = New System.Windows.Forms.Button
        Me.lblDriver = New System.Windows.Forms.Label
        Me.tab5Sound = New System.Windows.Forms.TabPage
        Me.trkMaximumBuffer = New System.Windows.Forms.TrackBar
        Me.lblMinimumBuffer = New System.Windows.Forms.Label
        Me.trkFrequency = New System.Windows.Forms.TrackBar
        Me.btnHelpFrequency = New System.Windows.Forms.Button
        Me.cboSoundOutput = New System.Windows.Forms.ComboBox
        Me.radMono = New System.Windows.Forms.RadioButton
        Me.radStereo = New System.Windows.Forms.RadioButton
        Me.lblFrequency = New System.Windows.Forms.Label
        Me.lblMaximumBuffer = New System.Windows.Forms.Label
        Me.trkMinimumBuffer = New System.Windows.Forms.TrackBar
        Me.btnHelpMaxBuffer = New System.Windows.Forms.Button
        Me.btnHelpMinBuffer = New System.Windows.Forms.Button
        Me.btnHelpStereo = New System.Windows.Forms.Button
        Me.btnHelpSoundOutput = New System.Windows.Forms.Button
        Me.lblChannels = New System.Windows.Forms.Label
        Me.lblSoundOutput = New System.Windows.Forms.Label
        Me.tab6Floppies = New System.Windows.Forms.TabPage
        Me.lblDF0 = New System.Windows.Forms.Label
        Me.lblDF3 = New System.Windows.Forms.Label
        Me.cboDF0 = New System.Windows.Forms.ComboBox
        Me.cboDF1 = New System.Windows.Forms.ComboBox
        Me.cboDF2 = New System.Windows.Forms.ComboBox
        Me.cboDF3 = New System.Windows.Forms.ComboBox
        Me.cboFloppySpeed = New System.Windows.Forms.ComboBox
        Me.btnHelpDF0 = New System.Windows.Forms.Button
        Me.btnHelpDF1 = New System.Windows.Forms.Button
        Me.btnHelpDF2 = New System.Windows.Forms.Button
        Me.btnHelpDF3 = New System.Windows.Forms.Button
        Me.btnHelpFloppySpeed = New System.Windows.Forms.Button
        Me.lblFloppySpeed = New System.Windows.Forms.Label
        Me.lblDF2 = New System.Windows.Forms.Label
        Me.lblDF1 = New System.Windows.Forms.Label
        Me.tab7HardDrive = New System.Windows.Forms.TabPage
        Me.cboHardDirectory = New System.Windows.Forms.ComboBox
        Me.cboHardFile = New System.Windows.Forms.ComboBox
        Me.btnHelpHardFile = New System.Windows.Forms.Button
        Me.lblHardDirectory = New System.Windows.Forms.Label
        Me.lblHardFile = New System.Windows.Forms.Label
        Me.tab8Buttons = New System.Windows.Forms.TabPage
        Me.btnHelpButtonQuit = New System.Windows.Forms.Button
        Me.btnHelpJoystickFire = New System.Windows.Forms.Button
        Me.btnHelpRightMouseButton = New System.Windows.Forms.Button
        Me.btnHelpLeftMouseButton = New System.Windows.Forms.Button
        Me.txtButtonQuit = New System.Windows.Forms.TextBox
        Me.txtJoystickFire = New System.Windows.Forms.TextBox
        Me.txtRightMouseButton = New System.Windows.Forms.TextBox
        Me.txtLeftMouseButton = New System.Windows.Forms.TextBox
        Me.btnButtonQuit = New System.Windows.Forms.Button
        Me.btnJoystickFire = New System.Windows.Forms.Button
        Me.btnRightMouseButton = New System.Windows.Forms.Button
        Me.lblButtonMessage = New System.Windows.Forms.Label
        Me.btnLeftMouseButton = New System.Windows.Forms.Button
        Me.lblButtonQuit = New System.Windows.Forms.Label
        Me.lblJoystickFire = New System.Windows.Forms.Label
        Me.lblRightMouseButton = New System.Windows.Forms.Label
        Me.lblLeftMouseButton = New System.Windows.Forms.Label
        Me.tab9Debug = New System.Windows.Forms.TabPage
        Me.pnlDebug = New System.Windows.Forms.Panel
        Me.lblDebugInfo = New System.Windows.Forms.Label
        Me.btnHelpDebugOutput = New System.Windows.Forms.Button
        Me.chkDebugOutput = New System.Windows.Forms.CheckBox
        Me.lblDebugOptions = New System.Windows.Forms.Label
        Me.picPushPin = New System.Windows.Forms.PictureBox
        Me.pnlCoverPushPin = New System.Windows.Forms.Panel
        Me.btnHelpHardDirectory.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpHardDirectory.Location = New System.Drawing.Point(224, 72)
        Me.btnHelpHardDirectory.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpHardDirectory.Text = "?"
        Me.pnlDriveNote.BackColor = System.Drawing.Color.PowderBlue
        Me.pnlDriveNote.Controls.Add(Me.lblDriveNote)
        Me.pnlDriveNote.Location = New System.Drawing.Point(0, 128)
        Me.pnlDriveNote.Size = New System.Drawing.Size(240, 72)
        Me.lblDriveNote.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular)
        Me.lblDriveNote.Location = New System.Drawing.Point(8, 8)
        Me.lblDriveNote.Size = New System.Drawing.Size(224, 56)
        Me.lblDriveNote.Text = "NOTE:  If you can boot from a file-based hard-drive file, rather than a director" & _
            "y or floppy, the Amiga Emulator will work much faster and is a more satisfying e" & _
            "xperience."
        Me.btnQuit.Location = New System.Drawing.Point(8, 5)
        Me.btnQuit.Size = New System.Drawing.Size(80, 18)
        Me.btnQuit.Text = "Quit"
        Me.tab1Files.Controls.Add(Me.lblBy)
        Me.tab1Files.Controls.Add(Me.lblBy2)
        Me.tab1Files.Controls.Add(Me.lblURL)
        Me.tab1Files.Controls.Add(Me.lblPocketUAEL)
        Me.tab1Files.Controls.Add(Me.lblPocketUAEL2)
        Me.tab1Files.Controls.Add(Me.pnlConfigs)
        Me.tab1Files.Controls.Add(Me.lblVersion)
        Me.tab1Files.Controls.Add(Me.picFloppy)
        Me.tab1Files.Location = New System.Drawing.Point(0, 0)
        Me.tab1Files.Size = New System.Drawing.Size(250, 216)
        Me.tab1Files.Text = "File"
        Me.lblBy.ForeColor = System.Drawing.Color.Black
        Me.lblBy.Location = New System.Drawing.Point(84, 44)
        Me.lblBy.Size = New System.Drawing.Size(144, 14)
        Me.lblBy.Text = "By: John Doe"
        Me.lblBy.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblBy2.ForeColor = System.Drawing.Color.Black
        Me.lblBy2.Location = New System.Drawing.Point(84, 58)
        Me.lblBy2.Size = New System.Drawing.Size(144, 14)
        Me.lblBy2.Text = "&& Jane Roe"
        Me.lblBy2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblURL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular)
        Me.lblURL.Location = New System.Drawing.Point(6, 200)
        Me.lblURL.Size = New System.Drawing.Size(222, 16)
        Me.lblURL.Text = "www.retro-tools.example/puaelauncher"
        Me.lblURL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblPocketUAEL.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblPocketUAEL.Location = New System.Drawing.Point(84, 7)
        Me.lblPocketUAEL.Size = New System.Drawing.Size(144, 16)
        Me.lblPocketUAEL.Text = "Pocket UAE"
        Me.lblPocketUAEL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblPocketUAEL2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblPocketUAEL2.Location = New System.Drawing.Point(84, 23)
        Me.lblPocketUAEL2.Size = New System.Drawing.Size(144, 16)
        Me.lblPocketUAEL2.Text = "Launcher"
        Me.lblPocketUAEL2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.pnlConfigs.BackColor = System.Drawing.Color.PowderBlue
        Me.pnlConfigs.Controls.Add(Me.btnHelpSave)
        Me.pnlConfigs.Controls.Add(Me.txtFileName)
        Me.pnlConfigs.Controls.Add(Me.btnSave)
        Me.pnlConfigs.Controls.Add(Me.cboConfigs)
        Me.pnlConfigs.Controls.Add(Me.btnDelete)
        Me.pnlConfigs.Controls.Add(Me.lblFileName)
        Me.pnlConfigs.Controls.Add(Me.btnHelpConfigs)
        Me.pnlConfigs.Controls.Add(Me.lblConfigs)
        Me.pnlConfigs.Location = New System.Drawing.Point(0, 88)
        Me.pnlConfigs.Size = New System.Drawing.Size(240, 112)
        Me.btnHelpSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpSave.Location = New System.Drawing.Point(224, 72)
        Me.btnHelpSave.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpSave.Text = "?"
        Me.txtFileName.Location = New System.Drawing.Point(6, 72)
        Me.txtFileName.Size = New System.Drawing.Size(210, 21)
        Me.btnSave.Location = New System.Drawing.Point(156, 56)
        Me.btnSave.Size = New System.Drawing.Size(60, 16)
        Me.btnSave.Text = "Save"
        Me.btnSave.Visible = False
        Me.cboConfigs.Location = New System.Drawing.Point(6, 24)
        Me.cboConfigs.Size = New System.Drawing.Size(210, 22)
        Me.btnDelete.Location = New System.Drawing.Point(156, 8)
        Me.btnDelete.Size = New System.Drawing.Size(60, 16)
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.Visible = False
        Me.lblFileName.Location = New System.Drawing.Point(6, 56)
        Me.lblFileName.Size = New System.Drawing.Size(222, 20)
        Me.lblFileName.Text = "Save configuration file as:"
        Me.btnHelpConfigs.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpConfigs.Location = New System.Drawing.Point(224, 24)
        Me.btnHelpConfigs.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpConfigs.Text = "?"
        Me.lblConfigs.Location = New System.Drawing.Point(6, 8)
        Me.lblConfigs.Size = New System.Drawing.Size(210, 20)
        Me.lblConfigs.Text = "Configuration File:"
        Me.lblVersion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular)
        Me.lblVersion.Location = New System.Drawing.Point(84, 74)
        Me.lblVersion.Size = New System.Drawing.Size(144, 16)
        Me.lblVersion.Text = "V. 060121-01"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.picFloppy.Image = CType(resources.GetObject("picFloppy.Image"), System.Drawing.Image)
        Me.picFloppy.Location = New System.Drawing.Point(6, 8)
        Me.picFloppy.Size = New System.Drawing.Size(96, 80)
        Me.mnuHelp.MenuItems.Add(Me.mnuPUAEHelp)
        Me.mnuPUAEHelp.Enabled = False
        Me.mnuPUAEHelp.Text = ""
        Me.pnlRed.BackColor = System.Drawing.Color.LightCoral
        Me.pnlRed.Controls.Add(Me.btnQuit)
        Me.pnlRed.Location = New System.Drawing.Point(144, 240)
        Me.pnlRed.Size = New System.Drawing.Size(104, 32)
        Me.pnlGreen.BackColor = System.Drawing.Color.Chartreuse
        Me.pnlGreen.Controls.Add(Me.btnStart)
        Me.pnlGreen.Location = New System.Drawing.Point(0, 240)
        Me.pnlGreen.Size = New System.Drawing.Size(96, 32)
        Me.btnStart.Location = New System.Drawing.Point(7, 5)
        Me.btnStart.Size = New System.Drawing.Size(81, 18)
        Me.btnStart.Text = "Launch UAE"
        Me.tabUAE.Controls.Add(Me.tab1Files)
        Me.tabUAE.Controls.Add(Me.tab2Chipset)
        Me.tabUAE.Controls.Add(Me.tab3Memory)
        Me.tabUAE.Controls.Add(Me.tab4Graphics)
        Me.tabUAE.Controls.Add(Me.tab5Sound)
        Me.tabUAE.Controls.Add(Me.tab6Floppies)
        Me.tabUAE.Controls.Add(Me.tab7HardDrive)
        Me.tabUAE.Controls.Add(Me.tab8Buttons)
        Me.tabUAE.Controls.Add(Me.tab9Debug)
        Me.tabUAE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular)
        Me.tabUAE.Location = New System.Drawing.Point(0, 0)
        Me.tabUAE.SelectedIndex = 0
        Me.tabUAE.Size = New System.Drawing.Size(250, 240)
        Me.tab2Chipset.Controls.Add(Me.chkFastCopper)
        Me.tab2Chipset.Controls.Add(Me.chkCPUCompatible)
        Me.tab2Chipset.Controls.Add(Me.cboKickstart)
        Me.tab2Chipset.Controls.Add(Me.lblKickstart)
        Me.tab2Chipset.Controls.Add(Me.cboKickstartKEY)
        Me.tab2Chipset.Controls.Add(Me.lblChipset)
        Me.tab2Chipset.Controls.Add(Me.cboChipset)
        Me.tab2Chipset.Controls.Add(Me.lblProcessor)
        Me.tab2Chipset.Controls.Add(Me.cboProcessor)
        Me.tab2Chipset.Controls.Add(Me.trkSpeed)
        Me.tab2Chipset.Controls.Add(Me.btnHelpProcessor)
        Me.tab2Chipset.Controls.Add(Me.btnHelpChipset)
        Me.tab2Chipset.Controls.Add(Me.btnHelpKickstart)
        Me.tab2Chipset.Controls.Add(Me.btnHelpSpeed)
        Me.tab2Chipset.Controls.Add(Me.btnHelpCpuCompatible)
        Me.tab2Chipset.Controls.Add(Me.btnHelpFastCopper)
        Me.tab2Chipset.Controls.Add(Me.lblKickstartKEY)
        Me.tab2Chipset.Controls.Add(Me.btnHelpKickstartKEY)
        Me.tab2Chipset.Controls.Add(Me.lblSpeed)
        Me.tab2Chipset.Location = New System.Drawing.Point(0, 0)
        Me.tab2Chipset.Size = New System.Drawing.Size(242, 214)
        Me.tab2Chipset.Text = "Chip"
        Me.chkFastCopper.Location = New System.Drawing.Point(8, 192)
        Me.chkFastCopper.Size = New System.Drawing.Size(208, 24)
        Me.chkFastCopper.Text = "Fast Copper (less compatible)"
        Me.chkCPUCompatible.Location = New System.Drawing.Point(8, 176)
        Me.chkCPUCompatible.Size = New System.Drawing.Size(208, 16)
        Me.chkCPUCompatible.Text = "CPU More Compatible (Slower)"
        Me.cboKickstart.Items.Add("Kickstart 1.3 (A500, A2000)")
        Me.cboKickstart.Items.Add("Kickstart 2.0")
        Me.cboKickstart.Items.Add("Kickstart 2.1")
        Me.cboKickstart.Items.Add("Kickstart 3.0 (A3000)")
        Me.cboKickstart.Items.Add("Kickstart 3.1 (A1200, A4000)")
        Me.cboKickstart.Location = New System.Drawing.Point(8, 96)
        Me.cboKickstart.Size = New System.Drawing.Size(208, 22)
        Me.lblKickstart.Location = New System.Drawing.Point(8, 80)
        Me.lblKickstart.Size = New System.Drawing.Size(216, 20)
        Me.lblKickstart.Text = "Kickstart ROM File:"
        Me.cboKickstartKEY.Location = New System.Drawing.Point(8, 136)
        Me.cboKickstartKEY.Size = New System.Drawing.Size(208, 22)
        Me.lblChipset.Location = New System.Drawing.Point(8, 40)
        Me.lblChipset.Size = New System.Drawing.Size(208, 16)
        Me.lblChipset.Text = "Graphics Chipset:"
        Me.cboChipset.Items.Add("Original Chipset (A1000)")
        Me.cboChipset.Items.Add("Enhanced Chipset (A500, A2000)")
        Me.cboChipset.Items.Add("Enhanced Chipset Agnus")
        Me.cboChipset.Items.Add("Enhanced Chipset Denise")
        Me.cboChipset.Items.Add("AGA (A1200, A4000)")
        Me.cboChipset.Location = New System.Drawing.Point(8, 56)
        Me.cboChipset.Size = New System.Drawing.Size(208, 22)
        Me.lblProcessor.Location = New System.Drawing.Point(8, 0)
        Me.lblProcessor.Size = New System.Drawing.Size(200, 16)
        Me.lblProcessor.Text = "Processor Type:"
        Me.cboProcessor.Items.Add("68000")
        Me.cboProcessor.Items.Add("68010")
        Me.cboProcessor.Items.Add("68020")
        Me.cboProcessor.Items.Add("68020/68881")
        Me.cboProcessor.Location = New System.Drawing.Point(8, 16)
        Me.cboProcessor.Size = New System.Drawing.Size(208, 22)
        Me.trkSpeed.LargeChange = 1
        Me.trkSpeed.Location = New System.Drawing.Point(104, 160)
        Me.trkSpeed.Maximum = 22
        Me.trkSpeed.Minimum = 1
        Me.trkSpeed.Size = New System.Drawing.Size(120, 45)
        Me.trkSpeed.Value = 1
        Me.btnHelpProcessor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpProcessor.Location = New System.Drawing.Point(224, 16)
        Me.btnHelpProcessor.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpProcessor.Text = "?"
        Me.btnHelpChipset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpChipset.Location = New System.Drawing.Point(224, 56)
        Me.btnHelpChipset.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpChipset.Text = "?"
        Me.btnHelpKickstart.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpKickstart.Location = New System.Drawing.Point(224, 96)
        Me.btnHelpKickstart.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpKickstart.Text = "?"
        Me.btnHelpSpeed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpSpeed.Location = New System.Drawing.Point(224, 160)
        Me.btnHelpSpeed.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpSpeed.Text = "?"
        Me.btnHelpCpuCompatible.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpCpuCompatible.Location = New System.Drawing.Point(224, 176)
        Me.btnHelpCpuCompatible.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpCpuCompatible.Text = "?"
        Me.btnHelpFastCopper.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpFastCopper.Location = New System.Drawing.Point(224, 192)
        Me.btnHelpFastCopper.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpFastCopper.Text = "?"
        Me.lblKickstartKEY.Location = New System.Drawing.Point(8, 120)
        Me.lblKickstartKEY.Size = New System.Drawing.Size(216, 20)
        Me.lblKickstartKEY.Text = "Kickstart ROM KEY File:"
        Me.btnHelpKickstartKEY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpKickstartKEY.Location = New System.Drawing.Point(224, 136)
        Me.btnHelpKickstartKEY.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpKickstartKEY.Text = "?"
        Me.lblSpeed.Location = New System.Drawing.Point(8, 160)
        Me.lblSpeed.Size = New System.Drawing.Size(216, 16)
        Me.lblSpeed.Text = "CPU/Chip %"
        Me.tab3Memory.Controls.Add(Me.lblZ3Memory)
        Me.tab3Memory.Controls.Add(Me.trkFastMemory)
        Me.tab3Memory.Controls.Add(Me.lblFastMemory)
        Me.tab3Memory.Controls.Add(Me.lblBogoMemory)
        Me.tab3Memory.Controls.Add(Me.trkChipMemory)
        Me.tab3Memory.Controls.Add(Me.trkZ3Memory)
        Me.tab3Memory.Controls.Add(Me.trkBogoMemory)
        Me.tab3Memory.Controls.Add(Me.lblChipMemory)
        Me.tab3Memory.Controls.Add(Me.btnHelpBogoMemory)
        Me.tab3Memory.Controls.Add(Me.btnHelpZ3Memory)
        Me.tab3Memory.Controls.Add(Me.btnHelpFastMemory)
        Me.tab3Memory.Controls.Add(Me.btnHelpChipMemory)
        Me.tab3Memory.Location = New System.Drawing.Point(0, 0)
        Me.tab3Memory.Size = New System.Drawing.Size(242, 214)
        Me.tab3Memory.Text = "Mem"
        Me.lblZ3Memory.Location = New System.Drawing.Point(8, 104)
        Me.lblZ3Memory.Size = New System.Drawing.Size(216, 16)
        Me.lblZ3Memory.Text = "Zoro III Memory:"
        Me.trkFastMemory.LargeChange = 1
        Me.trkFastMemory.Location = New System.Drawing.Point(8, 72)
        Me.trkFastMemory.Size = New System.Drawing.Size(208, 45)
        Me.trkFastMemory.Value = 1
        Me.lblFastMemory.Location = New System.Drawing.Point(8, 56)
        Me.lblFastMemory.Size = New System.Drawing.Size(216, 20)
        Me.lblFastMemory.Text = "Fast Memory:"
        Me.lblBogoMemory.Location = New System.Drawing.Point(8, 152)
        Me.lblBogoMemory.Size = New System.Drawing.Size(216, 16)
        Me.lblBogoMemory.Text = "Bogo Memory:"
        Me.trkChipMemory.LargeChange = 1
        Me.trkChipMemory.Location = New System.Drawing.Point(8, 24)
        Me.trkChipMemory.Maximum = 4
        Me.trkChipMemory.Minimum = 1
        Me.trkChipMemory.Size = New System.Drawing.Size(208, 45)
        Me.trkChipMemory.Value = 2
        Me.trkZ3Memory.LargeChange = 1
        Me.trkZ3Memory.Location = New System.Drawing.Point(8, 120)
        Me.trkZ3Memory.Size = New System.Drawing.Size(208, 45)
        Me.trkZ3Memory.Value = 1
        Me.trkBogoMemory.LargeChange = 1
        Me.trkBogoMemory.Location = New System.Drawing.Point(8, 168)
        Me.trkBogoMemory.Size = New System.Drawing.Size(208, 45)
        Me.trkBogoMemory.Value = 1
        Me.lblChipMemory.Location = New System.Drawing.Point(8, 8)
        Me.lblChipMemory.Size = New System.Drawing.Size(216, 20)
        Me.lblChipMemory.Text = "Chip Memory:"
        Me.btnHelpBogoMemory.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpBogoMemory.Location = New System.Drawing.Point(224, 168)
        Me.btnHelpBogoMemory.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpBogoMemory.Text = "?"
        Me.btnHelpZ3Memory.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpZ3Memory.Location = New System.Drawing.Point(224, 120)
        Me.btnHelpZ3Memory.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpZ3Memory.Text = "?"
        Me.btnHelpFastMemory.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpFastMemory.Location = New System.Drawing.Point(224, 72)
        Me.btnHelpFastMemory.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpFastMemory.Text = "?"
        Me.btnHelpChipMemory.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpChipMemory.Location = New System.Drawing.Point(224, 24)
        Me.btnHelpChipMemory.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpChipMemory.Text = "?"
        Me.tab4Graphics.Controls.Add(Me.btnHelpRotation)
        Me.tab4Graphics.Controls.Add(Me.radRotateRight)
        Me.tab4Graphics.Controls.Add(Me.radRotateLeft)
        Me.tab4Graphics.Controls.Add(Me.lblRotation)
        Me.tab4Graphics.Controls.Add(Me.btnHelpDriver)
        Me.tab4Graphics.Controls.Add(Me.cboDriver)
        Me.tab4Graphics.Controls.Add(Me.btnDetectScreenMode)
        Me.tab4Graphics.Controls.Add(Me.lblFrameSkipping)
        Me.tab4Graphics.Controls.Add(Me.chkFullScreen)
        Me.tab4Graphics.Controls.Add(Me.trkFrameSkip)
        Me.tab4Graphics.Controls.Add(Me.cboScreenMode)
        Me.tab4Graphics.Controls.Add(Me.lblScreenMode)
        Me.tab4Graphics.Controls.Add(Me.chkFastBlitter)
        Me.tab4Graphics.Controls.Add(Me.chkNTSC)
        Me.tab4Graphics.Controls.Add(Me.btnHelpNTSC)
        Me.tab4Graphics.Controls.Add(Me.btnHelpFastBlitter)
        Me.tab4Graphics.Controls.Add(Me.btnHelpFullScreen)
        Me.tab4Graphics.Controls.Add(Me.btnHelpSkipping)
        Me.tab4Graphics.Controls.Add(Me.btnHelpScreenMode)
        Me.tab4Graphics.Controls.Add(Me.lblDriver)
        Me.tab4Graphics.Location = New System.Drawing.Point(0, 0)
        Me.tab4Graphics.Size = New System.Drawing.Size(242, 214)
        Me.tab4Graphics.Text = "Video"
        Me.btnHelpRotation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpRotation.Location = New System.Drawing.Point(224, 92)
        Me.btnHelpRotation.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpRotation.Text = "?"
        Me.radRotateRight.Location = New System.Drawing.Point(162, 92)
        Me.radRotateRight.Size = New System.Drawing.Size(54, 20)
        Me.radRotateRight.Text = "Right"
        Me.radRotateLeft.Checked = True
        Me.radRotateLeft.Location = New System.Drawing.Point(108, 92)
        Me.radRotateLeft.Size = New System.Drawing.Size(48, 20)
        Me.radRotateLeft.Text = "Left"
        Me.lblRotation.Location = New System.Drawing.Point(8, 92)
        Me.lblRotation.Size = New System.Drawing.Size(70, 16)
        Me.lblRotation.Text = "Rotation:"
        Me.btnHelpDriver.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpDriver.Location = New System.Drawing.Point(224, 65)
        Me.btnHelpDriver.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpDriver.Text = "?"
        Me.cboDriver.Items.Add("GAPI Driver")
        Me.cboDriver.Items.Add("DIB Driver")
        Me.cboDriver.Location = New System.Drawing.Point(8, 65)
        Me.cboDriver.Size = New System.Drawing.Size(208, 22)
        Me.btnDetectScreenMode.Location = New System.Drawing.Point(156, 8)
        Me.btnDetectScreenMode.Size = New System.Drawing.Size(60, 16)
        Me.btnDetectScreenMode.Text = "Detect"
        Me.lblFrameSkipping.Location = New System.Drawing.Point(8, 111)
        Me.lblFrameSkipping.Size = New System.Drawing.Size(208, 16)
        Me.lblFrameSkipping.Text = "Frame Skipping:"
        Me.chkFullScreen.Checked = True
        Me.chkFullScreen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFullScreen.Enabled = False
        Me.chkFullScreen.Location = New System.Drawing.Point(8, 148)
        Me.chkFullScreen.Size = New System.Drawing.Size(200, 23)
        Me.chkFullScreen.Text = "Full Screen Mode"
        Me.trkFrameSkip.LargeChange = 1
        Me.trkFrameSkip.Location = New System.Drawing.Point(8, 125)
        Me.trkFrameSkip.Maximum = 20
        Me.trkFrameSkip.Minimum = 1
        Me.trkFrameSkip.Size = New System.Drawing.Size(208, 48)
        Me.trkFrameSkip.Value = 1
        Me.cboScreenMode.Items.Add("320x240 (Standard PocketPC)")
        Me.cboScreenMode.Items.Add("640x480 (VGA PocketPC)")
        Me.cboScreenMode.Location = New System.Drawing.Point(8, 24)
        Me.cboScreenMode.Size = New System.Drawing.Size(208, 22)
        Me.lblScreenMode.Location = New System.Drawing.Point(8, 8)
        Me.lblScreenMode.Size = New System.Drawing.Size(96, 16)
        Me.lblScreenMode.Text = "Screen Mode:"
        Me.chkFastBlitter.Location = New System.Drawing.Point(8, 170)
        Me.chkFastBlitter.Size = New System.Drawing.Size(208, 23)
        Me.chkFastBlitter.Text = "Fast Blitter (less compatible)"
        Me.chkNTSC.Location = New System.Drawing.Point(8, 192)
        Me.chkNTSC.Size = New System.Drawing.Size(216, 19)
        Me.chkNTSC.Text = "NTSC mode (PAL = Default)"
        Me.btnHelpNTSC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpNTSC.Location = New System.Drawing.Point(224, 192)
        Me.btnHelpNTSC.Size = New System.Drawing.Size(12, 23)
        Me.btnHelpNTSC.Text = "?"
        Me.btnHelpFastBlitter.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpFastBlitter.Location = New System.Drawing.Point(224, 170)
        Me.btnHelpFastBlitter.Size = New System.Drawing.Size(12, 23)
        Me.btnHelpFastBlitter.Text = "?"
        Me.btnHelpFullScreen.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpFullScreen.Location = New System.Drawing.Point(224, 148)
        Me.btnHelpFullScreen.Size = New System.Drawing.Size(12, 23)
        Me.btnHelpFullScreen.Text = "?"
        Me.btnHelpSkipping.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpSkipping.Location = New System.Drawing.Point(224, 126)
        Me.btnHelpSkipping.Size = New System.Drawing.Size(12, 23)
        Me.btnHelpSkipping.Text = "?"
        Me.btnHelpScreenMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpScreenMode.Location = New System.Drawing.Point(224, 24)
        Me.btnHelpScreenMode.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpScreenMode.Text = "?"
        Me.lblDriver.Location = New System.Drawing.Point(8, 49)
        Me.lblDriver.Size = New System.Drawing.Size(100, 16)
        Me.lblDriver.Text = "Graphics Driver:"
        Me.tab5Sound.Controls.Add(Me.trkMaximumBuffer)
        Me.tab5Sound.Controls.Add(Me.lblMinimumBuffer)
        Me.tab5Sound.Controls.Add(Me.trkFrequency)
        Me.tab5Sound.Controls.Add(Me.btnHelpFrequency)
        Me.tab5Sound.Controls.Add(Me.cboSoundOutput)
        Me.tab5Sound.Controls.Add(Me.radMono)
        Me.tab5Sound.Controls.Add(Me.radStereo)
        Me.tab5Sound.Controls.Add(Me.lblFrequency)
        Me.tab5Sound.Controls.Add(Me.lblMaximumBuffer)
        Me.tab5Sound.Controls.Add(Me.trkMinimumBuffer)
        Me.tab5Sound.Controls.Add(Me.btnHelpMaxBuffer)
        Me.tab5Sound.Controls.Add(Me.btnHelpMinBuffer)
        Me.tab5Sound.Controls.Add(Me.btnHelpStereo)
        Me.tab5Sound.Controls.Add(Me.btnHelpSoundOutput)
        Me.tab5Sound.Controls.Add(Me.lblChannels)
        Me.tab5Sound.Controls.Add(Me.lblSoundOutput)
        Me.tab5Sound.Location = New System.Drawing.Point(0, 0)
        Me.tab5Sound.Size = New System.Drawing.Size(242, 214)
        Me.tab5Sound.Text = "Audio"
        Me.trkMaximumBuffer.LargeChange = 1
        Me.trkMaximumBuffer.Location = New System.Drawing.Point(8, 184)
        Me.trkMaximumBuffer.Maximum = 7
        Me.trkMaximumBuffer.Minimum = 1
        Me.trkMaximumBuffer.Size = New System.Drawing.Size(208, 45)
        Me.trkMaximumBuffer.Value = 1
        Me.lblMinimumBuffer.Location = New System.Drawing.Point(8, 120)
        Me.lblMinimumBuffer.Size = New System.Drawing.Size(208, 20)
        Me.lblMinimumBuffer.Text = "Min Sound Buffer:"
        Me.trkFrequency.LargeChange = 1
        Me.trkFrequency.Location = New System.Drawing.Point(8, 88)
        Me.trkFrequency.Maximum = 7
        Me.trkFrequency.Minimum = 1
        Me.trkFrequency.Size = New System.Drawing.Size(208, 45)
        Me.trkFrequency.Value = 1
        Me.btnHelpFrequency.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpFrequency.Location = New System.Drawing.Point(224, 88)
        Me.btnHelpFrequency.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpFrequency.Text = "?"
        Me.cboSoundOutput.Items.Add("Normal (slower)")
        Me.cboSoundOutput.Items.Add("Exact (slowest)")
        Me.cboSoundOutput.Items.Add("Interrupts(emulated)")
        Me.cboSoundOutput.Items.Add("None")
        Me.cboSoundOutput.Location = New System.Drawing.Point(104, 8)
        Me.cboSoundOutput.Size = New System.Drawing.Size(112, 22)
        Me.radMono.Checked = True
        Me.radMono.Location = New System.Drawing.Point(104, 40)
        Me.radMono.Size = New System.Drawing.Size(56, 20)
        Me.radMono.Text = "Mono"
        Me.radStereo.Location = New System.Drawing.Point(160, 40)
        Me.radStereo.Size = New System.Drawing.Size(64, 20)
        Me.radStereo.Text = "Stereo"
        Me.lblFrequency.Location = New System.Drawing.Point(8, 72)
        Me.lblFrequency.Size = New System.Drawing.Size(224, 20)
        Me.lblFrequency.Text = "Sound Frequency:"
        Me.lblMaximumBuffer.Location = New System.Drawing.Point(8, 168)
        Me.lblMaximumBuffer.Size = New System.Drawing.Size(208, 20)
        Me.lblMaximumBuffer.Text = "Max Sound Buffer:"
        Me.trkMinimumBuffer.LargeChange = 1
        Me.trkMinimumBuffer.Location = New System.Drawing.Point(8, 138)
        Me.trkMinimumBuffer.Maximum = 7
        Me.trkMinimumBuffer.Minimum = 1
        Me.trkMinimumBuffer.Size = New System.Drawing.Size(208, 45)
        Me.trkMinimumBuffer.Value = 1
        Me.btnHelpMaxBuffer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpMaxBuffer.Location = New System.Drawing.Point(224, 184)
        Me.btnHelpMaxBuffer.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpMaxBuffer.Text = "?"
        Me.btnHelpMinBuffer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpMinBuffer.Location = New System.Drawing.Point(224, 136)
        Me.btnHelpMinBuffer.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpMinBuffer.Text = "?"
        Me.btnHelpStereo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpStereo.Location = New System.Drawing.Point(224, 40)
        Me.btnHelpStereo.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpStereo.Text = "?"
        Me.btnHelpSoundOutput.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpSoundOutput.Location = New System.Drawing.Point(224, 8)
        Me.btnHelpSoundOutput.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpSoundOutput.Text = "?"
        Me.lblChannels.Location = New System.Drawing.Point(8, 40)
        Me.lblChannels.Size = New System.Drawing.Size(144, 20)
        Me.lblChannels.Text = "Sound Channel:"
        Me.lblSoundOutput.Location = New System.Drawing.Point(8, 8)
        Me.lblSoundOutput.Size = New System.Drawing.Size(128, 20)
        Me.lblSoundOutput.Text = "Sound Output:"
        Me.tab6Floppies.Controls.Add(Me.lblDF0)
        Me.tab6Floppies.Controls.Add(Me.lblDF3)
        Me.tab6Floppies.Controls.Add(Me.cboDF0)
        Me.tab6Floppies.Controls.Add(Me.cboDF1)
        Me.tab6Floppies.Controls.Add(Me.cboDF2)
        Me.tab6Floppies.Controls.Add(Me.cboDF3)
        Me.tab6Floppies.Controls.Add(Me.cboFloppySpeed)
        Me.tab6Floppies.Controls.Add(Me.btnHelpDF0)
        Me.tab6Floppies.Controls.Add(Me.btnHelpDF1)
        Me.tab6Floppies.Controls.Add(Me.btnHelpDF2)
        Me.tab6Floppies.Controls.Add(Me.btnHelpDF3)
        Me.tab6Floppies.Controls.Add(Me.btnHelpFloppySpeed)
        Me.tab6Floppies.Controls.Add(Me.lblFloppySpeed)
        Me.tab6Floppies.Controls.Add(Me.lblDF2)
        Me.tab6Floppies.Controls.Add(Me.lblDF1)
        Me.tab6Floppies.Location = New System.Drawing.Point(0, 0)
        Me.tab6Floppies.Size = New System.Drawing.Size(242, 214)
        Me.tab6Floppies.Text = "Disk"
        Me.lblDF0.Location = New System.Drawing.Point(8, 8)
        Me.lblDF0.Size = New System.Drawing.Size(96, 16)
        Me.lblDF0.Text = "Floppy Disk 0:"
        Me.lblDF3.Location = New System.Drawing.Point(8, 128)
        Me.lblDF3.Size = New System.Drawing.Size(100, 16)
        Me.lblDF3.Text = "Floppy Disk 3:"
        Me.cboDF0.Items.Add("1")
        Me.cboDF0.Location = New System.Drawing.Point(8, 24)
        Me.cboDF0.Size = New System.Drawing.Size(208, 22)
        Me.cboDF1.Items.Add("2")
        Me.cboDF1.Location = New System.Drawing.Point(8, 64)
        Me.cboDF1.Size = New System.Drawing.Size(208, 22)
        Me.cboDF2.Location = New System.Drawing.Point(8, 104)
        Me.cboDF2.Size = New System.Drawing.Size(208, 22)
        Me.cboDF3.Location = New System.Drawing.Point(8, 144)
        Me.cboDF3.Size = New System.Drawing.Size(208, 22)
        Me.cboFloppySpeed.Items.Add("Turbo")
        Me.cboFloppySpeed.Items.Add("100% Compatible")
        Me.cboFloppySpeed.Items.Add("200%")
        Me.cboFloppySpeed.Items.Add("400%")
        Me.cboFloppySpeed.Items.Add("800%")
        Me.cboFloppySpeed.Location = New System.Drawing.Point(104, 184)
        Me.cboFloppySpeed.Size = New System.Drawing.Size(112, 22)
        Me.btnHelpDF0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpDF0.Location = New System.Drawing.Point(224, 24)
        Me.btnHelpDF0.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpDF0.Text = "?"
        Me.btnHelpDF1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpDF1.Location = New System.Drawing.Point(224, 64)
        Me.btnHelpDF1.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpDF1.Text = "?"
        Me.btnHelpDF2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpDF2.Location = New System.Drawing.Point(224, 104)
        Me.btnHelpDF2.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpDF2.Text = "?"
        Me.btnHelpDF3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpDF3.Location = New System.Drawing.Point(224, 144)
        Me.btnHelpDF3.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpDF3.Text = "?"
        Me.btnHelpFloppySpeed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpFloppySpeed.Location = New System.Drawing.Point(224, 184)
        Me.btnHelpFloppySpeed.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpFloppySpeed.Text = "?"
        Me.lblFloppySpeed.Location = New System.Drawing.Point(8, 184)
        Me.lblFloppySpeed.Size = New System.Drawing.Size(100, 20)
        Me.lblFloppySpeed.Text = "Floppy Speed:"
        Me.lblDF2.Location = New System.Drawing.Point(8, 88)
        Me.lblDF2.Size = New System.Drawing.Size(100, 20)
        Me.lblDF2.Text = "Floppy Disk 2:"
        Me.lblDF1.Location = New System.Drawing.Point(8, 48)
        Me.lblDF1.Size = New System.Drawing.Size(100, 20)
        Me.lblDF1.Text = "Floppy Disk 1:"
        Me.tab7HardDrive.Controls.Add(Me.cboHardDirectory)
        Me.tab7HardDrive.Controls.Add(Me.cboHardFile)
        Me.tab7HardDrive.Controls.Add(Me.pnlDriveNote)
        Me.tab7HardDrive.Controls.Add(Me.btnHelpHardDirectory)
        Me.tab7HardDrive.Controls.Add(Me.btnHelpHardFile)
        Me.tab7HardDrive.Controls.Add(Me.lblHardDirectory)
        Me.tab7HardDrive.Controls.Add(Me.lblHardFile)
        Me.tab7HardDrive.Location = New System.Drawing.Point(0, 0)
        Me.tab7HardDrive.Size = New System.Drawing.Size(242, 214)
        Me.tab7HardDrive.Text = "HD"
        Me.cboHardDirectory.Location = New System.Drawing.Point(8, 72)
        Me.cboHardDirectory.Size = New System.Drawing.Size(208, 22)
        Me.cboHardFile.Location = New System.Drawing.Point(8, 24)
        Me.cboHardFile.Size = New System.Drawing.Size(208, 22)
        Me.btnHelpHardFile.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpHardFile.Location = New System.Drawing.Point(224, 24)
        Me.btnHelpHardFile.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpHardFile.Text = "?"
        Me.lblHardDirectory.Location = New System.Drawing.Point(8, 56)
        Me.lblHardDirectory.Size = New System.Drawing.Size(216, 20)
        Me.lblHardDirectory.Text = "Hard drive (Directory Based):"
        Me.lblHardFile.Location = New System.Drawing.Point(8, 8)
        Me.lblHardFile.Size = New System.Drawing.Size(208, 20)
        Me.lblHardFile.Text = "Hard drive (File Based):"
        Me.tab8Buttons.Controls.Add(Me.btnHelpButtonQuit)
        Me.tab8Buttons.Controls.Add(Me.btnHelpJoystickFire)
        Me.tab8Buttons.Controls.Add(Me.btnHelpRightMouseButton)
        Me.tab8Buttons.Controls.Add(Me.btnHelpLeftMouseButton)
        Me.tab8Buttons.Controls.Add(Me.txtButtonQuit)
        Me.tab8Buttons.Controls.Add(Me.txtJoystickFire)
        Me.tab8Buttons.Controls.Add(Me.txtRightMouseButton)
        Me.tab8Buttons.Controls.Add(Me.txtLeftMouseButton)
        Me.tab8Buttons.Controls.Add(Me.btnButtonQuit)
        Me.tab8Buttons.Controls.Add(Me.btnJoystickFire)
        Me.tab8Buttons.Controls.Add(Me.btnRightMouseButton)
        Me.tab8Buttons.Controls.Add(Me.lblButtonMessage)
        Me.tab8Buttons.Controls.Add(Me.btnLeftMouseButton)
        Me.tab8Buttons.Controls.Add(Me.lblButtonQuit)
        Me.tab8Buttons.Controls.Add(Me.lblJoystickFire)
        Me.tab8Buttons.Controls.Add(Me.lblRightMouseButton)
        Me.tab8Buttons.Controls.Add(Me.lblLeftMouseButton)
        Me.tab8Buttons.Location = New System.Drawing.Point(0, 0)
        Me.tab8Buttons.Size = New System.Drawing.Size(242, 214)
        Me.tab8Buttons.Text = "Buttons"
        Me.btnHelpButtonQuit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpButtonQuit.Location = New System.Drawing.Point(224, 172)
        Me.btnHelpButtonQuit.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpButtonQuit.Text = "?"
        Me.btnHelpJoystickFire.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpJoystickFire.Location = New System.Drawing.Point(224, 120)
        Me.btnHelpJoystickFire.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpJoystickFire.Text = "?"
        Me.btnHelpRightMouseButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpRightMouseButton.Location = New System.Drawing.Point(224, 72)
        Me.btnHelpRightMouseButton.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpRightMouseButton.Text = "?"
        Me.btnHelpLeftMouseButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpLeftMouseButton.Location = New System.Drawing.Point(224, 24)
        Me.btnHelpLeftMouseButton.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpLeftMouseButton.Text = "?"
        Me.txtButtonQuit.Location = New System.Drawing.Point(80, 172)
        Me.txtButtonQuit.ReadOnly = True
        Me.txtButtonQuit.Size = New System.Drawing.Size(40, 21)
        Me.txtJoystickFire.Location = New System.Drawing.Point(80, 120)
        Me.txtJoystickFire.ReadOnly = True
        Me.txtJoystickFire.Size = New System.Drawing.Size(40, 21)
        Me.txtRightMouseButton.Location = New System.Drawing.Point(80, 72)
        Me.txtRightMouseButton.ReadOnly = True
        Me.txtRightMouseButton.Size = New System.Drawing.Size(40, 21)
        Me.txtLeftMouseButton.Location = New System.Drawing.Point(80, 24)
        Me.txtLeftMouseButton.ReadOnly = True
        Me.txtLeftMouseButton.Size = New System.Drawing.Size(40, 21)
        Me.btnButtonQuit.Location = New System.Drawing.Point(130, 172)
        Me.btnButtonQuit.Size = New System.Drawing.Size(40, 20)
        Me.btnButtonQuit.Text = "Set"
        Me.btnJoystickFire.Location = New System.Drawing.Point(130, 120)
        Me.btnJoystickFire.Size = New System.Drawing.Size(40, 20)
        Me.btnJoystickFire.Text = "Set"
        Me.btnRightMouseButton.Location = New System.Drawing.Point(130, 72)
        Me.btnRightMouseButton.Size = New System.Drawing.Size(40, 20)
        Me.btnRightMouseButton.Text = "Set"
        Me.lblButtonMessage.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblButtonMessage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblButtonMessage.Location = New System.Drawing.Point(3, 196)
        Me.lblButtonMessage.Size = New System.Drawing.Size(237, 20)
        Me.lblButtonMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnLeftMouseButton.Location = New System.Drawing.Point(130, 24)
        Me.btnLeftMouseButton.Size = New System.Drawing.Size(40, 20)
        Me.btnLeftMouseButton.Text = "Set"
        Me.lblButtonQuit.Location = New System.Drawing.Point(8, 156)
        Me.lblButtonQuit.Size = New System.Drawing.Size(135, 16)
        Me.lblButtonQuit.Text = "Quit emulator:"
        Me.lblJoystickFire.Location = New System.Drawing.Point(9, 104)
        Me.lblJoystickFire.Size = New System.Drawing.Size(135, 16)
        Me.lblJoystickFire.Text = "Joystick firebutton:"
        Me.lblRightMouseButton.Location = New System.Drawing.Point(8, 56)
        Me.lblRightMouseButton.Size = New System.Drawing.Size(135, 16)
        Me.lblRightMouseButton.Text = "Right mousebutton:"
        Me.lblLeftMouseButton.Location = New System.Drawing.Point(8, 8)
        Me.lblLeftMouseButton.Size = New System.Drawing.Size(136, 16)
        Me.lblLeftMouseButton.Text = "Left mousebutton:"
        Me.tab9Debug.Controls.Add(Me.pnlDebug)
        Me.tab9Debug.Controls.Add(Me.btnHelpDebugOutput)
        Me.tab9Debug.Controls.Add(Me.chkDebugOutput)
        Me.tab9Debug.Controls.Add(Me.lblDebugOptions)
        Me.tab9Debug.Location = New System.Drawing.Point(0, 0)
        Me.tab9Debug.Size = New System.Drawing.Size(242, 214)
        Me.tab9Debug.Text = "Debug"
        Me.pnlDebug.BackColor = System.Drawing.Color.PowderBlue
        Me.pnlDebug.Controls.Add(Me.lblDebugInfo)
        Me.pnlDebug.Location = New System.Drawing.Point(0, 61)
        Me.pnlDebug.Size = New System.Drawing.Size(240, 94)
        Me.lblDebugInfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular)
        Me.lblDebugInfo.Location = New System.Drawing.Point(8, 8)
        Me.lblDebugInfo.Size = New System.Drawing.Size(224, 82)
        Me.lblDebugInfo.Text = resources.GetString("lblDebugInfo.Text")
        Me.btnHelpDebugOutput.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHelpDebugOutput.Location = New System.Drawing.Point(224, 24)
        Me.btnHelpDebugOutput.Size = New System.Drawing.Size(12, 20)
        Me.btnHelpDebugOutput.Text = "?"
        Me.chkDebugOutput.Location = New System.Drawing.Point(8, 24)
        Me.chkDebugOutput.Size = New System.Drawing.Size(150, 20)
        Me.chkDebugOutput.Text = "Debug output"
        Me.lblDebugOptions.Location = New System.Drawing.Point(8, 8)
        Me.lblDebugOptions.Size = New System.Drawing.Size(150, 16)
        Me.lblDebugOptions.Text = "Debug options:"
        Me.picPushPin.Image = CType(resources.GetObject("picPushPin.Image"), System.Drawing.Image)
        Me.picPushPin.Location = New System.Drawing.Point(108, 241)
        Me.picPushPin.Size = New System.Drawing.Size(24, 32)
        Me.pnlCoverPushPin.Location = New System.Drawing.Point(96, 267)
        Me.pnlCoverPushPin.Size = New System.Drawing.Size(24, 24)
        Me.pnlCoverPushPin.Visible = False
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.pnlCoverPushPin)
        Me.Controls.Add(Me.picPushPin)
        Me.Controls.Add(Me.tabUAE)
        Me.Controls.Add(Me.pnlGreen)
        Me.Controls.Add(Me.pnlRed)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Menu = Me.mnuHelp
        Me.Text = "Pocket UAE Launcher"

    End Sub

#End Region
End Class
