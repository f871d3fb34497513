Public Class Form2try

    'Aggiunge ai Punti della finestra principale i Punti scritti
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.TextBox1.Text = Val(Form1.TextBox1.Text) + Val(TextBox1.Text)
    End Sub
End Class
