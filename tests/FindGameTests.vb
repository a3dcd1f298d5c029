Imports BlobBuddy.My

Public Class FindGameTests

    Private Shared Function OpenGame() As BlobBuddy.FindGame
        MyProject.Forms.Form1.Show()
        MyProject.Forms.Form1.Button2.PerformClick()
        Return MyProject.Forms.FindGame
    End Function

    Private Shared Function Board(game As BlobBuddy.FindGame) As List(Of PictureBox)
        ' Range(2, 49) yields 2 to 50, so the board is PictureBox2 to PictureBox50. PictureBox1
        ' holds the icon to find.
        Return Enumerable.Range(2, 49).Select(Function(i) CType(game.Controls("PictureBox" & i), PictureBox)).ToList()
    End Function

    ''' <summary>
    ''' The pictures are compared pixel by pixel, because the two boxes may hold different Image
    ''' objects with the same picture. Sizes are checked first, so GetPixel never reads outside
    ''' either bitmap.
    ''' </summary>
    Private Shared Function SamePicture(a As Image, b As Image) As Boolean
        Dim x = CType(a, Bitmap), y = CType(b, Bitmap)
        If x.Size <> y.Size Then Return False
        For i = 0 To x.Width - 1
            For j = 0 To x.Height - 1
                If x.GetPixel(i, j) <> y.GetPixel(i, j) Then Return False
            Next
        Next
        Return True
    End Function

    <Fact>
    Public Sub TheBoardHidesTheTargetInExactlyOneBox()
        Ui.Run(Sub()
                   Dim game = OpenGame()
                   Dim boxes = Board(game)
                   Assert.All(boxes, Sub(b) Assert.NotNull(b.Image))
                   ' Exactly one box must be tagged correct, and its picture must match the target
                   ' in PictureBox1.
                   Dim correct = Assert.Single(boxes, Function(b) CStr(b.Tag) = "correct")
                   Assert.True(SamePicture(game.PictureBox1.Image, correct.Image))
                   Assert.Equal("Find the matching icon!", game.lblStatus.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub FindingTheIconScoresByTimeAndDealsANewRound()
        Ui.Run(Sub()
                   Dim game = OpenGame()
                   Dim said As New List(Of String)
                   ' Two answers are prepared for the double click, yet only one message may
                   ' appear: the sound error.
                   Ui.Answer(Ui.Box(said), Ui.Box(said))
                   ' Clicked twice, as a double-click does: the second click scores nothing.
                   Dim found = Board(game).Single(Function(b) CStr(b.Tag) = "correct")
                   Ui.ClickOn(found)
                   Ui.ClickOn(found)
                   Assert.Equal("Correct! You found the icon!", game.lblStatus.Text)
                   ' A find made straight away is worth 1000.
                   Assert.Equal("1000", game.lblScore.Text)
                   Assert.StartsWith("Failed to play sound: ", Assert.Single(said))
                   ' The next round is dealt after a pause, so the test waits for the status to
                   ' reset.
                   Ui.WaitFor(Function() game.lblStatus.Text = "Find the matching icon!")

                   ' After 41 ticks of TimerFindClock, the next find must add only 10, taking the
                   ' score from 1000 to 1010.
                   For i = 1 To 41
                       Ui.Tick(game.TimerFindClock)
                   Next
                   Ui.Answer(Ui.Box(said))
                   Ui.ClickOn(Board(game).Single(Function(b) CStr(b.Tag) = "correct"))
                   Assert.Equal("1010", game.lblScore.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AWrongBoxScoresNothingAndSkipDealsANewRound()
        Ui.Run(Sub()
                   Dim game = OpenGame()
                   Ui.Answer(Ui.Box(New List(Of String)))
                   ' A wrong box changes the status but leaves the score at 0.
                   Ui.ClickOn(Board(game).First(Function(b) CStr(b.Tag) = "wrong"))
                   Assert.Equal("Try again!", game.lblStatus.Text)
                   Assert.Equal("0", game.lblScore.Text)
                   ' btnNextRound skips the round: the status resets and the new board again has
                   ' exactly one correct box.
                   Ui.ClickOn(game.btnNextRound)
                   Assert.Equal("Find the matching icon!", game.lblStatus.Text)
                   Assert.Single(Board(game), Function(b) CStr(b.Tag) = "correct")
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosingSavesOnlyABeatenHighScore()
        Ui.Run(Sub()
                   ' With 500 saved, a 1000-point find beats it and must be stored on close. With
                   ' 5000 saved, the stored value must stay, so the expected best is the larger of
                   ' the two.
                   For Each saved In {"500", "5000"}
                       MySettings.Default.HighScoreFind = saved
                       Dim game = OpenGame()
                       Assert.Equal(saved, game.HighScore.Text)
                       Ui.Answer(Ui.Box(New List(Of String)))
                       Ui.ClickOn(Board(game).Single(Function(b) CStr(b.Tag) = "correct"))
                       ' Closing the game is what saves the score, and the reopened game must show
                       ' the same best.
                       game.Close()
                       Dim best = Math.Max(CInt(saved), 1000).ToString()
                       Assert.Equal(best, MySettings.Default.HighScoreFind)
                       Assert.Equal(best, OpenGame().HighScore.Text)
                       ' The reopened game is closed so that the next pass opens a new one.
                       MyProject.Forms.FindGame.Close()
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub SettingsLeftAtTheirDefaultsAreSavedWithTheirValues()
        Ui.Run(Sub()
                   ' A new user's first session: no settings file (Mono's provider names its folder once it has
                   ' loaded), the main window reads the theme, and the settings are saved as on exit.
                   MySettings.Default.Reload()
                   Assert.NotNull(MySettings.Default.HighScoreFind)
                   Dim provider = Type.GetType("System.Configuration.CustomizableFileSettingsProvider, System")
                   ' The folder is read by reflection from the provider's private static field.
                   Dim folder = CStr(provider.GetField("userLocalPath", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing))
                   ' Deleting user.config and reloading leaves every setting at its default, as
                   ' for a new user.
                   IO.File.Delete(IO.Path.Combine(folder, "user.config"))
                   MySettings.Default.Reload()

                   MyProject.Forms.Form1.Show()
                   ' This save goes through MySettings_SettingsSaving, so after the reload the
                   ' default high score and label colours must come back as real values.
                   MySettings.Default.Save()
                   MySettings.Default.Reload()
                   Assert.Equal("0", MySettings.Default.HighScoreFind)
                   ' Colours are compared as ARGB numbers because Color equality also compares
                   ' names, so Color.White and an equal FromArgb colour would count as different.
                   Assert.Equal(Color.FromArgb(224, 202, 227).ToArgb(), MySettings.Default.BackgroundTMAFELabel.ToArgb())
                   Assert.Equal(Color.White.ToArgb(), MySettings.Default.ForegroundTMAFELabel.ToArgb())
                   Dim game = OpenGame()
                   Assert.Equal("0", game.HighScore.Text)
                   game.Close()
                   ' Closing must still dispose the game after it has shown a default high score.
                   Assert.True(game.IsDisposed)
               End Sub)
    End Sub
End Class
