Public Class Form1

    ''' <summary>
    ''' Shows the theme that CustomThemeConfig saved.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Label1.BackColor = My.Settings.BackgroundTMAFELabel
        Me.Label1.ForeColor = My.Settings.ForegroundTMAFELabel
        Me.Label1.Visible = My.Settings.TMAFELabelEnabled
        Me.Label2.Visible = My.Settings.CornerLabelEnabled
    End Sub

    ''' <summary>
    ''' Blob sings integrated song number song, 1 to 20 in the order of BlobSingsForm.ListBox1.
    ''' </summary>
    Public Sub SingMain(song As Integer)
        Me.Label3.Text = "♪ " & BlobSingsForm.ListBox1.Items(song - 1) & " ♪"
    End Sub

    Private Sub SingStopTimer_Tick(sender As Object, e As EventArgs) Handles SingStopTimer.Tick
        SingStopTimer.Stop()
        Me.Label3.Text = ""
    End Sub

    ''' <summary>
    ''' Voice Fix: Blob's voice is put back to normal, whatever was being sung.
    ''' </summary>
    Private Sub SingTimer_Tick(sender As Object, e As EventArgs) Handles SingTimer.Tick
        SingTimer.Enabled = False
        Me.Label3.Text = ""
    End Sub

    ''' <summary>
    ''' Blob tells how the last click in Find the Icon went, before the game's next round resets it.
    ''' </summary>
    Private Sub TimerGame2_Tick(sender As Object, e As EventArgs) Handles TimerGame2.Tick
        TimerGame2.Stop()
        Me.Label3.Text = FindGame.lblStatus.Text
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        BlobSingsForm.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        FindGame.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        DownloadMgr.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        CustomThemeConfig.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Credits.Show()
    End Sub
End Class
