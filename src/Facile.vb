Public Class Facile

    'Apertura del MiniGioco Click Impetuoso 1
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ClickImp1.Show()
        Me.Hide()
    End Sub

    'Apertura del MiniGioco Sequenze 1
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Sequenze1.Show()
        Me.Hide()
    End Sub
End Class
