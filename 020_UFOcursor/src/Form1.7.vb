Option Explicit On
Imports System.Windows.Forms
Imports System.Net.NetworkInformation
Imports System.Math
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.IO


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Plays one embedded clip chosen by its resource name, which must match a Case label exactly.
    ''' </summary>
    Public Sub PlaySoundWave(ByVal waveFile As String)
        ' When Initialized is False the call returns before any resource is read or any stream is
        ' created, so a request made too early is dropped rather than kept for later, and nothing
        ' reaches PlayWaveSound.
        If Not Initialized Then Exit Sub

        ' Starting at Nothing means that a name matching no Case, such as "perc_Ka_F" or
        ' "organ_1C_do_e", leaves stream as Nothing, and that Nothing is what gets passed to
        ' PlayWaveSound and then reaches the Close call below.
        Dim stream As IO.Stream = Nothing

        ' Each case maps a name to the resource of the same name, so adding a clip takes both an
        ' embedded resource and a matching Case line. There are two percussion sets, each with
        ' suffixes 0-9 and A-E (15 clips each), and eight organ notes with the same fifteen
        ' suffixes (8 x 15 = 120), 150 clips in all.
        Select Case waveFile
            ' Only the matched Case runs, so exactly one resource property is read per call and
            ' the other 149 are never touched; every label is distinct, so the order of the Case
            ' lines has no effect on which clip is chosen.
            Case "perc_Ka_0" : stream = My.Resources.perc_Ka_0
            Case "perc_Ka_1" : stream = My.Resources.perc_Ka_1
            Case "perc_Ka_2" : stream = My.Resources.perc_Ka_2
            Case "perc_Ka_3" : stream = My.Resources.perc_Ka_3
            Case "perc_Ka_4" : stream = My.Resources.perc_Ka_4
            Case "perc_Ka_5" : stream = My.Resources.perc_Ka_5
            Case "perc_Ka_6" : stream = My.Resources.perc_Ka_6
            Case "perc_Ka_7" : stream = My.Resources.perc_Ka_7
            Case "perc_Ka_8" : stream = My.Resources.perc_Ka_8
            Case "perc_Ka_9" : stream = My.Resources.perc_Ka_9
            ' The suffixes after 9 continue with A to E, the single uppercase hexadecimal digits
            ' for 10 to 14, so a number from 0 to 14 written as one such digit lands on a case: 12
            ' gives "perc_Ka_C", while 15 would give "F", which has no case.
            Case "perc_Ka_A" : stream = My.Resources.perc_Ka_A
            Case "perc_Ka_B" : stream = My.Resources.perc_Ka_B
            Case "perc_Ka_C" : stream = My.Resources.perc_Ka_C
            Case "perc_Ka_D" : stream = My.Resources.perc_Ka_D
            Case "perc_Ka_E" : stream = My.Resources.perc_Ka_E

            ' This set repeats the Ka set with only the prefix changed, so any suffix that selects
            ' a clip in one set also selects the matching clip in the other.
            Case "perc_Ko_0" : stream = My.Resources.perc_Ko_0
            Case "perc_Ko_1" : stream = My.Resources.perc_Ko_1
            Case "perc_Ko_2" : stream = My.Resources.perc_Ko_2
            Case "perc_Ko_3" : stream = My.Resources.perc_Ko_3
            Case "perc_Ko_4" : stream = My.Resources.perc_Ko_4
            Case "perc_Ko_5" : stream = My.Resources.perc_Ko_5
            Case "perc_Ko_6" : stream = My.Resources.perc_Ko_6
            Case "perc_Ko_7" : stream = My.Resources.perc_Ko_7
            Case "perc_Ko_8" : stream = My.Resources.perc_Ko_8
            Case "perc_Ko_9" : stream = My.Resources.perc_Ko_9
            Case "perc_Ko_A" : stream = My.Resources.perc_Ko_A
            Case "perc_Ko_B" : stream = My.Resources.perc_Ko_B
            Case "perc_Ko_C" : stream = My.Resources.perc_Ko_C
            Case "perc_Ko_D" : stream = My.Resources.perc_Ko_D
            Case "perc_Ko_E" : stream = My.Resources.perc_Ko_E

            ' Organ cases are grouped by suffix, eight notes per group, in the order 1C, 1D, 1E,
            ' 1F, 1G, 2A, 2B, 2C; that order is also the alphabetical order of the note parts
            ' because the numeral before the letter moves from 1 to 2 at A, and only that numeral
            ' tells 1C_do from 2C_do.
            Case "organ_1C_do_0" : stream = My.Resources.organ_1C_do_0
            Case "organ_1D_re_0" : stream = My.Resources.organ_1D_re_0
            Case "organ_1E_mi_0" : stream = My.Resources.organ_1E_mi_0
            Case "organ_1F_fa_0" : stream = My.Resources.organ_1F_fa_0
            Case "organ_1G_so_0" : stream = My.Resources.organ_1G_so_0
            Case "organ_2A_ra_0" : stream = My.Resources.organ_2A_ra_0
            Case "organ_2B_si_0" : stream = My.Resources.organ_2B_si_0
            Case "organ_2C_do_0" : stream = My.Resources.organ_2C_do_0
            ' Each new suffix starts a new group of eight, so the organ case for suffix value s
            ' and note position p (0 for 1C up to 7 for 2C) is number s times 8 plus p among the
            ' organ cases, counting from 0; this one is 1 times 8 plus 0, which is 8.
            Case "organ_1C_do_1" : stream = My.Resources.organ_1C_do_1
            Case "organ_1D_re_1" : stream = My.Resources.organ_1D_re_1
            Case "organ_1E_mi_1" : stream = My.Resources.organ_1E_mi_1
            Case "organ_1F_fa_1" : stream = My.Resources.organ_1F_fa_1
            Case "organ_1G_so_1" : stream = My.Resources.organ_1G_so_1
            Case "organ_2A_ra_1" : stream = My.Resources.organ_2A_ra_1
            Case "organ_2B_si_1" : stream = My.Resources.organ_2B_si_1
            Case "organ_2C_do_1" : stream = My.Resources.organ_2C_do_1
            Case "organ_1C_do_2" : stream = My.Resources.organ_1C_do_2
            Case "organ_1D_re_2" : stream = My.Resources.organ_1D_re_2
            Case "organ_1E_mi_2" : stream = My.Resources.organ_1E_mi_2
            Case "organ_1F_fa_2" : stream = My.Resources.organ_1F_fa_2
            Case "organ_1G_so_2" : stream = My.Resources.organ_1G_so_2
            Case "organ_2A_ra_2" : stream = My.Resources.organ_2A_ra_2
            Case "organ_2B_si_2" : stream = My.Resources.organ_2B_si_2
            Case "organ_2C_do_2" : stream = My.Resources.organ_2C_do_2
            Case "organ_1C_do_3" : stream = My.Resources.organ_1C_do_3
            Case "organ_1D_re_3" : stream = My.Resources.organ_1D_re_3
            Case "organ_1E_mi_3" : stream = My.Resources.organ_1E_mi_3
            Case "organ_1F_fa_3" : stream = My.Resources.organ_1F_fa_3
            Case "organ_1G_so_3" : stream = My.Resources.organ_1G_so_3
            Case "organ_2A_ra_3" : stream = My.Resources.organ_2A_ra_3
            Case "organ_2B_si_3" : stream = My.Resources.organ_2B_si_3
            Case "organ_2C_do_3" : stream = My.Resources.organ_2C_do_3
            Case "organ_1C_do_4" : stream = My.Resources.organ_1C_do_4
            Case "organ_1D_re_4" : stream = My.Resources.organ_1D_re_4
            Case "organ_1E_mi_4" : stream = My.Resources.organ_1E_mi_4
            Case "organ_1F_fa_4" : stream = My.Resources.organ_1F_fa_4
            Case "organ_1G_so_4" : stream = My.Resources.organ_1G_so_4
            Case "organ_2A_ra_4" : stream = My.Resources.organ_2A_ra_4
            Case "organ_2B_si_4" : stream = My.Resources.organ_2B_si_4
            Case "organ_2C_do_4" : stream = My.Resources.organ_2C_do_4
            Case "organ_1C_do_5" : stream = My.Resources.organ_1C_do_5
            Case "organ_1D_re_5" : stream = My.Resources.organ_1D_re_5
            Case "organ_1E_mi_5" : stream = My.Resources.organ_1E_mi_5
            Case "organ_1F_fa_5" : stream = My.Resources.organ_1F_fa_5
            Case "organ_1G_so_5" : stream = My.Resources.organ_1G_so_5
            Case "organ_2A_ra_5" : stream = My.Resources.organ_2A_ra_5
            Case "organ_2B_si_5" : stream = My.Resources.organ_2B_si_5
            Case "organ_2C_do_5" : stream = My.Resources.organ_2C_do_5
            Case "organ_1C_do_6" : stream = My.Resources.organ_1C_do_6
            Case "organ_1D_re_6" : stream = My.Resources.organ_1D_re_6
            Case "organ_1E_mi_6" : stream = My.Resources.organ_1E_mi_6
            Case "organ_1F_fa_6" : stream = My.Resources.organ_1F_fa_6
            Case "organ_1G_so_6" : stream = My.Resources.organ_1G_so_6
            Case "organ_2A_ra_6" : stream = My.Resources.organ_2A_ra_6
            Case "organ_2B_si_6" : stream = My.Resources.organ_2B_si_6
            Case "organ_2C_do_6" : stream = My.Resources.organ_2C_do_6
            Case "organ_1C_do_7" : stream = My.Resources.organ_1C_do_7
            Case "organ_1D_re_7" : stream = My.Resources.organ_1D_re_7
            Case "organ_1E_mi_7" : stream = My.Resources.organ_1E_mi_7
            Case "organ_1F_fa_7" : stream = My.Resources.organ_1F_fa_7
            Case "organ_1G_so_7" : stream = My.Resources.organ_1G_so_7
            Case "organ_2A_ra_7" : stream = My.Resources.organ_2A_ra_7
            Case "organ_2B_si_7" : stream = My.Resources.organ_2B_si_7
            Case "organ_2C_do_7" : stream = My.Resources.organ_2C_do_7
            Case "organ_1C_do_8" : stream = My.Resources.organ_1C_do_8
            Case "organ_1D_re_8" : stream = My.Resources.organ_1D_re_8
            Case "organ_1E_mi_8" : stream = My.Resources.organ_1E_mi_8
            Case "organ_1F_fa_8" : stream = My.Resources.organ_1F_fa_8
            Case "organ_1G_so_8" : stream = My.Resources.organ_1G_so_8
            Case "organ_2A_ra_8" : stream = My.Resources.organ_2A_ra_8
            Case "organ_2B_si_8" : stream = My.Resources.organ_2B_si_8
            Case "organ_2C_do_8" : stream = My.Resources.organ_2C_do_8
            Case "organ_1C_do_9" : stream = My.Resources.organ_1C_do_9
            Case "organ_1D_re_9" : stream = My.Resources.organ_1D_re_9
            Case "organ_1E_mi_9" : stream = My.Resources.organ_1E_mi_9
            Case "organ_1F_fa_9" : stream = My.Resources.organ_1F_fa_9
            Case "organ_1G_so_9" : stream = My.Resources.organ_1G_so_9
            Case "organ_2A_ra_9" : stream = My.Resources.organ_2A_ra_9
            Case "organ_2B_si_9" : stream = My.Resources.organ_2B_si_9
            Case "organ_2C_do_9" : stream = My.Resources.organ_2C_do_9
            ' Suffix A follows 9 here as it does in the percussion sets, so the organ groups run
            ' through the same fifteen suffixes in the same order, ten digit groups and then five
            ' letter groups.
            Case "organ_1C_do_A" : stream = My.Resources.organ_1C_do_A
            Case "organ_1D_re_A" : stream = My.Resources.organ_1D_re_A
            Case "organ_1E_mi_A" : stream = My.Resources.organ_1E_mi_A
            Case "organ_1F_fa_A" : stream = My.Resources.organ_1F_fa_A
            Case "organ_1G_so_A" : stream = My.Resources.organ_1G_so_A
            Case "organ_2A_ra_A" : stream = My.Resources.organ_2A_ra_A
            Case "organ_2B_si_A" : stream = My.Resources.organ_2B_si_A
            Case "organ_2C_do_A" : stream = My.Resources.organ_2C_do_A
            ' Worked example: "organ_2A_ra_B" has suffix B, value 11, and note 2A at position 5,
            ' so it is organ case 11 times 8 plus 5, which is 93, the sixth case of this group.
            Case "organ_1C_do_B" : stream = My.Resources.organ_1C_do_B
            Case "organ_1D_re_B" : stream = My.Resources.organ_1D_re_B
            Case "organ_1E_mi_B" : stream = My.Resources.organ_1E_mi_B
            Case "organ_1F_fa_B" : stream = My.Resources.organ_1F_fa_B
            Case "organ_1G_so_B" : stream = My.Resources.organ_1G_so_B
            Case "organ_2A_ra_B" : stream = My.Resources.organ_2A_ra_B
            Case "organ_2B_si_B" : stream = My.Resources.organ_2B_si_B
            Case "organ_2C_do_B" : stream = My.Resources.organ_2C_do_B
            Case "organ_1C_do_C" : stream = My.Resources.organ_1C_do_C
            Case "organ_1D_re_C" : stream = My.Resources.organ_1D_re_C
            Case "organ_1E_mi_C" : stream = My.Resources.organ_1E_mi_C
            Case "organ_1F_fa_C" : stream = My.Resources.organ_1F_fa_C
            Case "organ_1G_so_C" : stream = My.Resources.organ_1G_so_C
            Case "organ_2A_ra_C" : stream = My.Resources.organ_2A_ra_C
            Case "organ_2B_si_C" : stream = My.Resources.organ_2B_si_C
            Case "organ_2C_do_C" : stream = My.Resources.organ_2C_do_C
            Case "organ_1C_do_D" : stream = My.Resources.organ_1C_do_D
            Case "organ_1D_re_D" : stream = My.Resources.organ_1D_re_D
            Case "organ_1E_mi_D" : stream = My.Resources.organ_1E_mi_D
            Case "organ_1F_fa_D" : stream = My.Resources.organ_1F_fa_D
            Case "organ_1G_so_D" : stream = My.Resources.organ_1G_so_D
            Case "organ_2A_ra_D" : stream = My.Resources.organ_2A_ra_D
            Case "organ_2B_si_D" : stream = My.Resources.organ_2B_si_D
            Case "organ_2C_do_D" : stream = My.Resources.organ_2C_do_D
            ' This is the last group, suffix E with value 14, and its final note 2C gives 14 times
            ' 8 plus 7, which is 119, the last of the 120 organ cases counted from 0.
            Case "organ_1C_do_E" : stream = My.Resources.organ_1C_do_E
            Case "organ_1D_re_E" : stream = My.Resources.organ_1D_re_E
            Case "organ_1E_mi_E" : stream = My.Resources.organ_1E_mi_E
            Case "organ_1F_fa_E" : stream = My.Resources.organ_1F_fa_E
            Case "organ_1G_so_E" : stream = My.Resources.organ_1G_so_E
            Case "organ_2A_ra_E" : stream = My.Resources.organ_2A_ra_E
            Case "organ_2B_si_E" : stream = My.Resources.organ_2B_si_E
            Case "organ_2C_do_E" : stream = My.Resources.organ_2C_do_E
        End Select
        ' The stream is closed as soon as this call returns, so PlayWaveSound must finish reading
        ' it by then; anything still reading it afterwards would find it closed.
        PlayWaveSound(stream)
        ' Close runs only on the normal path: there is no Try or Finally around the call, so if
        ' PlayWaveSound raises an exception the stream is not closed here.
        stream.Close()
    End Sub


    ''' <summary>
    ''' Stops the current sound through StopWaveSound, and like PlaySoundWave does nothing before
    ''' Initialized is set.
    ''' </summary>
    Public Sub StopSoundWave()
        ' Initialized is read on every call and not cached, so once it becomes True, later stop
        ' requests pass straight through without any further setup in this method.
        If Not Initialized Then Exit Sub
        ' StopWaveSound takes no clip name, so stopping does not depend on which of the 150 names
        ' was last passed to PlaySoundWave, and the same call serves both the percussion and the
        ' organ clips.
        StopWaveSound()
    End Sub

End Class
