Imports System.Reflection
Imports BlobBuddy.My

Public Class MainWindowTests

    <Fact>
    Public Sub StartOpensForm1WithTheSavedTheme()
        Ui.Run(Sub()
                   MySettings.Default.BackgroundTMAFELabel = Color.Navy
                   MySettings.Default.ForegroundTMAFELabel = Color.Yellow
                   MySettings.Default.TMAFELabelEnabled = True
                   MySettings.Default.CornerLabelEnabled = False
                   ' The theme is saved first, so Form1's Load handler reads it from the settings.
                   MySettings.Default.Save()

                   Dim app = MyProject.Application
                   ' OnCreateMainForm and MainForm are protected members of the application
                   ' object, so they are reached by reflection. Startup must choose the default
                   ' Form1 instance.
                   app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
                   Dim mainForm = app.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
                   Assert.Same(MyProject.Forms.Form1, mainForm)

                   ' Showing the form runs Form1_Load, which copies the saved colours to Label1
                   ' and the two flags to the Visible properties of Label1 and Label2.
                   MyProject.Forms.Form1.Show()
                   Assert.Equal(Color.Navy.ToArgb(), MyProject.Forms.Form1.Label1.BackColor.ToArgb())
                   Assert.Equal(Color.Yellow.ToArgb(), MyProject.Forms.Form1.Label1.ForeColor.ToArgb())
                   Assert.True(MyProject.Forms.Form1.Label1.Visible)
                   Assert.False(MyProject.Forms.Form1.Label2.Visible)

                   ' Assigning Nothing to a My.Forms default instance disposes it, so the next
                   ' access builds a new Form1 whose Load reads the changed flags.
                   MyProject.Forms.Form1 = Nothing
                   MySettings.Default.TMAFELabelEnabled = False
                   MySettings.Default.CornerLabelEnabled = True
                   MyProject.Forms.Form1.Show()
                   Assert.False(MyProject.Forms.Form1.Label1.Visible)
                   Assert.True(MyProject.Forms.Form1.Label2.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub EachButtonOpensItsWindow()
        Ui.Run(Sub()
                   Dim main = MyProject.Forms.Form1
                   main.Show()
                   ' With the blobsings folder present, opening the Sing window brings up only the
                   ' one box, which is answered No.
                   IO.Directory.CreateDirectory(IO.Path.Combine(Windows.Forms.Application.StartupPath, "blobsings"))
                   Ui.Answer(Ui.Box(New List(Of String), "No"))
                   main.Button1.PerformClick()
                   Assert.True(MyProject.Forms.BlobSingsForm.Visible)
                   main.Button2.PerformClick()
                   Assert.True(MyProject.Forms.FindGame.Visible)
                   main.Button3.PerformClick()
                   Assert.True(MyProject.Forms.DownloadMgr.Visible)
                   main.Button4.PerformClick()
                   Assert.True(MyProject.Forms.CustomThemeConfig.Visible)
                   main.Button5.PerformClick()
                   Assert.True(MyProject.Forms.Credits.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Form1TellsHowTheLastClickInFindTheIconWent()
        Ui.Run(Sub()
                   Dim main = MyProject.Forms.Form1
                   main.Show()
                   main.Button2.PerformClick()
                   Dim game = MyProject.Forms.FindGame
                   ' FindGame opens with its board already dealt, so a box tagged wrong is there
                   ' to click.
                   Dim wrong = game.Controls.OfType(Of PictureBox)().First(Function(p) CStr(p.Tag) = "wrong")
                   Ui.Answer(Ui.Box(New List(Of String)))
                   Ui.ClickOn(wrong)
                   ' On its tick, Form1's TimerGame2 copies FindGame's status to Label3 and stops
                   ' itself, so the timer must be off once the text has arrived.
                   Ui.WaitFor(Function() main.Label3.Text = "Try again!")
                   Assert.False(main.TimerGame2.Enabled)
               End Sub)
    End Sub
End Class
