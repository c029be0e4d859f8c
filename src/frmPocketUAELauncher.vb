' Declares the launcher's main window as one part of a partial Form class: the shared Main entry
' point runs it, and the constructor builds its controls and records the program's folder. It also
' declares native entry points for starting a process and for opening and closing GX input, plus
' public fields and the WithEvents control references that the form's other parts share. Main must
' run first; the constructor then calls InitializeComponent before AppPath is set, so AppPath is
' Nothing while the controls are being built.
Imports System.Windows.Forms
Imports System.Runtime.InteropServices

Partial Public Class frmPocketUAELauncher
	Inherits Form

#Region "Windows Declarations"
	''' <summary>
	''' Binds to CreateProcess in CoreDll.DLL, the Windows CE system library. The attribute,
	''' environment and current-directory arguments are IntPtr so that callers can pass IntPtr.Zero,
	''' and the startup information is a raw Byte array. The Integer result is nonzero on success,
	''' and SetLastError:=True lets Marshal.GetLastWin32Error report the cause after a zero return.
	''' </summary>
	<DllImport("CoreDll.DLL", EntryPoint:="CreateProcess", SetLastError:=True)> _
	Private Shared Function CreateProcess(ByVal imageName As String, ByVal cmdLine As String, _
	   ByVal lpProcessAttributes As IntPtr, ByVal lpThreadAttributes As IntPtr, _
	   ByVal boolInheritHandles As Integer, ByVal dwCreationFlags As Integer, _
	   ByVal lpEnvironment As IntPtr, ByVal lpszCurrentDir As IntPtr, _
	   ByVal si As Byte(), ByVal pi As ProcessInfo) As Integer
	End Function


	''' <summary>
	''' The entry point is the decorated export name from gx.dll, because the library exports its
	''' functions under their C++ names and a plain "GXOpenInput" would not bind. The function body
	''' stays empty because DllImport supplies the implementation at run time.
	''' </summary>
	<DllImport("gx.dll", EntryPoint:="?GXOpenInput@@YAHXZ", SetLastError:=True)> _
	Public Shared Function GXOpenInput() As Integer

	End Function

	''' <summary>
	''' Declared the same way as GXOpenInput, with a decorated export name and an empty body. Any
	''' failure to find the export only surfaces as an exception on the first call, not when the
	''' form loads.
	''' </summary>
	<DllImport("gx.dll", EntryPoint:="?GXCloseInput@@YAHXZ", SetLastError:=True)> _
	Public Shared Function GXCloseInput() As Integer

	End Function
#End Region

#Region "Enumerations"

#End Region
	''' <summary>
	''' Application.Run shows the new form and processes its messages until the form closes, so Main
	''' returns only after the window has gone and the program then ends.
	''' </summary>
	Public Shared Sub Main()
		Application.Run(New frmPocketUAELauncher())
	End Sub

	'Routine name:          New
	'Purpose of routine:    This routine builds the form's controls and sets AppPath to
	'                       the program's folder, where the emulator, its settings files
	'                       and its disk files are kept.  A caller may point AppPath
	'                       elsewhere before the form is shown.
	Public Sub New()
		InitializeComponent()
		AppPath = Application.StartupPath
	End Sub


	' Declares
	Public AppPath As String
	''' <summary>
	''' As a String field this starts as Nothing, not an empty string, until some code assigns it,
	''' so any reader must allow for Nothing.
	''' </summary>
	Public strExtraConfigItems As String

	''' <summary>
	''' SettingButton starts as False and ButtonToSet starts as 0, and both are public, so any code
	''' holding the form can change them.
	''' </summary>
	Public SettingButton As Boolean
	Public ButtonToSet As Integer

	''' <summary>
	''' JustLoading starts as False; being public, it can be set from outside the form as well as by
	''' the form's own code.
	''' </summary>
	Public JustLoading As Boolean

	''' <summary>
	''' Each control is declared WithEvents, so handlers using Handles clauses on these names are
	''' attached automatically, and assigning a new control to the field moves those handlers to it.
	''' Friend scope lets other code in the same assembly reach the controls directly.
	''' </summary>
	Friend WithEvents lblScreenMode As System.Windows.Forms.Label
	Friend WithEvents lblFrameSkipping As System.Windows.Forms.Label
	Friend WithEvents tab7HardDrive As System.Windows.Forms.TabPage
	Friend WithEvents trkFrameSkip As System.Windows.Forms.TrackBar
	Friend WithEvents chkNTSC As System.Windows.Forms.CheckBox
	Friend WithEvents chkFastBlitter As System.Windows.Forms.CheckBox
	Friend WithEvents btnHelpHardFile As System.Windows.Forms.Button
	Friend WithEvents chkFullScreen As System.Windows.Forms.CheckBox
	Friend WithEvents btnHelpScreenMode As System.Windows.Forms.Button
	Friend WithEvents btnHelpSkipping As System.Windows.Forms.Button
	Friend WithEvents cboHardDirectory As System.Windows.Forms.ComboBox
	Friend WithEvents btnHelpFullScreen As System.Windows.Forms.Button
	Friend WithEvents btnHelpFastBlitter As System.Windows.Forms.Button
	Friend WithEvents btnHelpNTSC As System.Windows.Forms.Button
	Friend WithEvents cboHardFile As System.Windows.Forms.ComboBox
	Friend WithEvents tab4Graphics As System.Windows.Forms.TabPage
	Friend WithEvents tab1Files As System.Windows.Forms.TabPage
	Friend WithEvents btnQuit As System.Windows.Forms.Button
	Friend WithEvents lblHardDirectory As System.Windows.Forms.Label
	Friend WithEvents lblChipset As System.Windows.Forms.Label
	Friend WithEvents cboChipset As System.Windows.Forms.ComboBox
	Friend WithEvents lblProcessor As System.Windows.Forms.Label
	Friend WithEvents lblHardFile As System.Windows.Forms.Label
	Friend WithEvents cboProcessor As System.Windows.Forms.ComboBox
	Friend WithEvents lblSpeed As System.Windows.Forms.Label
	Friend WithEvents trkSpeed As System.Windows.Forms.TrackBar
	Friend WithEvents lblDriveNote As System.Windows.Forms.Label
	Friend WithEvents lblKickstart As System.Windows.Forms.Label
	Friend WithEvents cboKickstart As System.Windows.Forms.ComboBox
	Friend WithEvents chkCPUCompatible As System.Windows.Forms.CheckBox
	Friend WithEvents tab3Memory As System.Windows.Forms.TabPage
	Friend WithEvents chkFastCopper As System.Windows.Forms.CheckBox
	Friend WithEvents btnHelpProcessor As System.Windows.Forms.Button
	Friend WithEvents btnHelpBogoMemory As System.Windows.Forms.Button
	Friend WithEvents btnHelpChipset As System.Windows.Forms.Button
	Friend WithEvents btnHelpKickstart As System.Windows.Forms.Button
	Friend WithEvents btnHelpSpeed As System.Windows.Forms.Button
	Friend WithEvents btnHelpFastMemory As System.Windows.Forms.Button
	Friend WithEvents btnHelpChipMemory As System.Windows.Forms.Button
	Friend WithEvents btnHelpZ3Memory As System.Windows.Forms.Button
	Friend WithEvents btnHelpCpuCompatible As System.Windows.Forms.Button
	Friend WithEvents lblChipMemory As System.Windows.Forms.Label
	Friend WithEvents btnHelpFastCopper As System.Windows.Forms.Button
	Friend WithEvents cboKickstartKEY As System.Windows.Forms.ComboBox
	Friend WithEvents lblKickstartKEY As System.Windows.Forms.Label
	Friend WithEvents lblFastMemory As System.Windows.Forms.Label
	Friend WithEvents btnHelpKickstartKEY As System.Windows.Forms.Button
	Friend WithEvents lblConfigs As System.Windows.Forms.Label
	Friend WithEvents lblZ3Memory As System.Windows.Forms.Label
	Friend WithEvents lblBogoMemory As System.Windows.Forms.Label
	Friend WithEvents trkChipMemory As System.Windows.Forms.TrackBar
	Friend WithEvents trkFastMemory As System.Windows.Forms.TrackBar
	Friend WithEvents trkZ3Memory As System.Windows.Forms.TrackBar
	Friend WithEvents cboConfigs As System.Windows.Forms.ComboBox
	Friend WithEvents btnDelete As System.Windows.Forms.Button
	Friend WithEvents lblFileName As System.Windows.Forms.Label
	Friend WithEvents txtFileName As System.Windows.Forms.TextBox
	Friend WithEvents cboScreenMode As System.Windows.Forms.ComboBox
	Friend WithEvents btnHelpSave As System.Windows.Forms.Button
	Friend WithEvents btnHelpDriver As System.Windows.Forms.Button
	Friend WithEvents cboDriver As System.Windows.Forms.ComboBox
	Friend WithEvents lblDriver As System.Windows.Forms.Label
	Friend WithEvents tab9Debug As System.Windows.Forms.TabPage
	Friend WithEvents pnlDebug As System.Windows.Forms.Panel
	Friend WithEvents btnHelpDebugOutput As System.Windows.Forms.Button
	Friend WithEvents chkDebugOutput As System.Windows.Forms.CheckBox
	Friend WithEvents lblDebugOptions As System.Windows.Forms.Label
	Friend WithEvents lblDebugInfo As System.Windows.Forms.Label
	Friend WithEvents radRotateLeft As System.Windows.Forms.RadioButton
	Friend WithEvents lblRotation As System.Windows.Forms.Label
	Friend WithEvents btnHelpRotation As System.Windows.Forms.Button
	Friend WithEvents radRotateRight As System.Windows.Forms.RadioButton
	Friend WithEvents mnuHelp As System.Windows.Forms.MainMenu
	Friend WithEvents pnlRed As System.Windows.Forms.Panel
	Friend WithEvents pnlGreen As System.Windows.Forms.Panel
	Friend WithEvents btnStart As System.Windows.Forms.Button
	Friend WithEvents tabUAE As System.Windows.Forms.TabControl
	Friend WithEvents tab2Chipset As System.Windows.Forms.TabPage
	Friend WithEvents pnlConfigs As System.Windows.Forms.Panel
	Friend WithEvents lblBy As System.Windows.Forms.Label
	Friend WithEvents lblPocketUAEL2 As System.Windows.Forms.Label
	Friend WithEvents lblPocketUAEL As System.Windows.Forms.Label
	Friend WithEvents picFloppy As System.Windows.Forms.PictureBox
	Friend WithEvents lblVersion As System.Windows.Forms.Label
	Friend WithEvents lblURL As System.Windows.Forms.Label
	Friend WithEvents btnSave As System.Windows.Forms.Button
	Friend WithEvents btnHelpConfigs As System.Windows.Forms.Button

End Class
