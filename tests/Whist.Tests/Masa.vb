<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Porneste masa cum o porneste programul: fisierele de date langa executabilul gazdei
''' (Application.StartupPath), ferestre noi si Load ridicat de Show. Ceasul joaca pentru
''' jucatorul 1, inchide dialogurile si scurteaza asteptarile.
''' </summary>
Public MustInherit Class Masa
    Implements IDisposable

    Protected WithEvents ceas As New Timer With {.Interval = 1}
    ''' <summary>Licitatia jucatorului 1; daca e oprita, o alege pe cea de dupa ea.</summary>
    Protected licitatie_om As Integer = 0
    Protected dialoguri As New List(Of String)
    ''' <summary>Licitatiile oprite cand a licitat jucatorul 1.</summary>
    Protected licitatii_oprite As List(Of Integer)

    Protected Sub New()
        For Each fisier In {"whist.txt", "whist_top.txt"}
            IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, fisier), Cale(fisier), True)
        Next
    End Sub

    Protected Shared Function Cale(fisier As String) As String
        Return IO.Path.Combine(Application.StartupPath, fisier)
    End Function

    Protected Shared ReadOnly Property masa As forma_masa
        Get
            Return Global.Whist.My.MyProject.Forms.forma_masa
        End Get
    End Property

    Protected Shared ReadOnly Property optiuni As forma_optiuni
        Get
            Return Global.Whist.My.MyProject.Forms.forma_optiuni
        End Get
    End Property

    Protected Shared ReadOnly Property top As forma_top
        Get
            Return Global.Whist.My.MyProject.Forms.forma_top
        End Get
    End Property

    Protected Shared Sub Pornire()
        With Global.Whist.My.MyProject.Forms
            .forma_masa = Nothing
            .forma_optiuni = Nothing
            .forma_top = Nothing
        End With
        joc_inceput = False
        ' Ca dupa orice levata: doar motor_decartare il pune pe False cand asteapta jucatorul 1.
        decartare_carte = True
        masa.Show()
    End Sub

    ''' <summary>Un meci nou de n jucatori, oprit la prima runda, cu mainile si licitatiile goale.</summary>
    Protected Shared Sub Runda(n As Byte, carti As Byte)
        nr_jucatori = n
        initializare_joc_nou()
        contor_joc = 1
        joc_curent = carti
        For Each vector As Array In {carti_jucatori, vector_licitate, vector_facute, vector_carti_date, culoare_jucata, popa_major}
            Array.Clear(vector, 0, vector.Length)
        Next
    End Sub

    ''' <summary>Pune cartile date (coduri despartite prin spatii) in mana jucatorului.</summary>
    Protected Shared Sub Impart(jucator As Integer, mana As String)
        Dim carti = mana.Split(" "c)
        For k = 1 To carti.Length
            carti_jucatori(jucator, k) = CByte(carti(k - 1))
        Next
    End Sub

    Protected Shared Sub Clic(control As Control)
        Ridica(control, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Ridica evenimentul controlului cum l-ar ridica Windows Forms.</summary>
    Protected Shared Sub Ridica(control As Control, eveniment As String, argumente As EventArgs)
        GetType(Control).GetMethod(eveniment, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {argumente})
    End Sub

    Private Sub ceas_Tick(sender As Object, e As EventArgs) Handles ceas.Tick
        masa.timer_animatie.Enabled = False
        masa.timer_impartire_carti.Enabled = False
        For Each fereastra As Form In Application.OpenForms.Cast(Of Form).ToList()
            If TypeOf fereastra IsNot forma_masa AndAlso TypeOf fereastra IsNot forma_optiuni AndAlso TypeOf fereastra IsNot forma_top AndAlso fereastra.Visible Then
                dialoguri.Add(fereastra.Text)
                fereastra.Close()
            End If
        Next
        If gasit AndAlso label_licitare_joc(0).Visible Then
            licitatii_oprite = Enumerable.Range(0, joc_curent + 1).Where(Function(k) Not label_licitare_joc(k).Enabled).ToList()
            Dim licitatie = licitatie_om
            If Not label_licitare_joc(licitatie).Enabled Then licitatie += 1
            Clic(label_licitare_joc(licitatie))
        ElseIf Not decartare_carte Then
            Clic(image_carti_jucatori(CarteOm()))
        End If
    End Sub

    ''' <summary>Prima carte din mana jucatorului 1 pe care regulile o primesc.</summary>
    Protected Shared Function CarteOm() As Integer
        Dim potrivite = Enumerable.Range(1, joc_curent).Where(Function(k) carti_jucatori(1, k) <> 0).ToList()
        If prima_mana <> 1 Then
            For Each culoare In {vector_carti_date(prima_mana) Mod 4, If(atu = 0, -1, atu Mod 4)}
                Dim din_culoare = potrivite.Where(Function(k) carti_jucatori(1, k) Mod 4 = culoare).ToList()
                If din_culoare.Count > 0 Then Return din_culoare(0)
            Next
        End If
        Return potrivite(0)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ceas.Dispose()
        IO.File.Delete(Cale("whist.txt"))
        IO.File.Delete(Cale("whist_top.txt"))
    End Sub

End Class
