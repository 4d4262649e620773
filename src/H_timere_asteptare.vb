''' <summary>
''' Blocks the caller, while still pumping UI events, until a timer on forma_masa is disabled.
''' </summary>
Module H_timere_asteptare
    Sub asteptare()
        Dim k As Integer
        Dim varianta_rand As Byte
        varianta_rand = Int(Rnd() * 3) + 1
        For k = 1 To 3
            ' The interval is 100 ms times the checked animation option times a random 1 to 3, so
            ' option 2 with a draw of 3 gives 600 ms.
            If optiune_animatie(k).Checked = True Then forma_masa.timer_animatie.Interval = k * 100 * varianta_rand
        Next
        forma_masa.timer_animatie.Enabled = True
        Do While forma_masa.timer_animatie.Enabled = True
            Application.DoEvents()
        Loop
    End Sub
    Sub asteptare_impartire_carti()
        forma_masa.timer_impartire_carti.Enabled = True
        Do While forma_masa.timer_impartire_carti.Enabled = True
            Application.DoEvents()
        Loop
    End Sub
End Module
