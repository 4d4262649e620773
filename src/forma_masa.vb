Imports System.Windows.Forms 'importarea librariei Windows.Forms
Imports System.Drawing

'========================================================================================
Partial Public Class forma_masa
    Inherits System.Windows.Forms.Form

    '========================================================================================
    Private Sub forma_masa_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' verificare_joc_inceput runs before the other windows close; End then stops the process
        ' at once, so no further form events run.
        verificare_joc_inceput()
        forma_optiuni.Close()
        forma_top.Close()
        End 'inchiderea aplicatiei
    End Sub

    '========================================================================================
    'evenimentul LOAD
    Private Sub forma_masa_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Seeds Rnd from the system timer so each run deals differently; it must run before any
        ' Rnd call.
        Randomize() 'generatorul de numere aleatoare

        initializare_vectori_grafici() 'se initializeaza vectorii grafici

        forma_optiuni.initializare_forma_optiuni() 'se initializeaza forma de optiuni si gasirea vectorului de carti persistente
        forma_top.initializare_forma_top() 'se initializeaza forma top recorduri

    End Sub

    '========================================================================================
    'optiunea TOP din meniu
    Private Sub menu_top_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_top.Click
        forma_top.Visible = True 'forma top recorduri devine vizibila
        ' Disabling the table keeps card and bid clicks out while the top-scores window is open.
        Me.Enabled = False
    End Sub

    '========================================================================================
    'optiunea PERSONALIZARE din meniu
    Private Sub menu_personalizare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_personalizare.Click
        forma_optiuni.Visible = True 'forma optiuni devine vizibila
        ' Disabling the table keeps card and bid clicks out while the options window is open.
        Me.Enabled = False
    End Sub

    '========================================================================================
    'optiunea JOC DE 3 din meniu
    Private Sub menu_jucatori_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_jucatori_3.Click
        ' nr_jucatori must be set before motor_joc starts the game.
        nr_jucatori = 3
        motor_joc()
    End Sub

    '========================================================================================
    'optiunea JOC DE 4 din meniu
    Private Sub menu_jucatori_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_jucatori_4.Click
        nr_jucatori = 4
        motor_joc()
    End Sub

    '========================================================================================
    'optiunea JOC DE 5 din meniu
    Private Sub menu_jucatori_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_jucatori_5.Click
        nr_jucatori = 5
        motor_joc()
    End Sub

    '========================================================================================
    'optiunea JOC DE 6 din meniu
    Private Sub menu_jucatori_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_jucatori_6.Click
        nr_jucatori = 6
        motor_joc()
    End Sub

    '========================================================================================
    'timere

    '========================================================================================
    'TIMER ANIMATIE--------------------------------------------------------------------------
    Private Sub timer_animatie_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer_animatie.Tick
        ' One-shot: the timer stops on its first tick, so each Enabled = True gives a single
        ' delay.
        timer_animatie.Enabled = False
    End Sub

    '========================================================================================
    'TIMER IMPARTIRE CARTI-------------------------------------------------------------------
    Private Sub timer_impartire_carti_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer_impartire_carti.Tick
        ' One-shot like the animation timer: it stops on its first tick.
        timer_impartire_carti.Enabled = False
    End Sub

    '========================================================================================
    'procedura de click pe cartile jucatorilor pentru decartare
    Private Sub image_carti_jucatori_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles image_carti_jucatori_1.Click, image_carti_jucatori_2.Click, image_carti_jucatori_3.Click, image_carti_jucatori_4.Click, image_carti_jucatori_5.Click, image_carti_jucatori_6.Click, image_carti_jucatori_7.Click, image_carti_jucatori_8.Click
        ' 22 is one past the 21 characters of "image_carti_jucatori_", and the bid handlers pass
        ' 20 for the 19-character "label_licitare_joc_"; renaming these controls may need these
        ' numbers changed.
        Dim index As Byte = determinare_index(sender, 22) 'determinarea index-ului
        '---------------------------------------------------------------------------------------
        If prima_mana <> 1 Then 'daca mana nu a fost deschisa de jucatorul 1

            ' Suit is the card value Mod 4; the card that opened the trick sits in
            ' vector_carti_date at the opener's seat.
            If (carti_jucatori(1, index) Mod 4) <> (vector_carti_date(prima_mana) Mod 4) Then 'daca nr de culoare al cartii decartate nu este culoarea cerută

                ' Only slots 1 to joc_curent are searched; a hand slot above that is never
                ' checked.
                For i = 1 To joc_curent 'parcurgerea cartilor juctorului
                    ' Played slots hold 0 (set below), and 0 Mod 4 is 0, so without the <> 0 test
                    ' an empty slot would count as a card of suit 0 and refuse a legal play.
                    If carti_jucatori(1, i) <> 0 And (carti_jucatori(1, i) Mod 4) = (vector_carti_date(prima_mana) Mod 4) Then 'daca mai exista o carte cu aceeasi culoare ca a celei cerute
                        ' Exit happens before any state changes, so the refused card stays in hand
                        ' and can be chosen again.
                        MsgBox("You have suit. Don't try to cheat !!")
                        Exit Sub 'se anuleaza decartarea cartii
                    End If 'nr_culoare
                Next 'cautare carte cu aceeasi culoare

                ' Trump is enforced only when the led suit cannot be followed: a player with no
                ' card of the led suit who holds trump must play trump.
                If (carti_jucatori(1, index) Mod 4) <> (atu Mod 4) Then 'daca cartea aleasa nu este din aceeasi culoare cu atu-ul

                    For i = 1 To joc_curent 'parcurgerea cartilor juctorului
                        ' atu = 0 means no trump this deal; that test stops 0 Mod 4 from demanding
                        ' suit-0 cards as trump. Played slots are skipped for the same reason as
                        ' in the suit check.
                        If carti_jucatori(1, i) <> 0 And atu <> 0 And (carti_jucatori(1, i) Mod 4) = (atu Mod 4) Then 'daca mai exista o carte cu aceeasi culoare ca atu-ul
                            MsgBox("You have trump. Don't try to cheat !!")
                            Exit Sub 'se anuleaza decartarea cartii
                        End If 'nr_culoare
                    Next 'cautare carte cu aceeasi culoare

                End If 'atu

            End If 'nr_culoare

        End If 'calcul_nr_prima_mana
        '---------------------------------------------------------------------------------------

        decartare_carte = True 'la decartarea unei carti se seteaza variabila de decartare la True

        'toate imaginile pentru carti ale jucatorului devin inactive
        For index1 = 1 To 8

            ' All eight hand images are disabled so a second card cannot be played before the
            ' trick moves on.
            image_carti_jucatori(index1).Enabled = False

        Next 'toate imaginile pentru carti ale jucatorului

        'se memoreaza ultima carte decartata de jucator in vectorul de carti date
        vector_carti_date(1) = carti_jucatori(1, index)
        ' Copy first, then zero: the zero marks the slot as played for the suit checks, and the
        ' picture is looked up from the copy, offset by 55 per deck (deck 2, card 10 gives picture
        ' 65).
        carti_jucatori(1, index) = 0 'cartea curenta din vector se pune la 0

        ' Kept so later steps know which hand slot was emptied.
        pozitie_carte_decartata = index 'variabila tine minte index-ul cartii decartate

        'se afiseaza cartea ce a fost decartata in imaginea corespunzatoare cartilor decartate
        image_carti_decartate(1).Image = picture_carti(vector_carti_date(1) + (pachet_carti_ales - 1) * 55).Image
        'se face imaginea cartii decartate vizibila
        image_carti_decartate(1).Visible = True
        image_carti_jucatori(index).Visible = False 'decartarea cartii

    End Sub

    '========================================================================================
    'procedura pentru click pe label-ul pentru numar de maini licitat
    Private Sub label_licitare_joc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles label_licitare_joc_1.Click, label_licitare_joc_2.Click, label_licitare_joc_3.Click, label_licitare_joc_4.Click, label_licitare_joc_5.Click, label_licitare_joc_6.Click, label_licitare_joc_7.Click, label_licitare_joc_8.Click, label_licitare_joc_0.Click
        Dim index As Byte = determinare_index(sender, 20) 'determinarea index-ului

        ' The bid equals the label index, so label 0 records a bid of zero tricks.
        vector_licitate(1) = index 'se memoreaza licitatia jucatorului

        'se afiseaza licitatia jucatorului in label-ul pentru numar de maini
        label_licitare(contor_joc * 6 - 5).Text = vector_licitate(1)
        ' Each round has six bid slots and player 1 takes the first, so round 1 uses slot 1, round
        ' 2 uses slot 7, round 3 uses slot 13.
        label_licitare(contor_joc * 6 - 5).Visible = True
        '--------------------------------------------------------------
        'se fac invizibile toate label-urile cu numar de maini licitate

        For i = 0 To joc_curent
            ' Hiding the labels ends this player's bidding turn; re-enabling and blackening them
            ' leaves them ready for the next bid.
            label_licitare_joc(i).Visible = False 'pentru toti jucatorii
            label_licitare_joc(i).Enabled = True 'label-ul ramane activ
            label_licitare_joc(i).ForeColor = Color.Black 'textul de tip link revine la o culoarea initială de negru
        Next 'label-uri numar maini licitate
        '--------------------------------------------------------------
        'revenire gasit ofertant
        gasit = False
        '--------------------------------------------------------------
        label_licitare_joc(index).ForeColor = Color.Black 'textul de tip link revine la o culoarea initială de negru
        '--------------------------------------------------------------
        H_timere_asteptare.asteptare() 'se apeleaza functia de timer asteptare
    End Sub
    '========================================================================================
    'procedura pentru mouse move pe label-ul pentru numar de maini licitat
    'atunci cand mouse-ul trece peste label-ul respectiv, culoarea textului se schimba in rosu
    Private Sub label_licitare_joc_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles label_licitare_joc_1.MouseMove, label_licitare_joc_2.MouseMove, label_licitare_joc_3.MouseMove, label_licitare_joc_4.MouseMove, label_licitare_joc_5.MouseMove, label_licitare_joc_6.MouseMove, label_licitare_joc_7.MouseMove, label_licitare_joc_8.MouseMove, label_licitare_joc_0.MouseMove
        Dim index As Byte = determinare_index(sender, 20) 'determinarea index-ului
        ' Red marks the hovered bid; the table and form handlers turn it back to black.
        label_licitare_joc(index).ForeColor = Color.Red 'se face culoarea textului in rosu

    End Sub

    '========================================================================================
    'optiunea IESIRE din meniu
    Private Sub IesireToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IesireToolStripMenuItem.Click
        ' Same shutdown order as on form closing: check the game, close both windows, then End.
        verificare_joc_inceput()
        forma_optiuni.Close()
        forma_top.Close()
        End 'inchiderea aplicatiei
    End Sub

    '========================================================================================
    'procedura de click pe mouse pe label_site
    'se deschide pagina de web
    Private Sub label_site_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles label_site.Click
        Process.Start("www.card-table-site.example")
    End Sub
    '========================================================================================
    'procedura de mouse move pe mouse pe label_site 
    'se schimba culoarea ca sa fie evidentiat faptul ca se poate face click
    Private Sub label_site_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles label_site.MouseMove
        label_site.ForeColor = Color.Blue 'se face culoarea textului in albastru
    End Sub
    '========================================================================================
    'procedura pentru mouse move pe panel-ul ce reprezinta fata mesei de joc
    'se schimba culorile
    Private Sub shape_masa_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shape_masa.MouseMove
        label_site.ForeColor = Color.Black 'se face culoarea textului in negru

        '--------------------------------------------------------------
        'revenire culoare numar maini licitate
        For i = 0 To joc_curent
            ' Labels are not recoloured when the mouse simply leaves them, so moving onto the
            ' table resets every bid label here.
            label_licitare_joc(i).ForeColor = Color.Black 'se face culoarea textului in negru
        Next 'label-uri numar maini licitate
        '--------------------------------------------------------------
    End Sub

    '========================================================================================
    'procedura pentru mouse move pe formularul jocului
    'se schimba culorile
    Private Sub forma_masa_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        label_site.ForeColor = Color.Black 'se face culoarea textului in negru

        '--------------------------------------------------------------
        'revenire culoare numar maini licitate
        For i = 0 To joc_curent
            ' Same reset as on the table, for when the mouse moves over the bare form.
            label_licitare_joc(i).ForeColor = Color.Black 'se face culoarea textului in negru
        Next 'label-uri numar maini licitate
        '--------------------------------------------------------------

    End Sub

End Class
