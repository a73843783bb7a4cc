Imports Microsoft.Win32

Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form

#Region "Constants, structures, and WinAPI declarations"

#End Region

#Region "Play/stop sound wave routines"
    ''' <summary>
    ''' Plays one embedded sound picked by its resource name. The name must match a Case label below
    ''' exactly as written. This switch is the only link between a name and a resource, so adding a
    ''' sound resource also means adding its Case line here.
    ''' </summary>
    Private Sub PlaySoundWave(ByVal waveFile As String)
        ' Returns before any resource stream is opened, so an early call leaves nothing to close.
        If Not Initialized Then Exit Sub

        ' Only a matching Case assigns this, so callers must pass one of the names listed below.
        Dim wavStream As IO.Stream = Nothing
        ' Percussion names are perc_Ka_ or perc_Ko_ followed by one of the 15 suffixes 0-9 and
        ' A-E, so there are 2 × 15 = 30 percussion names.
        Select Case waveFile
            ' Select Case tests the labels in order and takes the first one equal to waveFile.
            ' Every label here is distinct, so reordering these lines would not change which
            ' resource a name picks. Each Case chooses and assigns in one statement, so a matching
            ' name never reaches a later label.
            Case "perc_Ka_0" : wavStream = My.Resources.perc_Ka_0
            Case "perc_Ka_1" : wavStream = My.Resources.perc_Ka_1
            Case "perc_Ka_2" : wavStream = My.Resources.perc_Ka_2
            Case "perc_Ka_3" : wavStream = My.Resources.perc_Ka_3
            Case "perc_Ka_4" : wavStream = My.Resources.perc_Ka_4
            Case "perc_Ka_5" : wavStream = My.Resources.perc_Ka_5
            Case "perc_Ka_6" : wavStream = My.Resources.perc_Ka_6
            Case "perc_Ka_7" : wavStream = My.Resources.perc_Ka_7
            Case "perc_Ka_8" : wavStream = My.Resources.perc_Ka_8
            Case "perc_Ka_9" : wavStream = My.Resources.perc_Ka_9
            ' The letter suffixes follow straight after 9 in the same Ka family, so the fifteen Ka
            ' lines run 0 through 9 and then A through E. Select Case compares strings by the
            ' file's Option Compare setting, and that setting decides whether a lowercase letter
            ' would also match.
            Case "perc_Ka_A" : wavStream = My.Resources.perc_Ka_A
            Case "perc_Ka_B" : wavStream = My.Resources.perc_Ka_B
            Case "perc_Ka_C" : wavStream = My.Resources.perc_Ka_C
            Case "perc_Ka_D" : wavStream = My.Resources.perc_Ka_D
            Case "perc_Ka_E" : wavStream = My.Resources.perc_Ka_E
            ' The Ko block repeats the Ka block suffix for suffix, so swapping Ka for Ko in a
            ' valid name always gives another valid name, for example perc_Ka_7 and perc_Ko_7.
            Case "perc_Ko_0" : wavStream = My.Resources.perc_Ko_0
            Case "perc_Ko_1" : wavStream = My.Resources.perc_Ko_1
            Case "perc_Ko_2" : wavStream = My.Resources.perc_Ko_2
            Case "perc_Ko_3" : wavStream = My.Resources.perc_Ko_3
            Case "perc_Ko_4" : wavStream = My.Resources.perc_Ko_4
            Case "perc_Ko_5" : wavStream = My.Resources.perc_Ko_5
            Case "perc_Ko_6" : wavStream = My.Resources.perc_Ko_6
            Case "perc_Ko_7" : wavStream = My.Resources.perc_Ko_7
            Case "perc_Ko_8" : wavStream = My.Resources.perc_Ko_8
            Case "perc_Ko_9" : wavStream = My.Resources.perc_Ko_9
            Case "perc_Ko_A" : wavStream = My.Resources.perc_Ko_A
            Case "perc_Ko_B" : wavStream = My.Resources.perc_Ko_B
            Case "perc_Ko_C" : wavStream = My.Resources.perc_Ko_C
            Case "perc_Ko_D" : wavStream = My.Resources.perc_Ko_D
            ' perc_Ko_E closes the percussion part. No percussion label uses a suffix past E, so a
            ' name such as perc_Ko_F matches nothing.
            Case "perc_Ko_E" : wavStream = My.Resources.perc_Ko_E
            ' Organ names come in groups of eight notes, 1C_do through 2C_do, and each group
            ' shares one suffix from 0-9 and A-E. That gives 8 × 15 = 120 organ names, or 150
            ' sounds in all with the percussion.
            Case "organ_1C_do_0" : wavStream = My.Resources.organ_1C_do_0
            ' Inside one organ group the note part runs 1C_do, 1D_re, 1E_mi, 1F_fa, 1G_so and then
            ' 2A_ra, 2B_si, 2C_do, so the leading digit changes between the fifth and sixth notes.
            ' For example, the sixth note with suffix 3 is organ_2A_ra_3, not organ_1A_ra_3.
            Case "organ_1D_re_0" : wavStream = My.Resources.organ_1D_re_0
            Case "organ_1E_mi_0" : wavStream = My.Resources.organ_1E_mi_0
            Case "organ_1F_fa_0" : wavStream = My.Resources.organ_1F_fa_0
            Case "organ_1G_so_0" : wavStream = My.Resources.organ_1G_so_0
            Case "organ_2A_ra_0" : wavStream = My.Resources.organ_2A_ra_0
            Case "organ_2B_si_0" : wavStream = My.Resources.organ_2B_si_0
            ' 1C_do and 2C_do share the letters C_do, so the digit in front is the only part of
            ' the name that tells the first and eighth notes of a group apart.
            Case "organ_2C_do_0" : wavStream = My.Resources.organ_2C_do_0
            ' The organ part is laid out group by group, which the percussion part is not: all
            ' eight notes of one suffix come first, then all eight of the next, so the suffix
            ' changes every eighth line.
            Case "organ_1C_do_1" : wavStream = My.Resources.organ_1C_do_1
            Case "organ_1D_re_1" : wavStream = My.Resources.organ_1D_re_1
            Case "organ_1E_mi_1" : wavStream = My.Resources.organ_1E_mi_1
            Case "organ_1F_fa_1" : wavStream = My.Resources.organ_1F_fa_1
            Case "organ_1G_so_1" : wavStream = My.Resources.organ_1G_so_1
            Case "organ_2A_ra_1" : wavStream = My.Resources.organ_2A_ra_1
            Case "organ_2B_si_1" : wavStream = My.Resources.organ_2B_si_1
            Case "organ_2C_do_1" : wavStream = My.Resources.organ_2C_do_1
            Case "organ_1C_do_2" : wavStream = My.Resources.organ_1C_do_2
            Case "organ_1D_re_2" : wavStream = My.Resources.organ_1D_re_2
            Case "organ_1E_mi_2" : wavStream = My.Resources.organ_1E_mi_2
            Case "organ_1F_fa_2" : wavStream = My.Resources.organ_1F_fa_2
            Case "organ_1G_so_2" : wavStream = My.Resources.organ_1G_so_2
            Case "organ_2A_ra_2" : wavStream = My.Resources.organ_2A_ra_2
            Case "organ_2B_si_2" : wavStream = My.Resources.organ_2B_si_2
            Case "organ_2C_do_2" : wavStream = My.Resources.organ_2C_do_2
            Case "organ_1C_do_3" : wavStream = My.Resources.organ_1C_do_3
            Case "organ_1D_re_3" : wavStream = My.Resources.organ_1D_re_3
            Case "organ_1E_mi_3" : wavStream = My.Resources.organ_1E_mi_3
            Case "organ_1F_fa_3" : wavStream = My.Resources.organ_1F_fa_3
            Case "organ_1G_so_3" : wavStream = My.Resources.organ_1G_so_3
            Case "organ_2A_ra_3" : wavStream = My.Resources.organ_2A_ra_3
            Case "organ_2B_si_3" : wavStream = My.Resources.organ_2B_si_3
            Case "organ_2C_do_3" : wavStream = My.Resources.organ_2C_do_3
            Case "organ_1C_do_4" : wavStream = My.Resources.organ_1C_do_4
            Case "organ_1D_re_4" : wavStream = My.Resources.organ_1D_re_4
            Case "organ_1E_mi_4" : wavStream = My.Resources.organ_1E_mi_4
            Case "organ_1F_fa_4" : wavStream = My.Resources.organ_1F_fa_4
            Case "organ_1G_so_4" : wavStream = My.Resources.organ_1G_so_4
            Case "organ_2A_ra_4" : wavStream = My.Resources.organ_2A_ra_4
            Case "organ_2B_si_4" : wavStream = My.Resources.organ_2B_si_4
            Case "organ_2C_do_4" : wavStream = My.Resources.organ_2C_do_4
            ' An organ label's position follows from its suffix and note. Count organ_1C_do_0 as
            ' position 0 and read the letter suffixes A to E as 10 to 14 for this count only; the
            ' label then sits at 8 × suffix plus the note's index in its group. For suffix 5 and
            ' note 1C_do that gives 8 × 5 + 0 = 40.
            Case "organ_1C_do_5" : wavStream = My.Resources.organ_1C_do_5
            Case "organ_1D_re_5" : wavStream = My.Resources.organ_1D_re_5
            Case "organ_1E_mi_5" : wavStream = My.Resources.organ_1E_mi_5
            Case "organ_1F_fa_5" : wavStream = My.Resources.organ_1F_fa_5
            Case "organ_1G_so_5" : wavStream = My.Resources.organ_1G_so_5
            Case "organ_2A_ra_5" : wavStream = My.Resources.organ_2A_ra_5
            Case "organ_2B_si_5" : wavStream = My.Resources.organ_2B_si_5
            Case "organ_2C_do_5" : wavStream = My.Resources.organ_2C_do_5
            Case "organ_1C_do_6" : wavStream = My.Resources.organ_1C_do_6
            Case "organ_1D_re_6" : wavStream = My.Resources.organ_1D_re_6
            Case "organ_1E_mi_6" : wavStream = My.Resources.organ_1E_mi_6
            Case "organ_1F_fa_6" : wavStream = My.Resources.organ_1F_fa_6
            Case "organ_1G_so_6" : wavStream = My.Resources.organ_1G_so_6
            Case "organ_2A_ra_6" : wavStream = My.Resources.organ_2A_ra_6
            Case "organ_2B_si_6" : wavStream = My.Resources.organ_2B_si_6
            Case "organ_2C_do_6" : wavStream = My.Resources.organ_2C_do_6
            Case "organ_1C_do_7" : wavStream = My.Resources.organ_1C_do_7
            Case "organ_1D_re_7" : wavStream = My.Resources.organ_1D_re_7
            Case "organ_1E_mi_7" : wavStream = My.Resources.organ_1E_mi_7
            Case "organ_1F_fa_7" : wavStream = My.Resources.organ_1F_fa_7
            Case "organ_1G_so_7" : wavStream = My.Resources.organ_1G_so_7
            Case "organ_2A_ra_7" : wavStream = My.Resources.organ_2A_ra_7
            Case "organ_2B_si_7" : wavStream = My.Resources.organ_2B_si_7
            Case "organ_2C_do_7" : wavStream = My.Resources.organ_2C_do_7
            Case "organ_1C_do_8" : wavStream = My.Resources.organ_1C_do_8
            Case "organ_1D_re_8" : wavStream = My.Resources.organ_1D_re_8
            Case "organ_1E_mi_8" : wavStream = My.Resources.organ_1E_mi_8
            Case "organ_1F_fa_8" : wavStream = My.Resources.organ_1F_fa_8
            Case "organ_1G_so_8" : wavStream = My.Resources.organ_1G_so_8
            Case "organ_2A_ra_8" : wavStream = My.Resources.organ_2A_ra_8
            Case "organ_2B_si_8" : wavStream = My.Resources.organ_2B_si_8
            Case "organ_2C_do_8" : wavStream = My.Resources.organ_2C_do_8
            ' Suffix 9 is the last digit group. After these eight lines the suffix goes on as a
            ' letter, not as 10.
            Case "organ_1C_do_9" : wavStream = My.Resources.organ_1C_do_9
            Case "organ_1D_re_9" : wavStream = My.Resources.organ_1D_re_9
            Case "organ_1E_mi_9" : wavStream = My.Resources.organ_1E_mi_9
            Case "organ_1F_fa_9" : wavStream = My.Resources.organ_1F_fa_9
            Case "organ_1G_so_9" : wavStream = My.Resources.organ_1G_so_9
            Case "organ_2A_ra_9" : wavStream = My.Resources.organ_2A_ra_9
            Case "organ_2B_si_9" : wavStream = My.Resources.organ_2B_si_9
            Case "organ_2C_do_9" : wavStream = My.Resources.organ_2C_do_9
            ' The letter groups keep the same eight-note layout, so organ_1C_do_A comes right
            ' after organ_2C_do_9. By the count above it is at position 8 × 10 + 0 = 80.
            Case "organ_1C_do_A" : wavStream = My.Resources.organ_1C_do_A
            Case "organ_1D_re_A" : wavStream = My.Resources.organ_1D_re_A
            Case "organ_1E_mi_A" : wavStream = My.Resources.organ_1E_mi_A
            Case "organ_1F_fa_A" : wavStream = My.Resources.organ_1F_fa_A
            Case "organ_1G_so_A" : wavStream = My.Resources.organ_1G_so_A
            Case "organ_2A_ra_A" : wavStream = My.Resources.organ_2A_ra_A
            Case "organ_2B_si_A" : wavStream = My.Resources.organ_2B_si_A
            Case "organ_2C_do_A" : wavStream = My.Resources.organ_2C_do_A
            Case "organ_1C_do_B" : wavStream = My.Resources.organ_1C_do_B
            Case "organ_1D_re_B" : wavStream = My.Resources.organ_1D_re_B
            Case "organ_1E_mi_B" : wavStream = My.Resources.organ_1E_mi_B
            Case "organ_1F_fa_B" : wavStream = My.Resources.organ_1F_fa_B
            Case "organ_1G_so_B" : wavStream = My.Resources.organ_1G_so_B
            Case "organ_2A_ra_B" : wavStream = My.Resources.organ_2A_ra_B
            Case "organ_2B_si_B" : wavStream = My.Resources.organ_2B_si_B
            Case "organ_2C_do_B" : wavStream = My.Resources.organ_2C_do_B
            Case "organ_1C_do_C" : wavStream = My.Resources.organ_1C_do_C
            Case "organ_1D_re_C" : wavStream = My.Resources.organ_1D_re_C
            Case "organ_1E_mi_C" : wavStream = My.Resources.organ_1E_mi_C
            Case "organ_1F_fa_C" : wavStream = My.Resources.organ_1F_fa_C
            Case "organ_1G_so_C" : wavStream = My.Resources.organ_1G_so_C
            Case "organ_2A_ra_C" : wavStream = My.Resources.organ_2A_ra_C
            Case "organ_2B_si_C" : wavStream = My.Resources.organ_2B_si_C
            Case "organ_2C_do_C" : wavStream = My.Resources.organ_2C_do_C
            Case "organ_1C_do_D" : wavStream = My.Resources.organ_1C_do_D
            Case "organ_1D_re_D" : wavStream = My.Resources.organ_1D_re_D
            Case "organ_1E_mi_D" : wavStream = My.Resources.organ_1E_mi_D
            Case "organ_1F_fa_D" : wavStream = My.Resources.organ_1F_fa_D
            Case "organ_1G_so_D" : wavStream = My.Resources.organ_1G_so_D
            Case "organ_2A_ra_D" : wavStream = My.Resources.organ_2A_ra_D
            Case "organ_2B_si_D" : wavStream = My.Resources.organ_2B_si_D
            Case "organ_2C_do_D" : wavStream = My.Resources.organ_2C_do_D
            ' Suffix E is the last organ group. Giving the organ another suffix would take eight
            ' new Case lines, one per note, each with its own resource.
            Case "organ_1C_do_E" : wavStream = My.Resources.organ_1C_do_E
            Case "organ_1D_re_E" : wavStream = My.Resources.organ_1D_re_E
            Case "organ_1E_mi_E" : wavStream = My.Resources.organ_1E_mi_E
            Case "organ_1F_fa_E" : wavStream = My.Resources.organ_1F_fa_E
            Case "organ_1G_so_E" : wavStream = My.Resources.organ_1G_so_E
            Case "organ_2A_ra_E" : wavStream = My.Resources.organ_2A_ra_E
            Case "organ_2B_si_E" : wavStream = My.Resources.organ_2B_si_E
            ' There is no Case Else, so every path through the Select, matched or not, goes on to
            ' the PlayWaveSound call below. When no label matches, wavStream is still Nothing when
            ' it is passed on, and the later wavStream.Close() call on Nothing raises a
            ' NullReferenceException.
            Case "organ_2C_do_E" : wavStream = My.Resources.organ_2C_do_E
        End Select
        ' Each call reads the sound afresh from My.Resources, so closing the stream below does not
        ' keep the same sound from playing again next time.
        PlayWaveSound(wavStream)
        ' The stream is closed as soon as PlayWaveSound returns, so PlayWaveSound must have
        ' finished reading it, or hold its own copy of the data, by then.
        wavStream.Close()
    End Sub

    ''' <summary>
    ''' Stops the sound that is playing, behind the same setup guard as PlaySoundWave.
    ''' </summary>
    Private Sub StopSoundWave()
        ' When Initialized is False this returns at once without reaching StopWaveSound, in the
        ' same way as PlaySoundWave. Both routines can therefore be called early, and nothing
        ' happens.
        If Not Initialized Then Exit Sub

        ' StopWaveSound is given no name and no stream, so it does not depend on which sound was
        ' last picked. Any call that comes after a play finds the stream already closed by
        ' PlaySoundWave, so stopping cannot rely on that stream still being open.
        StopWaveSound()
    End Sub
#End Region

End Class
