' Plays WAV data from a stream through the Windows winmm PlaySound call, and maps keyboard input
' on the form's two buttons to quit, settings, restart, panel toggling and numbered actions. The
' WAV bytes are copied into the shared waveBuffer and pinned by gcHandle, and both stay alive
' until StopWaveSound purges playback and releases them. A restart is requested by setting
' Label_Restart's text to "Restart", which its TextChanged handler turns into a call to
' Form1_ReStartProc.
Imports System.IO
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Wav Sound Play"

    <DllImport("winmm.dll", CharSet:=CharSet.Auto)> _
    Private Shared Function PlaySound(ByVal pszSound As IntPtr, ByVal hmod As IntPtr, ByVal fdwSound As PlaySoundFlags) As Boolean
    End Function

    <Flags()> _
    Public Enum PlaySoundFlags
        ''' <summary>
        ''' Values are bit flags and are combined with Or, so SND_MEMORY Or SND_ASYNC gives 4 + 1 =
        ''' 5.
        ''' </summary>
        SND_SYNC = 0
        SND_ASYNC = 1           'play asynchronously
        SND_NODEFAULT = 2
        SND_MEMORY = 4          ' lpszSoundName points to a memory file
        SND_LOOP = 8            ' loop the sound until next sndPlaySound
        SND_NOSTOP = 16         ' don't stop any currently playing sound
        SND_NOWAIT = &H2000
        SND_ALIAS = &H10000     ' name is a WIN.INI [sounds] entry
        SND_ALIAS_ID = &H110000 ' name is a WIN.INI [sounds] entry identifier
        SND_FILENAME = &H20000  ' name is a file name
        SND_RESOURCE = &H40004  ' name is a resource name or atom
        SND_PURGE = &H40
        SND_APPLICATION = &H80  ' look for application specific association
    End Enum

    Public Sub PlayWaveSound(ByVal strm As Stream)
        ' Any earlier sound is stopped first so its pinned buffer is released before waveBuffer is
        ' replaced.
        If Not waveBuffer Is Nothing Then StopWaveSound()

        ' The buffer gets strm.Length bytes, so the stream should be at its start for the whole
        ' WAV image to be read.
        ReDim waveBuffer(strm.Length - 1)
        strm.Read(waveBuffer, 0, waveBuffer.Length)

        ' Pinning keeps the GC from moving the array while PlaySound reads it asynchronously after
        ' this method returns.
        gcHandle = GCHandle.Alloc(waveBuffer, GCHandleType.Pinned)
        PlaySound(gcHandle.AddrOfPinnedObject, System.IntPtr.Zero, PlaySoundFlags.SND_MEMORY Or PlaySoundFlags.SND_ASYNC)
    End Sub

    Public Sub StopWaveSound()
        If waveBuffer Is Nothing Then Exit Sub

        ' Playback is purged before the handle is freed so the native side no longer reads memory
        ' that is about to be unpinned.
        PlaySound(System.IntPtr.Zero, System.IntPtr.Zero, PlaySoundFlags.SND_PURGE)
        gcHandle.Free()
        waveBuffer = Nothing
    End Sub

#End Region

#Region "Form Quit variables"

#End Region

    ''' <summary>
    ''' Runs only for keys pressed while Button1 or Button2 has focus.
    ''' </summary>
    Private Sub Form1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown, Button2.KeyDown
        ' While the settings form is available and the label's text does not convert to True, any
        ' key just brings FormSettings to the front.
        If formSettingsAvail AndAlso Not (LabelSettingsAllowToEndUser.Text) = True Then
            FormSettings.Select()
            Exit Sub

        ElseIf Initialized = False Then
            ' Keys are ignored until the form has finished initializing.
            Exit Sub

        Else
            Select Case e.KeyCode
                Case Keys.End, Keys.D9, Keys.E, Keys.Q, Keys.NumPad9, Keys.F9
                    Me.Close()
                    Application.Exit()

                Case Keys.Escape, Keys.D8, Keys.A, Keys.S, Keys.NumPad8, Keys.F8
                    'First 'call' of the Settings Process:
                    If (LabelSettingsAllowToEndUser.Text) = True Then
                        'Do Nothing
                    Else
                        ' The timers are stopped and disposed and the main form is hidden before
                        ' the settings form is shown.
                        Timer1_miliSec.Stop()
                        Timer1_miliSec.Dispose()
                        Timer1_miliSecDX.Enabled = False
                        Timer1_miliSecDX.Dispose()
                        Me.WindowState = FormWindowState.Minimized
                        Me.TopMost = False
                        Me.Visible = False
                    End If


                    'Second 'call' MainForm has to be minimized and 'Visible=False':
                    FormSettings.Show()
                    FormSettings.Select()

                    'Third:
                    If Quit_UnSAVE = True Then
                        ' Quits the application if Quit_UnSAVE was set.
                        Me.Close()
                        Application.Exit()

                    Else
                        'Do nothing
                    End If

                Case Keys.Home, Keys.D7, Keys.R, Keys.Z, Keys.NumPad7, Keys.F7
                    ' Only sets the label text; the restart itself runs in
                    ' Label_Restart_TextChanged.
                    Label_Restart.Text = "Restart"

                Case Keys.PageUp, Keys.PageDown, Keys.Add, Keys.Subtract, Keys.Oemplus, Keys.OemMinus
                    ' The same keys show or hide the button panel; when hiding it, focus moves
                    ' back to the form.
                    If TableLayoutPanel1.Visible = False Then
                        Me.TableLayoutPanel1.Visible = True
                        Me.Button1.Enabled = True
                        Me.Button2.Enabled = True
                        Me.Label_Message.Visible = True
                        Me.Button1.Select()
                    Else
                        Me.TableLayoutPanel1.Visible = False
                        Me.Button1.Enabled = False
                        Me.Button2.Enabled = False
                        Me.Label_Message.Visible = False
                        Me.Select()
                        Me.Focus()
                        Me.Activate()
                    End If

                ' Digit, numpad and function keys 1 to 6 each call the same action.
                Case Keys.D1, Keys.NumPad1, Keys.F1
                    SelectProc()

                Case Keys.D2, Keys.NumPad2, Keys.F2
                    TickProcess()

                Case Keys.D3, Keys.NumPad3, Keys.F3
                    SpeedChange()

                Case Keys.D4, Keys.NumPad4, Keys.F4
                    ModeChange()

                Case Keys.D5, Keys.NumPad5, Keys.F5
                    MacroStartExit()

                Case Keys.D6, Keys.NumPad6, Keys.F6
                    SettingStart()

            End Select
        End If
    End Sub

    Private Sub Label_Restart_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Restart.TextChanged
        ' No restart happens while ReadingSW is True.
        If ReadingSW = True Then
            Exit Sub
        ElseIf Label_Restart.Text = "Restart" Then
            Form1_ReStartProc()
        End If
    End Sub

End Class
