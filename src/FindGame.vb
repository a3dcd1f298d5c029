' A Windows Forms matching game that picks a random icon from shell32.dll as the target, shows it
' in PictureBox1, and fills 49 board boxes with icons so that one random box holds the target. A
' click compares the box's Tag with "correct". A correct click stops the round clock, adds points
' based on the clock's tick count, and starts Timer2, whose tick loads the next round. The running
' score lives in lblScore's text and is saved on closing when it beats the stored high score. MIDI
' music opened under one MCI alias plays from load until the form closes.
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Text

Public Class FindGame
    <DllImport("Shell32.dll", CharSet:=CharSet.Auto)>
    Public Shared Function ExtractIconEx(lpszFile As String, nIconIndex As Integer, phiconLarge As IntPtr(), phiconSmall As IntPtr(), nIcons As Integer) As Integer
    End Function
    Private Declare Function mciSendString Lib "winmm.dll" (ByVal lpstrCommand As String, ByVal lpstrReturnString As StringBuilder, ByVal uReturnLength As Integer, ByVal hwndCallback As IntPtr) As Integer
    Private Declare Function DestroyIcon Lib "user32.dll" (ByVal hIcon As IntPtr) As Boolean

    ''' <summary>
    ''' Calling ExtractIconEx with index -1 and no output arrays returns how many icons the file
    ''' holds, which bounds every random pick below.
    ''' </summary>
    Dim totalIcons As Integer = ExtractIconEx("C:\Windows\System32\shell32.dll", -1, Nothing, Nothing, 0)
    Dim targetIconIndex As Integer
    Dim correctIndex As Integer
    Dim boardBoxes() As PictureBox
    Dim gameTimer As Integer = 0
    Dim flashStep As Integer = 0

    ''' <summary>
    ''' Returns Nothing when the index yields no large icon; only the large icon is used, so the
    ''' small handle is released at once.
    ''' </summary>
    Function ExtractIconFromDll(ByVal dllPath As String, ByVal index As Integer) As Icon
        Dim phiconLarge(0) As IntPtr
        Dim phiconSmall(0) As IntPtr
        ExtractIconEx(dllPath, index, phiconLarge, phiconSmall, 1)
        DestroyIcon(phiconSmall(0))
        If phiconLarge(0) = IntPtr.Zero Then Return Nothing
        ' The copy owns a handle of its own, so the extracted one is destroyed here.
        Dim extracted As Icon = CType(Icon.FromHandle(phiconLarge(0)).Clone(), Icon)
        DestroyIcon(phiconLarge(0))
        Return extracted
    End Function

    Private Sub FindGame_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The high score is read from settings here and written back only in FindGame_Closing.
        HighScore.Text = My.Settings.HighScoreFind
        PlayMIDI("C:\Windows\Media\onestop.mid")
        LoadIconGame()
    End Sub
    Private Sub LoadIconGame()
        ' Random.Next excludes its upper bound, so picks fall in 0 to totalIcons - 1.
        Dim rand As New Random()

        ' Load target icon into PictureBox1
        targetIconIndex = rand.Next(0, totalIcons)
        Dim targetIcon As Icon = ExtractIconFromDll("C:\Windows\System32\shell32.dll", targetIconIndex)
        If targetIcon IsNot Nothing Then
            PictureBox1.Image = targetIcon.ToBitmap()
        End If

        ' Cache the board PictureBoxes once
        If boardBoxes Is Nothing Then
            ' Board slot i maps to the control named PictureBox(i + 2): slot 0 is PictureBox2 and
            ' slot 48 is PictureBox50. The lookup runs only in the first round and later rounds
            ' reuse the cache.
            ReDim boardBoxes(48)
            For i As Integer = 0 To 48
                boardBoxes(i) = CType(Me.Controls("PictureBox" & (i + 2).ToString()), PictureBox)
            Next
        End If

        ' Only the box at this index gets the target icon and the "correct" tag.
        correctIndex = rand.Next(0, boardBoxes.Length)

        For i As Integer = 0 To boardBoxes.Length - 1
            Dim chosenIconIndex As Integer

            If i = correctIndex Then
                chosenIconIndex = targetIconIndex
                boardBoxes(i).Tag = "correct"
            Else
                Dim attempts As Integer = 0
                ' Each draw is checked with IsValidIcon, which extracts the icon, and a draw is
                ' retried if it equals the target. After the tenth draw the loop stops and keeps
                ' whatever was drawn last.
                Do
                    chosenIconIndex = rand.Next(0, totalIcons)
                    attempts += 1
                Loop While (chosenIconIndex = targetIconIndex OrElse Not IsValidIcon(chosenIconIndex)) And attempts < 10

                boardBoxes(i).Tag = "wrong"
            End If

            ' Load icon to PictureBox (even if it fails to produce Bitmap)
            Try
                Dim boxIcon As Icon = ExtractIconFromDll("C:\Windows\System32\shell32.dll", chosenIconIndex)
                If boxIcon IsNot Nothing Then
                    boardBoxes(i).Image = boxIcon.ToBitmap()
                Else
                    boardBoxes(i).Image = Nothing
                End If
            Catch
                boardBoxes(i).Image = Nothing
            End Try

            ' Assign click handler
            RemoveHandler boardBoxes(i).Click, AddressOf Icon_Click
            ' Removing before adding keeps a single Icon_Click handler per box, even though this
            ' runs every round.
            AddHandler boardBoxes(i).Click, AddressOf Icon_Click
        Next

        lblStatus.Text = "Find the matching icon!"
        TimerFindClock.Start()
        ' gameTimer counts clock ticks since this round began and feeds AwardPoints.
        gameTimer = 0
    End Sub

    ''' <summary>
    ''' True only when an icon exists at the index and converts to a bitmap without throwing.
    ''' </summary>
    Private Function IsValidIcon(index As Integer) As Boolean
        Try
            Dim checkIcon = ExtractIconFromDll("C:\Windows\System32\shell32.dll", index)
            If checkIcon Is Nothing Then Return False
            checkIcon.ToBitmap()
            Return True
        Catch
            Return False
        End Try
    End Function
    Private Sub Icon_Click(sender As Object, e As EventArgs)
        Dim clickedBox As PictureBox = CType(sender, PictureBox)
        ' Once the icon is found, clicks wait for the round that Timer2 loads next.
        If Timer2.Enabled Then Exit Sub

        ' Started on every click, whether it is right or wrong.
        Form1.TimerGame2.Start()
        If clickedBox.Tag = "correct" Then
            TimerFindClock.Stop()
            lblStatus.Text = "Correct! You found the icon!"
            AwardPoints()
            PlaySystemSound()
            Timer2.Start()
        Else
            lblStatus.Text = "Try again!"
            PlaySystemSound2()
        End If

    End Sub
    ''' <summary>
    ''' For example, if the icon is found after 15 ticks, the second branch applies and 900 is
    ''' added. Any count above 40 adds 10. lblScore must hold integer text for CInt to succeed.
    ''' </summary>
    Private Sub AwardPoints()
        Dim pointsIn As Integer

        If gameTimer <= 10 Then
            pointsIn = 1000
        ElseIf gameTimer <= 20 Then
            pointsIn = 900
        ElseIf gameTimer <= 30 Then
            pointsIn = 800
        ElseIf gameTimer <= 40 Then
            pointsIn = 700
        Else
            pointsIn = 10
        End If

        lblScore.Text = (CInt(lblScore.Text) + pointsIn).ToString()
    End Sub
    Private Sub TimerFindClock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerFindClock.Tick
        gameTimer += 1
    End Sub


    ''' <summary>
    ''' Timer2 fires once and then stops itself. While it runs, Icon_Click ignores clicks.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Timer2.Stop()
        LoadIconGame()
    End Sub
    Private Sub PlaySystemSound()
        Try
            Dim player As New System.Media.SoundPlayer("C:\Windows\Media\chimes.wav")
            player.Load()
            player.Play()
        Catch ex As Exception
            MsgBox("Failed to play sound: " & ex.Message)
        End Try
    End Sub
    Private Sub PlaySystemSound2()
        Try
            Dim player As New System.Media.SoundPlayer("C:\Windows\Media\chord.wav")
            player.Load()
            player.Play()
        Catch ex As Exception
            MsgBox("Failed to play sound: " & ex.Message)
        End Try
    End Sub
    Private Sub PlayMIDI(ByVal midiPath As String)
        ' The alias midiMusic is shared with StopMIDI, and "repeat" loops the song until it is
        ' stopped.
        mciSendString("open """ & midiPath & """ type sequencer alias midiMusic", Nothing, 0, IntPtr.Zero)
        mciSendString("play midiMusic repeat", Nothing, 0, IntPtr.Zero)
    End Sub

    ' Stop playback and close device
    Private Sub StopMIDI()
        mciSendString("stop midiMusic", Nothing, 0, IntPtr.Zero)
        mciSendString("close midiMusic", Nothing, 0, IntPtr.Zero)
    End Sub

    Private Sub btnNextRound_Click(sender As Object, e As EventArgs) Handles btnNextRound.Click

        ' Skips the round without awarding points, and the clock's count restarts at zero.
        LoadIconGame()

    End Sub

    Private Sub FindGame_Closing(ByVal sender As Object, e As CancelEventArgs) Handles Me.Closing
        Dim currentScore As Integer = CInt(lblScore.Text)
        ' The setting is written and saved only when the current score is strictly higher.
        If currentScore > My.Settings.HighScoreFind Then
            My.Settings.HighScoreFind = currentScore
            My.Settings.Save()
        End If
        StopMIDI()
    End Sub

    ''' <summary>
    ''' Each tick flips FindLbl's visibility, so the label blinks at the timer's interval.
    ''' </summary>
    Private Sub Flash_Tick(sender As Object, e As EventArgs) Handles Flash.Tick

        If FindLbl.Visible Then
            FindLbl.Hide()
        Else
            FindLbl.Show()
        End If

    End Sub

    Private Sub Flash2_Tick(sender As Object, e As EventArgs) Handles Flash2.Tick
    End Sub
End Class
