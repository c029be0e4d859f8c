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

End Class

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
                ' The value's bytes are decoded as UTF-16, using the byte count the registry
                ' reported.
                value = System.Text.Encoding.Unicode.GetString(bytes, 0, bytes.Length)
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
