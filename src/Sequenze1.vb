''' <summary>
''' A memory minigame: Button1 starts Timer1, which shows five words while draining ProgressBar1,
''' then clears them, refills the bar to 100 and hands over to Timer2. Timer2 drains the bar again
''' while the player retypes the words; an exact match of all five adds 75 to Form1's score box, and
''' an empty bar loses. Either outcome reopens Facile and closes this form.
''' </summary>
Public Class Sequenze1

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        TextBox1.Text = "cacca"
        TextBox2.Text = "mocio"
        TextBox3.Text = "banana"
        TextBox4.Text = "computer"
        TextBox5.Text = "baco"
        ProgressBar1.Increment(-1)
        If ProgressBar1.Value = 0 Then
            Label7.Text = "Tempo rimasto per scrivere:"
            ProgressBar1.Value = 100
            TextBox1.Text = ""
            TextBox2.Text = ""
            TextBox3.Text = ""
            TextBox4.Text = ""
            TextBox5.Text = ""
            Timer1.Stop()
            Timer2.Start()
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Timer1.Start()
        ' Disabling the button keeps a second click from restarting Timer1 mid-round.
        Button1.Enabled = False
    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ProgressBar1.Increment(-1)

        If ProgressBar1.Value = 0 Then
            Timer2.Stop()
            MessageBox.Show("Mi spiace,hai Perso. Tornerai nella selezione dei Minigiochi")
            Facile.Show()
            Me.Close()
        End If

        If TextBox1.Text = "cacca" And TextBox2.Text = "mocio" And TextBox3.Text = "banana" And TextBox4.Text = "computer" And TextBox5.Text = "baco" Then
            Timer2.Stop()
            MessageBox.Show("Hai vinto! Verranno aggiunti 75 Punti ai tuoi Punti!")
            ' Val reads the leading number of the score text, so empty text counts as 0 before
            ' adding 75.
            Form1.TextBox1.Text = Val(Form1.TextBox1.Text) + 75
            Facile.Show()
            Me.Close()
        End If
    End Sub
End Class
