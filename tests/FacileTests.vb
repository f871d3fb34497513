''' <summary>
''' Checks the Facile menu and its two minigames, each test working on its own thread with that
''' thread's own default forms. After OpenGame, each game test sets ProgressBar1 to 3 and pumps
''' events with WaitFor until the game window is disposed. It then checks Form1's points and that
''' Facile is shown again.
''' </summary>
Public Class FacileTests

    ''' <summary>Opens Facile from the main window and presses the button of one of its games.</summary>
    Private Sub OpenGame(ByVal forms As My.MyProject.MyForms, ByVal gameButton As Func(Of Facile, Button))
        forms.Form1.Show()
        forms.Form1.Button1.PerformClick()
        gameButton(forms.Facile).PerformClick()
    End Sub

    <Fact>
    Public Sub FacileOpensEachGameAndHides()
        OnNewThread(
            Sub(forms)
                OpenGame(forms, Function(f) f.Button1)
                Assert.True(forms.ClickImp1.Visible)
                Assert.False(forms.Facile.Visible)
                ' Facile hid itself on the first click, so it is shown again here; otherwise the
                ' next Visible check could not show that Button2 hides it.
                forms.Facile.Show()
                forms.Facile.Button2.PerformClick()
                Assert.True(forms.Sequenze1.Visible)
                Assert.False(forms.Facile.Visible)
            End Sub)
    End Sub

    ''' <summary>
    ''' From the 100 starting points, 205 clicks expect 1100, a gain of 1000, while 150 clicks
    ''' expect 100, no gain.
    ''' </summary>
    <Theory>
    <InlineData(205, "1100")>
    <InlineData(150, "100")>
    Public Sub ClickImp1AddsAThousandPointsOnlyForTwoHundredClicksInTime(ByVal clicks As Integer, ByVal points As String)
        OnNewThread(
            Sub(forms)
                OpenGame(forms, Function(f) f.Button1)
                Dim game = forms.ClickImp1
                game.Button1.PerformClick()
                ' PerformClick runs each handler at once and no events are pumped before WaitFor,
                ' so every click lands before any timer tick.
                For i = 1 To clicks
                    game.Button2.PerformClick()
                Next
                game.ProgressBar1.Value = 3
                WaitFor(Function() game.IsDisposed)
                Assert.Equal(points, forms.Form1.TextBox1.Text)
                Assert.True(forms.Facile.Visible)
            End Sub)
    End Sub

    ''' <summary>
    ''' The fifth word "baco" with the four fixed words expects 100 + 75 = 175; "bacon" expects no
    ''' gain, even when Button1 is pressed again.
    ''' </summary>
    <Theory>
    <InlineData("baco", False, "175")>
    <InlineData("bacon", False, "100")>
    <InlineData("bacon", True, "100")>
    Public Sub Sequenze1AddsSeventyFivePointsOnlyForTheFiveWords(ByVal fifthWord As String, ByVal pressStartAgain As Boolean, ByVal points As String)
        OnNewThread(
            Sub(forms)
                OpenGame(forms, Function(f) f.Button2)
                Dim game = forms.Sequenze1
                game.Button1.PerformClick()
                game.ProgressBar1.Value = 3
                WaitFor(Function() game.Timer2.Enabled)
                Assert.Equal("", game.TextBox1.Text)
                game.TextBox1.Text = "cacca"
                game.TextBox2.Text = "mocio"
                game.TextBox3.Text = "banana"
                game.TextBox4.Text = "computer"
                game.TextBox5.Text = fifthWord
                If pressStartAgain Then game.Button1.PerformClick()
                game.ProgressBar1.Value = 3
                ' Set whenever a message box is seen while Timer2 is still enabled; the assertion
                ' below needs it to stay False.
                Dim tickingUnderBox = False
                WaitFor(Function() game.IsDisposed, Sub(box) tickingUnderBox = tickingUnderBox Or game.Timer2.Enabled)
                Assert.False(tickingUnderBox)
                Assert.Equal(points, forms.Form1.TextBox1.Text)
                Assert.True(forms.Facile.Visible)
            End Sub)
    End Sub
End Class
