''' <summary>
''' Options dialog that is hidden rather than closed, handing focus back to forma_masa each time it
''' is dismissed. initializare_forma_optiuni calls citire_fisier_sau_forma_optiuni with 1, while OK
''' and save call it with 2, each followed by actualizare_optiuni_joc; save also calls
''' salvare_optiuni_joc in between.
''' </summary>
Public Class forma_optiuni

    Public Sub initializare_forma_optiuni()

        citire_fisier_sau_forma_optiuni(1)
        actualizare_optiuni_joc()

    End Sub

    Private Sub forma_optiuni_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Cancelling the close keeps this form instance alive so it can be shown again.
        e.Cancel = True
        Me.Visible = False
        forma_masa.Enabled = True
        forma_masa.Focus()

    End Sub

    Private Sub forma_optiuni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        actualizare_optiuni_joc()

    End Sub

    Private Sub buton_ok_optiuni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buton_ok_optiuni.Click

        citire_fisier_sau_forma_optiuni(2)
        actualizare_optiuni_joc()

        Me.Visible = False
        forma_masa.Enabled = True
        forma_masa.Focus()

    End Sub

    Private Sub buton_anulare_optiuni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buton_anulare_optiuni.Click

        Me.Visible = False
        forma_masa.Enabled = True
        forma_masa.Focus()

        ' Unlike OK and save, cancel skips the argument-2 read and only calls
        ' actualizare_optiuni_joc.
        actualizare_optiuni_joc()

    End Sub

    Private Sub buton_salvare_optiuni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buton_salvare_optiuni.Click

        citire_fisier_sau_forma_optiuni(2)
        salvare_optiuni_joc()
        actualizare_optiuni_joc()

        Me.Visible = False
        forma_masa.Enabled = True
        forma_masa.Focus()

    End Sub
End Class
