Public Class forma_top

    Public Sub initializare_forma_top()

        citire_fisier_sau_forma_top(1)
        actualizare_top_joc()

    End Sub

    Private Sub forma_top_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Closing only hides this form: disposed, its labels would leave the record arrays.
        e.Cancel = True
        Me.Visible = False
        forma_masa.Enabled = True
        forma_masa.Focus()

    End Sub

End Class
