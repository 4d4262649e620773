''' <summary>
''' Reads an index from a control name and counts an unfinished game in the top table.
''' </summary>
Module I_parte_comuna

    Function determinare_index(ByVal control As Control, ByVal nr_crt As Byte) As Byte
        ' Takes the name from character nr_crt to the end, so "label5" with 6 gives 5.
        Return CInt(Mid(control.Name, nr_crt))
    End Function

    Sub verificare_joc_inceput()
        If joc_inceput = True Then
            ' For n players these are the intrerupte and total_jocuri entries, 18 and 22 for 4
            ' players.
            vector_top(14 + nr_jucatori) = vector_top(14 + nr_jucatori) + 1
            vector_top(18 + nr_jucatori) = vector_top(18 + nr_jucatori) + 1
            actualizare_top_joc()
            salvare_top_joc()
        End If
    End Sub

End Module
