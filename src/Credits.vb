Public Class Credits

    ''' <summary>
    ''' These hold the per-tick step in pixels. Bounces only flip the sign through Math.Abs, so each
    ''' magnitude stays 3.
    ''' </summary>
    Private moveX As Integer = 3
    Private moveY As Integer = 3

    Private Sub Credits_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Label1.AutoSize = True
        Me.Label1.Left = 20
        Me.Label1.Top = 20

        Me.Timer1.Interval = 30 ' Moves every 30ms, giving 33.3 ticks per second
        Me.Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim clientWidth As Integer = Me.ClientSize.Width
        ' The lower bound sits 10 pixels above Button1 so the label never drifts over it.
        Dim clientHeight As Integer = Me.Button1.Top - 10

        With Me.Label1
            .Left += Me.moveX
            .Top += Me.moveY

            If Me.Label1.Left <= 0 Then ' reached left side of form
                Me.Label1.Left = 0
                Me.moveX = Math.Abs(Me.moveX)
            ElseIf Me.Label1.Right >= clientWidth Then ' reached right side of form
                ' Clamping before reversing keeps the label fully inside; with width 400 and a
                ' label 100 wide that overshot to Left 302, Left becomes 300.
                Me.Label1.Left = clientWidth - Me.Label1.Width
                Me.moveX = -Math.Abs(Me.moveX)
            End If

            If Me.Label1.Top <= 0 Then ' reached top of form
                Me.Label1.Top = 0
                Me.moveY = Math.Abs(Me.moveY)
            ElseIf Me.Label1.Bottom >= clientHeight Then ' reached the button area
                Me.Label1.Top = clientHeight - Me.Label1.Height
                Me.moveY = -Math.Abs(Me.moveY)
            End If
        End With
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Timer1.Stop()
        Me.Close()
    End Sub
End Class
