Imports BlobBuddy.My

Public Class CreditsTests

    <Fact>
    Public Sub TextBouncesInsideTheWindowAndWowzersCloses()
        ' The label must stay inside the client area and at least 10 pixels above Button1, so its
        ' highest allowed Top is this floor minus the label's height.
        Ui.Run(Sub()
                   MyProject.Forms.Form1.Show()
                   MyProject.Forms.Form1.Button5.PerformClick()
                   Dim credits = MyProject.Forms.Credits
                   Dim text = credits.Label1
                   Dim floor = credits.Button1.Top - 10
                   Dim steps As New HashSet(Of Point)
                   For i = 1 To 400
                       Dim before = text.Location
                       Ui.Tick(credits.Timer1)
                       Assert.NotEqual(before, text.Location)
                       ' Every one of the 400 ticks must move the label. The sign pair of each
                       ' step is collected, for example (1, -1) for right and up, so the check
                       ' below can see all four diagonals.
                       steps.Add(New Point(Math.Sign(text.Left - before.X), Math.Sign(text.Top - before.Y)))
                       Assert.InRange(text.Left, 0, credits.ClientSize.Width - text.Width)
                       Assert.InRange(text.Top, 0, floor - text.Height)
                   Next
                   ' Every diagonal direction was taken, so it turned back at each edge.
                   Assert.Superset(New HashSet(Of Point) From {New Point(1, 1), New Point(1, -1), New Point(-1, 1), New Point(-1, -1)}, steps)

                   ' Clicking Button1 must both stop Timer1 and dispose the Credits form.
                   credits.Button1.PerformClick()
                   Assert.False(credits.Timer1.Enabled)
                   Assert.True(credits.IsDisposed)
               End Sub)
    End Sub
End Class
