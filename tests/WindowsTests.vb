''' <summary>
''' Checks that the main window's buttons open the points adder and the other windows, and that the
''' adder adds each entry to Form1's points.
''' </summary>
Public Class WindowsTests

    <Fact>
    Public Sub PointsAdderAddsItsEntryToThePoints()
        OnNewThread(
            Sub(forms)
                forms.Form1.Show()
                forms.Form1.Button8.PerformClick()
                Dim adder = forms.Form2try
                ' Starting from 100, the entries 250 and 40 give 390, and Val reads the empty
                ' entry as 0, so the points stay at 390.
                For Each entry In {"250", "40", ""}
                    adder.TextBox1.Text = entry
                    adder.Button1.PerformClick()
                Next
                Assert.Equal("390", forms.Form1.TextBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub MainWindowButtonsOpenTheirWindows()
        OnNewThread(
            Sub(forms)
                forms.Form1.Show()
                ' All five buttons are pressed before any check, so each window must still be
                ' visible after the later ones open.
                For Each button In {forms.Form1.Button2, forms.Form1.Button3, forms.Form1.Button4, forms.Form1.Button9, forms.Form1.Button10}
                    button.PerformClick()
                Next
                Assert.True(forms.Normale.Visible)
                Assert.True(forms.Difficilevb.Visible)
                Assert.True(forms.Incubo.Visible)
                Assert.StartsWith("GarvaTec", forms.Info.Label1.Text)
                Assert.True(forms.Info.Visible)
                Assert.Contains("Aiutaci", forms.AIUTALOSVILUPPO.Label1.Text)
                Assert.True(forms.AIUTALOSVILUPPO.Visible)
            End Sub)
    End Sub
End Class
