''' <summary>
''' A click race: Button1 starts the timer and enables Button2, each Button2 click adds one to
''' Label2, and each tick drains ProgressBar1 by one. An empty bar loses; a count of 200 adds 1000
''' points to Form1.TextBox1.
''' </summary>
Public Class ClickImp1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Timer1.Start()
        Button2.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ProgressBar1.Increment(-1)
        If ProgressBar1.Value = 0 Then
            Timer1.Stop()
            MessageBox.Show("Mi spiace,hai Perso! Tornerai alla selezione dei MiniGiochi!")
            Facile.Show()
            Me.Close()

        End If
        ' Label2.Text is converted to a number for this comparison, and the check runs only on a
        ' tick, so a win registers at the tick after the 200th click.
        If Label2.Text >= 200 Then
            Timer1.Stop()
            MessageBox.Show("Hai Vinto! Verranno aggiunti 1000 Punti ai tuoi Punti!")
            ' Val reads non-numeric or empty text as 0, so an empty score field becomes 1000.
            Form1.TextBox1.Text = Val(Form1.TextBox1.Text) + 1000
            Facile.Show()
            Me.Close()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Label2.Text = Val(Label2.Text) + 1
    End Sub
End Class
