Imports PocketUAELauncher

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets a fresh instance, so every test starts with its own temporary folder and its own
''' launcher form, and the assembly attribute above runs the tests one at a time.
''' </summary>
Public Class LauncherTests
    Implements IDisposable

    Private ReadOnly strFolder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly frmLauncher As New frmPocketUAELauncher()

    'Routine name:          New
    'Purpose of routine:    Each test gets a launcher, built as Main builds it, whose
    '                       folder holds a few disk files and a sub-folder.
    Public Sub New()
        ' The empty "Work" sub-folder is the one entry expected in the hard-directory list.
        Directory.CreateDirectory(Path.Combine(strFolder, "Work"))
        ' The files are written out of order ("b.adf" before "a.adf") so the lists must come out
        ' sorted, and "notes.txt" should appear in no list.
        For Each strName As String In New String() {"b.adf", "a.adf", "System.hdf", "rom.key", "Games.cfg", "notes.txt"}
            File.WriteAllText(Path.Combine(strFolder, strName), "")
        Next
        ' AppPath is set before Show, because the lists checked right after construction are
        ' expected to come from this folder.
        frmLauncher.AppPath = strFolder
        frmLauncher.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frmLauncher.Dispose()
        ' The recursive delete also removes files the tests add, such as "Copy.cfg", "default.cfg"
        ' and the copied executable, and it runs only after the form is disposed.
        Directory.Delete(strFolder, True)
    End Sub

    ''' <summary>
    ''' Cast throws if any item is not a String, so a list holding other objects fails the test
    ''' here.
    ''' </summary>
    Private Shared Function ListOf(ByVal cboList As ComboBox) As String()
        Return cboList.Items.Cast(Of String)().ToArray()
    End Function

    Private Function ChooseConfig(ByVal strName As String) As String
        ' IndexOf gives -1 for a name not in the list, which leaves no config selected; the raw
        ' file text is returned so callers can check what is on disk.
        frmLauncher.cboConfigs.SelectedIndex = frmLauncher.cboConfigs.Items.IndexOf(strName)
        Return File.ReadAllText(Path.Combine(strFolder, strName & ".cfg"))
    End Function

    <Fact>
    Public Sub StartShowsTabsPicturesIconAndDebugNote()
        Assert.Equal(9, frmLauncher.tabUAE.TabPages.Count)
        Assert.NotNull(frmLauncher.Icon)
        Assert.Equal(New Drawing.Size(96, 80), frmLauncher.picFloppy.Image.Size)
        Assert.Equal(New Drawing.Size(24, 32), frmLauncher.picPushPin.Image.Size)
        Assert.Contains("Debug output", frmLauncher.lblDebugInfo.Text)
        Assert.Equal(Application.StartupPath, New frmPocketUAELauncher().AppPath)
    End Sub

    <Fact>
    Public Sub LoadListsTheFolder()
        ' Config files are listed without ".cfg", and every file list except the config list
        ' starts with a blank entry for "none".
        Assert.Equal({"Games"}, ListOf(frmLauncher.cboConfigs))
        Assert.Equal({"", "rom.key"}, ListOf(frmLauncher.cboKickstartKEY))
        For Each cboDisk As ComboBox In New ComboBox() {frmLauncher.cboDF0, frmLauncher.cboDF1, frmLauncher.cboDF2, frmLauncher.cboDF3}
            Assert.Equal({"", "a.adf", "b.adf"}, ListOf(cboDisk))
        Next
        Assert.Equal({"", "System.hdf"}, ListOf(frmLauncher.cboHardFile))
        Assert.Equal({"", "Work"}, ListOf(frmLauncher.cboHardDirectory))
        Assert.Equal("68000", frmLauncher.cboProcessor.Text)
        Assert.Equal("Turbo", frmLauncher.cboFloppySpeed.Text)
        Assert.False(frmLauncher.btnDelete.Visible)
    End Sub

    <Fact>
    Public Sub SaveAndLoadRoundTripKeepsUnknownLines()
        ' Lines end in vbLf here, but saved files are expected to use Environment.NewLine;
        ' "joystick_port" and "last" are keys the launcher has no control for.
        File.WriteAllText(Path.Combine(strFolder, "Games.cfg"), "joystick_port=1" & vbLf & "full_screen=False" & vbLf & _
            "df1=b.adf" & vbLf & "rotation=right" & vbLf & "stereo=True" & vbLf & "speed=7" & vbLf & "last=2" & vbLf)
        ChooseConfig("Games")
        Assert.True(frmLauncher.btnDelete.Visible)
        ' With full_screen=False the left-rotation option is expected to be disabled; with
        ' full_screen=True it is enabled.
        Assert.False(frmLauncher.radRotateLeft.Enabled)
        Assert.Equal("b.adf", frmLauncher.cboDF1.Text)

        frmLauncher.txtFileName.Text = "Copy"
        ' Save shows only while a file name is typed, and it hides again when the name is cleared.
        Assert.True(frmLauncher.btnSave.Visible)
        frmLauncher.btnSave.PerformClick()
        Dim strSaved As String = ChooseConfig("Copy")
        Assert.Equal({"Copy", "Games"}, ListOf(frmLauncher.cboConfigs))
        ' Unknown lines are expected to survive and be written last, in their original order.
        Assert.EndsWith("joystick_port=1" & Environment.NewLine & "last=2" & Environment.NewLine, strSaved)
        ' "processor" and "fast_copper" are absent from the source file, so the saved file must
        ' contain their default values too.
        For Each strLine As String In New String() {"full_screen=False", "df1=b.adf", "rotation=right", "stereo=True", "speed=7", "processor=68000", "fast_copper=False"}
            Assert.Contains(strLine & Environment.NewLine, strSaved)
        Next
        Assert.True(frmLauncher.radRotateRight.Checked)
        Assert.False(frmLauncher.radMono.Checked)

        ' Rewriting Games with left rotation and stereo=False, then choosing it again, must reload
        ' the options from the new file.
        File.WriteAllText(Path.Combine(strFolder, "Games.cfg"), "full_screen=True" & vbLf & "rotation=left" & vbLf & "stereo=False" & vbLf)
        Assert.DoesNotContain("joystick_port", ChooseConfig("Games"))
        Assert.True(frmLauncher.radRotateLeft.Enabled)
        Assert.True(frmLauncher.radRotateLeft.Checked)
        Assert.True(frmLauncher.radMono.Checked)
        frmLauncher.txtFileName.Text = ""
        Assert.False(frmLauncher.btnSave.Visible)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheChosenFile()
        ChooseConfig("Games")
        frmLauncher.btnDelete.PerformClick()
        Assert.False(File.Exists(Path.Combine(strFolder, "Games.cfg")))
        ' Games was the only config, so deleting it empties the list and hides Delete.
        Assert.Empty(frmLauncher.cboConfigs.Items)
        Assert.False(frmLauncher.btnDelete.Visible)
    End Sub

    <Fact>
    Public Sub LaunchStartsTheEmulatorWithDefaultCfg()
        ' An executable built beside the tests is copied in, so the launch has a program to start.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PocketUAE.exe"), Path.Combine(strFolder, "PocketUAE.exe"))
        frmLauncher.cboDF0.Text = "a.adf"
        frmLauncher.btnStart.PerformClick()
        Dim strLog As String = Path.Combine(strFolder, "PocketUAE.log")
        ' The program runs on its own, so the test polls every 50 ms for up to 10 seconds until
        ' the log holds a "button_quit=" line.
        Dim datGiveUp As Date = Now.AddSeconds(10)
        Do Until File.Exists(strLog) AndAlso File.ReadAllText(strLog).Contains("button_quit=") OrElse Now > datGiveUp
            Threading.Thread.Sleep(50)
        Loop
        Dim strDefault As String = Path.Combine(strFolder, "default.cfg")
        ' The log is expected to hold the argument line '-f "<path to default.cfg>"' followed by
        ' that file's exact contents.
        Assert.Equal("-f """ & strDefault & """" & vbLf & File.ReadAllText(strDefault), File.ReadAllText(strLog))
        Assert.Contains("df0=a.adf", File.ReadAllText(strLog))
        Assert.True(frmLauncher.Visible)
    End Sub

    <Fact>
    Public Sub LaunchWithoutTheEmulatorSaysWhy()
        Dim strShown As String = Nothing
        ' PerformClick does not return while the modal message box is open, so this timer, ticking
        ' on the same thread, is what closes the box.
        Dim tmrClose As New Timer With {.Interval = 100}
        ' Mono's message box keeps its text in a private field; the timer reads it and closes the box.
        AddHandler tmrClose.Tick, Sub()
                                      For Each frmOpen As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                          If Not frmOpen Is frmLauncher Then
                                              strShown = frmOpen.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(frmOpen)
                                              frmOpen.Close()
                                          End If
                                      Next
                                  End Sub
        tmrClose.Start()
        frmLauncher.btnStart.PerformClick()
        tmrClose.Dispose()
        ' No executable was copied, so the launch fails and the message must carry error 2 (file
        ' not found); "default.cfg" is still expected to be written first.
        Assert.Contains("error 2", strShown)
        Assert.True(File.Exists(Path.Combine(strFolder, "default.cfg")))
        Assert.False(frmLauncher.IsDisposed)
    End Sub

    <Fact>
    Public Sub QuitClosesTheFormAndEndsACapture()
        frmLauncher.tabUAE.SelectedTab = frmLauncher.tab8Buttons
        ' Clicking a button on the buttons tab starts a key capture, and Quit must end that
        ' capture as well as dispose the form.
        frmLauncher.btnJoystickFire.PerformClick()
        Assert.True(frmLauncher.SettingButton)
        frmLauncher.btnQuit.PerformClick()
        Assert.True(frmLauncher.IsDisposed)
        Assert.False(frmLauncher.SettingButton)
    End Sub

    <Fact>
    Public Sub SetThenKeyPressFillsThatRow()
        frmLauncher.tabUAE.SelectedTab = frmLauncher.tab8Buttons
        frmLauncher.btnRightMouseButton.PerformClick()
        Assert.True(frmLauncher.SettingButton)
        ' The right mouse button is the row numbered 2.
        Assert.Equal(2, frmLauncher.ButtonToSet)
        Assert.NotEqual("", frmLauncher.lblButtonMessage.Text)

        ' &H100 is WM_KEYDOWN; it is sent to the left mouse text box, yet the key must land in the
        ' row being set.
        Dim msgKey As Message = Message.Create(frmLauncher.txtLeftMouseButton.Handle, &H100, New IntPtr(Keys.Q), IntPtr.Zero)
        ' WndProc is protected, so reflection calls it directly with no message loop.
        GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(frmLauncher.txtLeftMouseButton, New Object() {msgKey})
        ' CStr on a Keys value gives its number, so the row holds the key code as text.
        Assert.Equal(CStr(Keys.Q), frmLauncher.txtRightMouseButton.Text)
        Assert.Equal("", frmLauncher.txtLeftMouseButton.Text)
        Assert.False(frmLauncher.SettingButton)
        Assert.Equal("", frmLauncher.lblButtonMessage.Text)
    End Sub

    <Fact>
    Public Sub DetectPicksTheModeOfTheScreen()
        Dim rctScreen As Drawing.Rectangle = Screen.PrimaryScreen.Bounds
        frmLauncher.tabUAE.SelectedTab = frmLauncher.tab4Graphics
        frmLauncher.btnDetectScreenMode.PerformClick()
        ' The expected index is 1 when the screen's longer side is at least 640, else 0: 1920×1080
        ' gives 1 and 320×240 gives 0.
        Assert.Equal(If(Math.Max(rctScreen.Width, rctScreen.Height) >= 640, 1, 0), frmLauncher.cboScreenMode.SelectedIndex)
    End Sub

    <Fact>
    Public Sub EachHelpButtonHasItsOwnText()
        Dim strTexts As New List(Of String)
        ' WithEvents controls in VB are stored in private fields with a leading underscore, which
        ' is how every help button is found.
        For Each fldButton As Reflection.FieldInfo In GetType(frmPocketUAELauncher).GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            If fldButton.Name.StartsWith("_btnHelp") Then strTexts.Add(frmLauncher.HelpText(fldButton.GetValue(frmLauncher)))
        Next
        ' The 37 help buttons must each return different text, because any repeated text lowers
        ' the distinct count.
        Assert.Equal(37, strTexts.Distinct().Count())
    End Sub
End Class
