Imports BlobBuddy.My

Public Class SingTests

    ''' <summary>
    ''' Custom songs are read from a blobsings folder beside the executable.
    ''' </summary>
    Private Shared ReadOnly songFolder As String = IO.Path.Combine(Windows.Forms.Application.StartupPath, "blobsings")

    ''' <summary>Opens the Sing window from Form1, answering No to the offer to install MASH.</summary>
    Private Shared Function OpenSing(said As List(Of String), ParamArray more As Action(Of Form)()) As BlobBuddy.BlobSingsForm
        MyProject.Forms.Form1.Show()
        ' The No answer to the install offer comes first, ahead of any handlers the test passes
        ' in.
        Ui.Answer({Ui.Box(said, "No")}.Concat(more).ToArray())
        MyProject.Forms.Form1.Button1.PerformClick()
        Return MyProject.Forms.BlobSingsForm
    End Function

    <Fact>
    Public Sub SingShowsTheChosenSongAndStopSingingEndsIt()
        Ui.Run(Sub()
                   IO.Directory.CreateDirectory(songFolder)
                   Dim sing = OpenSing(New List(Of String))
                   Dim main = MyProject.Forms.Form1
                   For Each title In {"Daisy Bell - Harry Dare", "Mighty Lak' A Rose - Frank L. Stanton and Ethelbert Nevin"}
                       sing.ListBox1.SelectedItem = title
                       sing.Button1.PerformClick()
                       ' SingMain wraps the chosen title in ♪ marks on Form1's Label3.
                       Assert.Equal("♪ " & title & " ♪", main.Label3.Text)
                   Next

                   Dim player = IO.Path.Combine(IO.Path.GetTempPath(), "MASHPlay")
                   ' A copy of /bin/sleep named MASHPlay gives a process running under that name
                   ' for 60 seconds, which Stop Singing is expected to end.
                   IO.File.Copy("/bin/sleep", player, True)
                   Dim running = Diagnostics.Process.Start(player, "60")
                   Ui.WaitFor(Function() Diagnostics.Process.GetProcessesByName("MASHPlay").Length > 0)
                   sing.Button2.PerformClick()
                   ' Button2 must end that process within 5 seconds. SingStopTimer must then clear
                   ' Label3 and stop itself.
                   Assert.True(running.WaitForExit(5000))
                   Ui.WaitFor(Function() main.Label3.Text = "")
                   Assert.False(main.SingStopTimer.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub VoiceFixPutsBlobsVoiceBack()
        Ui.Run(Sub()
                   IO.Directory.CreateDirectory(songFolder)
                   Dim sing = OpenSing(New List(Of String))
                   ' Index 2 is the third integrated song, so SingMain gets song 3 and reads item
                   ' 2 of ListBox1.
                   sing.ListBox1.SelectedIndex = 2
                   sing.Button1.PerformClick()
                   Assert.Equal("♪ Cindy – Traditional ♪", MyProject.Forms.Form1.Label3.Text)
                   ' Button3 is Voice Fix. SingTimer's tick must clear Label3 and turn the timer
                   ' off.
                   sing.Button3.PerformClick()
                   Ui.WaitFor(Function() MyProject.Forms.Form1.Label3.Text = "")
                   Assert.False(MyProject.Forms.Form1.SingTimer.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub CustomSongsAreTheFilesInTheBlobsingsFolder()
        Ui.Run(Sub()
                   IO.Directory.CreateDirectory(songFolder)
                   IO.File.WriteAllText(IO.Path.Combine(songFolder, "My Song.msh"), "")
                   ' HelloMaBabyLegacy.msh must be listed under its song title rather than its
                   ' file name, while My Song.msh keeps its file name.
                   IO.File.WriteAllText(IO.Path.Combine(songFolder, "HelloMaBabyLegacy.msh"), "")
                   Dim sing = OpenSing(New List(Of String))
                   Assert.Contains("My Song.msh", sing.ListBox2.Items.Cast(Of String)())
                   Assert.Contains("Hello Ma Baby - Joe Howard (MUSH ver.)", sing.ListBox2.Items.Cast(Of String)())
                   Assert.DoesNotContain("HelloMaBabyLegacy.msh", sing.ListBox2.Items.Cast(Of String)())

                   sing.ListBox1.SelectedIndex = 0
                   ' Selecting in one list must clear the other, in both directions.
                   sing.ListBox2.SelectedIndex = 0
                   Assert.Equal(-1, sing.ListBox1.SelectedIndex)
                   sing.ListBox1.SelectedIndex = 1
                   Assert.Equal(-1, sing.ListBox2.SelectedIndex)
               End Sub)
    End Sub

    <Fact>
    Public Sub WithoutTheFolderItSaysSoAndTheIntegratedSongsStillWork()
        Ui.Run(Sub()
                   If IO.Directory.Exists(songFolder) Then IO.Directory.Delete(songFolder, True)
                   Dim said As New List(Of String)
                   ' The second handler catches the missing-folder box. said(0) holds the install
                   ' offer and said(1) holds this message.
                   Dim sing = OpenSing(said, Ui.Box(said))
                   Assert.Equal("The specified directory does not exist.", said(1))
                   ' No custom songs are listed, yet integrated song 1 must still sing.
                   Assert.Equal(0, sing.ListBox2.Items.Count)
                   sing.ListBox1.SelectedIndex = 0
                   sing.Button1.PerformClick()
                   Assert.Equal("♪ Daisy Bell - Harry Dare ♪", MyProject.Forms.Form1.Label3.Text)
               End Sub)
    End Sub
End Class
