' Main menu form: most buttons open other windows (difficulty levels, help, info), one exits, and
' two move the text of TextBox1 to and from a .synetro file. The save handler writes through a
' fresh dialog. The load handler reuses the form's OpenFileDialog and StreamReader fields.
Imports System.IO

Public Class Form1

    'Varibili Intere Publiche e Private

    Private int As Integer = 0

    ''' <summary>
    ''' Kept for the life of the form, so each load click reuses this dialog and its last chosen
    ''' file.
    ''' </summary>
    Private open As New OpenFileDialog
    Private mystreamreader As StreamReader

    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        End
    End Sub

    'Button che apre la finestra Form2try
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Show is not modal, so the menu stays usable while the other window is open.
        Form2try.Show()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs)

    End Sub

    'Button per salvare una sessione o partita 
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim save As New SaveFileDialog
        ' Text before the bar is what the dialog displays; the pattern after it limits the listed
        ' files to .synetro.
        save.Filter = "GarvaTec SaveGame *.synetro|*.synetro"
        save.CheckPathExists = True
        save.Title = "Salva Sessione"
        ' A cancelled dialog makes no file and shows nothing.
        If save.ShowDialog(Me) <> DialogResult.OK Then Exit Sub

        Dim objWriter As StreamWriter
        Try
            ' CreateText replaces any existing file of that name with only the text box's
            ' contents.
            objWriter = File.CreateText(save.FileName)
            objWriter.Write(TextBox1.Text)
            objWriter.Flush()
            objWriter.Close()
        Catch ex As Exception
            MessageBox.Show("Impossibile salvare la sessione: " & ex.Message)
        End Try

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        open.CheckFileExists = True
        open.Title = "Carica Sessione"
        open.Filter = "GarvaTec SaveGame |*.synetro"
        open.ShowDialog(Me)

        Try
            ' Opening and closing the chosen file first makes a file that cannot be opened jump to
            ' the Catch before TextBox1 is touched.
            open.OpenFile().Close()
            mystreamreader = File.OpenText(open.FileName)
            ' The whole file replaces the text box's contents, matching what the save handler
            ' wrote.
            TextBox1.Text = mystreamreader.ReadToEnd()
            mystreamreader.Close()
        Catch ex As Exception
        End Try

        ' Fine Puls7
    End Sub

    'Apertura finestra MiniGiochi Difficolta FACILE
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Facile.Show()
    End Sub

    'Apertura finestra MiniGiochi Difficolta NORMALE
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Normale.Show()
    End Sub

    'Apertura finestra MiniGiochi Difficolta DIFFICILE
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Difficilevb.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Incubo.Show()
    End Sub

    Private Sub Button9_Click_1(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        AIUTALOSVILUPPO.Show()
    End Sub

    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        Info.Show()
    End Sub
End Class
