Imports BlobBuddy.My

Public Class ThemeTests

    Private Shared Function OpenTheme() As BlobBuddy.CustomThemeConfig
        MyProject.Forms.Form1.Show()
        MyProject.Forms.Form1.Button4.PerformClick()
        Return MyProject.Forms.CustomThemeConfig
    End Function

    Private Shared Sub Pick(dialog As ColorDialog, button As Button, colour As Color)
        ' The colour is set before the click, so answering OK returns it as the pick.
        dialog.Color = colour
        Ui.Answer(Sub(f) Ui.Press(f, "OK"))
        button.PerformClick()
    End Sub

    <Fact>
    Public Sub PickedColoursRecolourForm1AndAreSavedForTheNextOpening()
        Ui.Run(Sub()
                   Dim theme = OpenTheme()
                   ' ColorDialog1 opens from ForegroundLabel1Button, and ColorDialog2 opens from
                   ' BackgroundLabel1Button.
                   Pick(theme.ColorDialog1, theme.ForegroundLabel1Button, Color.FromArgb(255, 0, 0))
                   Pick(theme.ColorDialog2, theme.BackgroundLabel1Button, Color.FromArgb(0, 0, 128))
                   ' The preview label must take the picked colour at once, before anything is
                   ' applied.
                   Assert.Equal(Color.FromArgb(255, 0, 0).ToArgb(), theme.Label1.ForeColor.ToArgb())

                   Dim said As New List(Of String)
                   Ui.Answer(Ui.Box(said))
                   ' Button1 applies the colours. The test expects one confirmation box, SELRIRO
                   ' on the preview label, Form1's Label1 recoloured, and both colours saved in
                   ' the settings.
                   theme.Button1.PerformClick()
                   Assert.Equal({"Your settings have been applied!"}, said)
                   Dim main = MyProject.Forms.Form1
                   Assert.Equal("SELRIRO", theme.Label1.Text)
                   Assert.Equal(Color.FromArgb(0, 0, 128).ToArgb(), main.Label1.BackColor.ToArgb())
                   Assert.Equal(Color.FromArgb(255, 0, 0).ToArgb(), main.Label1.ForeColor.ToArgb())
                   Assert.Equal(Color.FromArgb(0, 0, 128).ToArgb(), MySettings.Default.BackgroundTMAFELabel.ToArgb())
                   Assert.Equal(Color.FromArgb(255, 0, 0).ToArgb(), MySettings.Default.ForegroundTMAFELabel.ToArgb())

                   theme.Close()
                   ' A newly opened window must start from the saved colours.
                   theme = OpenTheme()
                   Assert.Equal(Color.FromArgb(0, 0, 128).ToArgb(), theme.Label1.BackColor.ToArgb())
                   Assert.Equal(Color.FromArgb(255, 0, 0).ToArgb(), theme.Label1.ForeColor.ToArgb())

                   ' Applied again with no colour picked: the main window keeps the saved colours.
                   Ui.Answer(Ui.Box(said))
                   theme.Button1.PerformClick()
                   Assert.Equal(Color.FromArgb(0, 0, 128).ToArgb(), main.Label1.BackColor.ToArgb())
                   Assert.Equal(Color.FromArgb(255, 0, 0).ToArgb(), main.Label1.ForeColor.ToArgb())
               End Sub)
    End Sub

    <Fact>
    Public Sub DefaultPutsTheStandardColoursBackEverywhere()
        Ui.Run(Sub()
                   ' Colours other than the defaults are set first, so Button2 has something to
                   ' undo.
                   MySettings.Default.BackgroundTMAFELabel = Color.Black
                   MySettings.Default.ForegroundTMAFELabel = Color.Red
                   Dim theme = OpenTheme()
                   Dim said As New List(Of String)
                   Ui.Answer(Ui.Box(said))
                   ' Button2 must show exactly one message and restore the lavender background
                   ' (224, 202, 227) with white text on the preview, on Form1 and in the settings.
                   theme.Button2.PerformClick()
                   Assert.Single(said)
                   Dim lavender = Color.FromArgb(224, 202, 227).ToArgb()
                   For Each shown In {theme.Label1, MyProject.Forms.Form1.Label1}
                       Assert.Equal(lavender, shown.BackColor.ToArgb())
                       Assert.Equal(Color.White.ToArgb(), shown.ForeColor.ToArgb())
                   Next
                   Assert.Equal(lavender, MySettings.Default.BackgroundTMAFELabel.ToArgb())
                   Assert.Equal(Color.White.ToArgb(), MySettings.Default.ForegroundTMAFELabel.ToArgb())
               End Sub)
    End Sub

    <Fact>
    Public Sub ImageLabelApplyShowsOrHidesBothLabelsAndSavesTheFlags()
        Ui.Run(Sub()
                   Dim main = MyProject.Forms.Form1
                   For Each enabled In {True, False}
                       Dim theme = OpenTheme()
                       ' Both checkboxes get the same value in each pass: first shown, then
                       ' hidden.
                       theme.CornerLabelCheckbox.Checked = enabled
                       theme.SELRIROLabelCheckbox.Checked = enabled
                       Ui.Answer(Ui.Box(New List(Of String)))
                       ' Button3 applies the flags. Form1's two labels must follow them, and both
                       ' flags must be saved.
                       theme.Button3.PerformClick()
                       Assert.Equal(enabled, main.Label1.Visible)
                       Assert.Equal(enabled, main.Label2.Visible)
                       Assert.Equal(enabled, MySettings.Default.TMAFELabelEnabled)
                       Assert.Equal(enabled, MySettings.Default.CornerLabelEnabled)
                       theme.Close()
                       ' Reopening the window must restore both checkboxes from the saved flags.
                       theme = OpenTheme()
                       Assert.Equal(enabled, theme.CornerLabelCheckbox.Checked)
                       Assert.Equal(enabled, theme.SELRIROLabelCheckbox.Checked)
                       theme.Close()
                   Next
               End Sub)
    End Sub
End Class
