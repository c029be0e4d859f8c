Imports Microsoft.VisualBasic
Imports System
Imports System.Runtime.InteropServices


Partial Public Class frmPocketUAELauncher
    Inherits System.Windows.Forms.Form

    'Routine name:          chkFullScreen_CheckStateChanged
    'Purpose of routine:    This routine is called whenever the "full screen" checkbox
    '                       is toggled.  If the full screen option is enabled, it
    '                       enables options for screen rotation.  The rotation options
    '                       are disabled if the full screen option is disabled.
    Private Sub chkFullScreen_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFullScreen.CheckStateChanged
        'Toggle rotate buttons based upon whether or not full screen is selected.
        If chkFullScreen.Checked Then
            lblRotation.Enabled = True
            radRotateLeft.Enabled = True
            radRotateRight.Enabled = True
        Else
            ' The label is greyed together with the buttons, so the whole rotation group reads as
            ' unavailable.
            lblRotation.Enabled = False
            radRotateLeft.Enabled = False
            radRotateRight.Enabled = False
        End If
    End Sub

    'Routine name:          frmPocketUAELauncher_Load
    'Purpose of routine:    This routine is called when the form is first shown.  It
    '                       fills the lists of settings, key, disk and hard drive files
    '                       from the program's folder and puts each option list on its
    '                       first entry.  No settings file is loaded meanwhile.
    Private Sub frmPocketUAELauncher_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RefreshConfigs()
        FillList(cboKickstartKEY, "*.key")
        For Each cboList As ComboBox In New ComboBox() {cboDF0, cboDF1, cboDF2, cboDF3}
            FillList(cboList, "*.adf")
        Next
        FillList(cboHardFile, "*.hdf")
        FillList(cboHardDirectory, "")
        For Each cboList As ComboBox In New ComboBox() {cboProcessor, cboChipset, cboKickstart, cboScreenMode, cboDriver, cboSoundOutput, cboFloppySpeed}
            cboList.SelectedIndex = 0
        Next
    End Sub

    'Routine name:          FillList
    'Purpose of routine:    This routine fills a list with the names of the files in
    '                       the program's folder that match a pattern, or with its
    '                       sub-folders when the pattern is empty.  Settings files are
    '                       listed without their extension; every other list starts
    '                       with an empty entry, which means none.
    Private Sub FillList(ByVal cboList As ComboBox, ByVal strPattern As String)
        Dim strNames() As String

        If strPattern = "" Then
            strNames = Directory.GetDirectories(AppPath)
        Else
            strNames = Directory.GetFiles(AppPath, strPattern)
        End If
        Array.Sort(strNames)

        cboList.Items.Clear()
        If Not cboList Is cboConfigs Then cboList.Items.Add("")
        For Each strName As String In strNames
            If cboList Is cboConfigs Then
                cboList.Items.Add(Path.GetFileNameWithoutExtension(strName))
            Else
                cboList.Items.Add(Path.GetFileName(strName))
            End If
        Next
    End Sub

    'Routine name:          RefreshConfigs
    'Purpose of routine:    This routine lists the settings files at start and after
    '                       one has been saved or deleted, without loading any of them.
    Private Sub RefreshConfigs()
        JustLoading = True
        FillList(cboConfigs, "*.cfg")
        JustLoading = False
    End Sub

    'Routine name:          cboConfigs_SelectedIndexChanged
    'Purpose of routine:    This routine is called when a settings file is chosen.  It
    '                       loads the file into the controls and offers to delete it.
    Private Sub cboConfigs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboConfigs.SelectedIndexChanged
        If JustLoading Then Exit Sub
        LoadConfigFile(Path.Combine(AppPath, cboConfigs.Text & ".cfg"))
        btnDelete.Visible = True
    End Sub

    'Routine name:          txtFileName_TextChanged
    'Purpose of routine:    This routine offers the Save button only while a name for
    '                       the settings file has been typed.
    Private Sub txtFileName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFileName.TextChanged
        btnSave.Visible = (txtFileName.Text <> "")
    End Sub

    'Routine name:          btnSave_Click
    'Purpose of routine:    This routine saves the current settings under the typed
    '                       name and lists the settings files again.
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        WriteConfigFile(Path.Combine(AppPath, txtFileName.Text & ".cfg"))
        RefreshConfigs()
    End Sub

    'Routine name:          btnDelete_Click
    'Purpose of routine:    This routine deletes the chosen settings file and lists the
    '                       settings files again.
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        File.Delete(Path.Combine(AppPath, cboConfigs.Text & ".cfg"))
        RefreshConfigs()
        btnDelete.Visible = False
    End Sub

    'Routine name:          ConfigItems
    'Purpose of routine:    This routine pairs each key of a settings file with the
    '                       control that holds its value.
    Private Function ConfigItems() As Object()
        Return New Object() {"processor", cboProcessor, "chipset", cboChipset, "kickstart", cboKickstart, _
            "kickstart_key", cboKickstartKEY, "speed", trkSpeed, "cpu_compatible", chkCPUCompatible, _
            "fast_copper", chkFastCopper, "chip_memory", trkChipMemory, "fast_memory", trkFastMemory, _
            "z3_memory", trkZ3Memory, "bogo_memory", trkBogoMemory, "df0", cboDF0, "df1", cboDF1, _
            "df2", cboDF2, "df3", cboDF3, "floppy_speed", cboFloppySpeed, "hard_file", cboHardFile, _
            "hard_directory", cboHardDirectory, "debug_output", chkDebugOutput, "screen_mode", cboScreenMode, _
            "driver", cboDriver, "rotation", radRotateRight, "frame_skip", trkFrameSkip, _
            "full_screen", chkFullScreen, "fast_blitter", chkFastBlitter, "ntsc", chkNTSC, _
            "sound_output", cboSoundOutput, "stereo", radStereo, "sound_frequency", trkFrequency, _
            "sound_min_buffer", trkMinimumBuffer, "sound_max_buffer", trkMaximumBuffer, _
            "button_left_mouse", txtLeftMouseButton, "button_right_mouse", txtRightMouseButton, _
            "button_joystick_fire", txtJoystickFire, "button_quit", txtButtonQuit}
    End Function

    'Routine name:          WriteConfigFile
    'Purpose of routine:    This routine writes the current settings to a file, one
    '                       key=value a line, followed by the lines of the last loaded
    '                       file whose keys the launcher does not know.
    Private Sub WriteConfigFile(ByVal strFileName As String)
        Dim objItems() As Object = ConfigItems()
        Dim swConfig As New StreamWriter(strFileName, False)
        Dim objControl As Object
        Dim strValue As String

        For intItem As Integer = 0 To objItems.Length - 1 Step 2
            objControl = objItems(intItem + 1)
            Select Case True
                Case objControl Is radRotateRight
                    strValue = IIf(radRotateRight.Checked, "right", "left")
                Case TypeOf objControl Is TrackBar
                    strValue = CStr(objControl.Value)
                Case TypeOf objControl Is ComboBox, TypeOf objControl Is TextBox
                    strValue = objControl.Text
                Case Else
                    strValue = CStr(objControl.Checked)
            End Select
            swConfig.WriteLine(objItems(intItem) & "=" & strValue)
        Next
        swConfig.Write(strExtraConfigItems)
        swConfig.Close()
    End Sub

    'Routine name:          LoadConfigFile
    'Purpose of routine:    This routine sets the controls from a settings file.  Lines
    '                       whose keys the launcher does not know are kept, in order,
    '                       to be written back on the next save or launch.
    Private Sub LoadConfigFile(ByVal strFileName As String)
        Dim objItems() As Object = ConfigItems()
        Dim srConfig As New StreamReader(strFileName)
        Dim strLine As String = srConfig.ReadLine()
        Dim intEquals, intItem As Integer
        Dim objControl As Object
        Dim strValue As String

        strExtraConfigItems = ""
        Do While Not strLine Is Nothing
            intEquals = strLine.IndexOf("=")
            intItem = -1
            If intEquals > 0 Then intItem = Array.IndexOf(objItems, strLine.Substring(0, intEquals))
            If intItem < 0 Then
                strExtraConfigItems = strExtraConfigItems & strLine & Environment.NewLine
            Else
                objControl = objItems(intItem + 1)
                strValue = strLine.Substring(intEquals + 1)
                Select Case True
                    Case objControl Is radRotateRight
                        radRotateRight.Checked = (strValue = "right")
                        radRotateLeft.Checked = Not radRotateRight.Checked
                    Case objControl Is radStereo
                        radStereo.Checked = CBool(strValue)
                        radMono.Checked = Not radStereo.Checked
                    Case TypeOf objControl Is TrackBar
                        objControl.Value = CInt(strValue)
                    Case TypeOf objControl Is CheckBox
                        ' Set through CheckState, which raises CheckStateChanged under Mono too.
                        objControl.CheckState = IIf(CBool(strValue), CheckState.Checked, CheckState.Unchecked)
                    Case Else
                        objControl.Text = strValue
                End Select
            End If
            strLine = srConfig.ReadLine()
        Loop
        srConfig.Close()
    End Sub

    'Routine name:          btnStart_Click
    'Purpose of routine:    This routine writes the current settings to default.cfg
    '                       and starts the emulator with that file.  The launcher
    '                       stays open; if the emulator cannot be started, it says why.
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        Dim strConfigFile As String = Path.Combine(AppPath, "default.cfg")

        WriteConfigFile(strConfigFile)
        If CreateProcess(Path.Combine(AppPath, "PocketUAE.exe"), "-f """ & strConfigFile & """", IntPtr.Zero, IntPtr.Zero, _
                0, 0, IntPtr.Zero, IntPtr.Zero, Nothing, New ProcessInfo) = 0 Then
            MessageBox.Show("PocketUAE.exe could not be started (error " & Marshal.GetLastWin32Error() & ").", "Launch UAE")
        End If
    End Sub

    'Routine name:          btnQuit_Click
    'Purpose of routine:    This routine closes the form, which ends the program.
    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Me.Close()
    End Sub

    'Routine name:          frmPocketUAELauncher_Closing
    'Purpose of routine:    This routine hands the hardware buttons back to the shell
    '                       if the form closes while a button is being set.
    Private Sub frmPocketUAELauncher_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If SettingButton Then
            GXCloseInput()
            SettingButton = False
        End If
    End Sub

    'Routine name:          btnSetButton_Click
    'Purpose of routine:    This routine is called by the four Set buttons.  It takes
    '                       the hardware buttons from the shell, so that the next button
    '                       pressed can be written into that row.
    Private Sub btnSetButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeftMouseButton.Click, btnRightMouseButton.Click, btnJoystickFire.Click, btnButtonQuit.Click
        If Not SettingButton AndAlso GXOpenInput() = 0 Then
            lblButtonMessage.Text = "The buttons cannot be captured."
            Exit Sub
        End If
        SettingButton = True
        ButtonToSet = Array.IndexOf(New Button() {btnLeftMouseButton, btnRightMouseButton, btnJoystickFire, btnButtonQuit}, sender) + 1
        lblButtonMessage.Text = "Press the button to use."
    End Sub

    'Routine name:          frmPocketUAELauncher_KeyDown
    'Purpose of routine:    While a button is being set, this routine writes the code
    '                       of the key pressed into that row and gives the hardware
    '                       buttons back to the shell.
    Private Sub frmPocketUAELauncher_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim txtButtons() As TextBox = {txtLeftMouseButton, txtRightMouseButton, txtJoystickFire, txtButtonQuit}

        If Not SettingButton Then Exit Sub
        txtButtons(ButtonToSet - 1).Text = CStr(e.KeyValue)
        GXCloseInput()
        lblButtonMessage.Text = ""
        SettingButton = False
        e.Handled = True
    End Sub

    'Routine name:          btnDetectScreenMode_Click
    'Purpose of routine:    This routine picks the VGA screen mode when the screen is
    '                       640 pixels or more on its larger side, else the standard one.
    Private Sub btnDetectScreenMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetectScreenMode.Click
        Dim rctScreen As System.Drawing.Rectangle = Screen.PrimaryScreen.Bounds

        If Math.Max(rctScreen.Width, rctScreen.Height) >= 640 Then
            cboScreenMode.SelectedIndex = 1
        Else
            cboScreenMode.SelectedIndex = 0
        End If
    End Sub

    'Routine name:          btnHelp_Click
    'Purpose of routine:    This routine is called by every "?" button and shows what
    '                       the setting beside it does.
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelpConfigs.Click, btnHelpSave.Click, _
            btnHelpProcessor.Click, btnHelpChipset.Click, btnHelpKickstart.Click, btnHelpKickstartKEY.Click, btnHelpSpeed.Click, _
            btnHelpCpuCompatible.Click, btnHelpFastCopper.Click, btnHelpChipMemory.Click, btnHelpFastMemory.Click, btnHelpZ3Memory.Click, _
            btnHelpBogoMemory.Click, btnHelpScreenMode.Click, btnHelpDriver.Click, btnHelpRotation.Click, btnHelpSkipping.Click, _
            btnHelpFullScreen.Click, btnHelpFastBlitter.Click, btnHelpNTSC.Click, btnHelpSoundOutput.Click, btnHelpStereo.Click, _
            btnHelpFrequency.Click, btnHelpMinBuffer.Click, btnHelpMaxBuffer.Click, btnHelpDF0.Click, btnHelpDF1.Click, btnHelpDF2.Click, _
            btnHelpDF3.Click, btnHelpFloppySpeed.Click, btnHelpHardFile.Click, btnHelpHardDirectory.Click, btnHelpLeftMouseButton.Click, _
            btnHelpRightMouseButton.Click, btnHelpJoystickFire.Click, btnHelpButtonQuit.Click, btnHelpDebugOutput.Click
        MessageBox.Show(HelpText(sender), "Help")
    End Sub

    'Routine name:          HelpText
    'Purpose of routine:    This routine returns the help for the setting beside a
    '                       "?" button.
    Friend Function HelpText(ByVal btnHelp As Object) As String
        Select Case True
            Case btnHelp Is btnHelpConfigs
                Return "Choose a saved configuration to load its settings. Delete removes the chosen file."
            Case btnHelp Is btnHelpSave
                Return "Type a name and press Save to keep the current settings as a configuration file."
            Case btnHelp Is btnHelpProcessor
                Return "The processor of the emulated Amiga. Most games want the 68000."
            Case btnHelp Is btnHelpChipset
                Return "The graphics chipset of the emulated Amiga. AGA is needed for A1200 and A4000 software."
            Case btnHelp Is btnHelpKickstart
                Return "The Kickstart ROM version to start the Amiga with. It must match the ROM file you have."
            Case btnHelp Is btnHelpKickstartKEY
                Return "The key file that unlocks an encrypted Kickstart ROM. Leave it empty for a plain ROM."
            Case btnHelp Is btnHelpSpeed
                Return "How much time the emulated processor gets against the chipset. Raise it for smoother sound and graphics, lower it for a faster processor."
            Case btnHelp Is btnHelpCpuCompatible
                Return "Emulates the processor more exactly. Some programs need it, but it is slower."
            Case btnHelp Is btnHelpFastCopper
                Return "Speeds up the copper, the chip that changes the display while it is drawn. Some programs show errors with it."
            Case btnHelp Is btnHelpChipMemory
                Return "The memory the Amiga's chips can use for graphics and sound. Most older programs need 512 KB."
            Case btnHelp Is btnHelpFastMemory
                Return "Extra memory for programs only. Some older games do not work when it is present."
            Case btnHelp Is btnHelpZ3Memory
                Return "Zorro III memory, used only by a 68020 or better processor. Leave it off for most games."
            Case btnHelp Is btnHelpBogoMemory
                Return "Slow memory as added by an A500 trapdoor expansion. Some programs need it."
            Case btnHelp Is btnHelpScreenMode
                Return "The resolution of your screen. Detect picks it from the screen of this device."
            Case btnHelp Is btnHelpDriver
                Return "How the emulator draws the screen. Try the other driver if the display is wrong."
            Case btnHelp Is btnHelpRotation
                Return "Which way the screen is turned in full screen mode."
            Case btnHelp Is btnHelpSkipping
                Return "How many frames are skipped between two that are drawn. More skipping makes the emulator faster but less smooth."
            Case btnHelp Is btnHelpFullScreen
                Return "Shows the Amiga on the whole screen, turned as set under Rotation."
            Case btnHelp Is btnHelpFastBlitter
                Return "Speeds up the blitter, the chip that moves graphics. Some programs show errors with it."
            Case btnHelp Is btnHelpNTSC
                Return "Emulates an American NTSC Amiga instead of a European PAL one. Use it for NTSC-only software."
            Case btnHelp Is btnHelpSoundOutput
                Return "How exactly the sound is emulated. Choose None for the most speed."
            Case btnHelp Is btnHelpStereo
                Return "Plays the sound in stereo or in mono. Mono is faster."
            Case btnHelp Is btnHelpFrequency
                Return "The sample rate of the sound. A higher rate sounds better but is slower."
            Case btnHelp Is btnHelpMinBuffer
                Return "The smallest sound buffer. Raise it if the sound crackles."
            Case btnHelp Is btnHelpMaxBuffer
                Return "The largest sound buffer. A large buffer makes the sound lag behind."
            Case btnHelp Is btnHelpDF0
                Return "The disk file in the first floppy drive, DF0:, which the Amiga boots from."
            Case btnHelp Is btnHelpDF1
                Return "The disk file in the second floppy drive, DF1:."
            Case btnHelp Is btnHelpDF2
                Return "The disk file in the third floppy drive, DF2:."
            Case btnHelp Is btnHelpDF3
                Return "The disk file in the fourth floppy drive, DF3:."
            Case btnHelp Is btnHelpFloppySpeed
                Return "How fast the floppy drives read. Turbo loads fastest; some programs need 100%."
            Case btnHelp Is btnHelpHardFile
                Return "A hard drive image file to use as the Amiga's hard drive."
            Case btnHelp Is btnHelpHardDirectory
                Return "A folder to use as the Amiga's hard drive."
            Case btnHelp Is btnHelpLeftMouseButton
                Return "The device button that acts as the left mouse button. Press Set, then the button."
            Case btnHelp Is btnHelpRightMouseButton
                Return "The device button that acts as the right mouse button. Press Set, then the button."
            Case btnHelp Is btnHelpJoystickFire
                Return "The device button that acts as the joystick fire button. Press Set, then the button."
            Case btnHelp Is btnHelpButtonQuit
                Return "The device button that quits the emulator. Press Set, then the button."
            Case Else    ' btnHelpDebugOutput
                Return "Makes the emulator write a log of what it does. Use it only to find a problem, as it is slower."
        End Select
    End Function

End Class

<StructLayout(LayoutKind.Sequential)> _
Public Class ProcessInfo
    Public hProcess As IntPtr
    Public hThread As IntPtr
    Public ProcessId As Integer
    Public ThreadId As Integer
End Class


Public Class Registry
    ''' <summary>
    ''' This class has only shared members, so it is never instantiated.
    ''' </summary>
    Private Sub New()
    End Sub

    Public Shared Function GetString(ByVal rootKey As RootKey, ByVal keyName As String, ByVal valueName As String) As String
        ' This "" comes back when the key or value is missing, or when any error occurs.
        Dim value As String = ""
        Try
            Dim bytes As Byte() = GetValue(rootKey, keyName, valueName)

            If Not (bytes Is Nothing) Then
                ' The value's bytes are decoded as UTF-16, less the terminating null that the
                ' registry stores with a string.
                value = System.Text.Encoding.Unicode.GetString(bytes, 0, bytes.Length).TrimEnd(ChrW(0))
            End If
        Catch

        End Try
        Return value
    End Function

    Public Shared Function GetInt(ByVal rootKey As RootKey, ByVal keyName As String, ByVal valueName As String) As Integer
        Dim value As Integer = 0
        Try
            Dim bytes As Byte() = GetValue(rootKey, keyName, valueName)

            If Not (bytes Is Nothing) Then
                ' This reads the first 4 bytes. A shorter value throws, and the Catch leaves the
                ' result at 0.
                value = BitConverter.ToInt32(bytes, 0)
            End If
        Catch
        End Try
        Return value
    End Function

    Private Shared Function GetValue(ByVal rootKey As RootKey, ByVal keyName As String, ByVal valueName As String) As Byte()
        Dim value As Byte() = Nothing
        Dim hKey As Integer = 0
        Try
            ' A return of 0 means the key opened. On failure hKey stays 0, so the Finally block
            ' has nothing to close.
            If WinApi.RegOpenKeyEx(rootKey, keyName, 0, 0, hKey) = 0 Then
                Dim size As Integer = 0
                Dim type As Integer

                ' The first query passes no buffer and only learns the value's size in bytes.
                WinApi.RegQueryValueEx(hKey, valueName, 0, type, Nothing, size)

                ' A size of 0 covers both a missing value and an empty one. In either case the
                ' result is Nothing.
                If (size <> 0) Then

                    ReDim value(size - 1)
                    WinApi.RegQueryValueEx(hKey, valueName, 0, type, value, size)

                End If
            End If
        Finally
            If (hKey <> 0) Then
                WinApi.RegCloseKey(hKey)
            End If
        End Try

        Return value

    End Function

    Public Enum RootKey As Integer
        ''' <summary>
        ''' These are the predefined registry root handles that RegOpenKeyEx takes as hKey.
        ''' </summary>
        ClassesRoot = &H80000000
        CurrentUser = &H80000001
        LocalMachine = &H80000002
        Users = &H80000003
    End Enum

    Public Class WinApi
        Declare Function RegOpenKeyEx Lib "coredll.dll" (ByVal hKey As Integer, ByVal lpSubKey As String, _
               ByVal ulOptions As Integer, ByVal samDesired As Integer, ByRef phkResult As Integer) As Integer

        Declare Function RegCloseKey Lib "coredll.dll" (ByVal hKey As Integer) As Integer

        Declare Function RegQueryValueEx Lib "coredll.dll" (ByVal hKey As Integer, ByVal lpValueName As String, _
            ByVal lpReserved As Integer, ByRef lpType As Integer, ByVal lpData() As Byte, ByRef lpcbData As Integer) As Integer

    End Class


End Class
