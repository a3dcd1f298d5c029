Imports System.Net
Imports System.Threading
Imports BlobBuddy.My

Public Class DownloadTests
    Implements IDisposable

    ''' <summary>
    ''' Port 0 lets the system pick a free port, which the constructor reads back from
    ''' LocalEndpoint, so no fixed port is needed.
    ''' </summary>
    Private ReadOnly server As New Sockets.TcpListener(IPAddress.Loopback, 0)
    Private ReadOnly site As String
    Private ReadOnly serving As Thread
    ''' <summary>
    ''' The payload is 5000 bytes cycling through 0 to 250. /song.bin sends it once and /slow.bin
    ''' sends it twice, so the expected files are 5000 and 10000 bytes.
    ''' </summary>
    Private ReadOnly payload As Byte() = Enumerable.Range(0, 5000).Select(Function(i) CByte(i Mod 251)).ToArray()
    ''' <summary>
    ''' This event holds the second half of /slow.bin back until a test sets it. Dispose sets it
    ''' too, so a connection still waiting can finish.
    ''' </summary>
    Private ReadOnly releaseSlow As New ManualResetEventSlim()
    ''' <summary>
    ''' Each test instance gets a fresh folder, because xUnit builds one per test. Its name uses a
    ''' 32-digit hex Guid, and Dispose removes it with all its files.
    ''' </summary>
    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "blobbuddy-downloads-" & Guid.NewGuid().ToString("N"))

    ''' <summary>
    ''' A small HTTP server on 127.0.0.1: /song.bin whole, /slow.bin in part until the test lets it
    ''' finish, and nothing else.
    ''' </summary>
    Public Sub New()
        server.Start()
        site = "http://127.0.0.1:" & CType(server.LocalEndpoint, IPEndPoint).Port & "/"
        ' The serving thread runs in the background, so a blocked accept does not keep the test
        ' process alive.
        serving = New Thread(AddressOf Serve) With {.IsBackground = True}
        serving.Start()
        IO.Directory.CreateDirectory(folder)
    End Sub

    Private Sub Serve()
        Do
            Dim connection As Sockets.TcpClient
            Try
                connection = server.AcceptTcpClient()
            Catch
                ' AcceptTcpClient throws once Dispose stops the listener. Returning here ends the
                ' thread, which lets Dispose's Join complete.
                Return
            End Try
            Using connection
                Try
                    Dim stream = connection.GetStream()
                    Dim reader As New IO.StreamReader(stream)
                    ' The request line reads like "GET /song.bin HTTP/1.1", so the second
                    ' space-separated part is the path.
                    Dim path = reader.ReadLine().Split(" "c)(1)
                    ' This loop skips the headers up to the blank line. At end of stream ReadLine
                    ' gives Nothing, which VB's = treats as equal to "", so a cut-short request
                    ' also ends the loop.
                    Do Until reader.ReadLine() = ""
                    Loop
                    Dim found = path = "/song.bin" OrElse path = "/slow.bin"
                    ' For slow.bin the header advertises 10000 bytes, but only the first 5000 are
                    ' sent before the wait, so the client sees a transfer in progress. An unknown
                    ' path gets a 404 with Content-Length 0.
                    Dim length = If(path = "/slow.bin", payload.Length * 2, If(found, payload.Length, 0))
                    Dim head = Text.Encoding.ASCII.GetBytes(If(found, "HTTP/1.1 200 OK", "HTTP/1.1 404 Not Found") & vbCrLf & "Content-Length: " & length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                    stream.Write(head, 0, head.Length)
                    If found Then stream.Write(payload, 0, payload.Length)
                    If path = "/slow.bin" Then
                        stream.Flush()
                        ' The 10-second cap keeps the thread from waiting forever if a test never
                        ' releases it.
                        releaseSlow.Wait(10000)
                        stream.Write(payload, 0, payload.Length)
                    End If
                Catch
                End Try
            End Using
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The order matters here. Releasing the slow response first lets its connection finish,
        ' then stopping the listener makes the accept throw, and only then can Join return.
        releaseSlow.Set()
        server.Stop()
        serving.Join()
        IO.Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' The manager is opened through Form1's Button3, as a user opens it, and the default instance
    ''' that the click showed is returned.
    ''' </summary>
    Private Shared Function OpenManager() As BlobBuddy.DownloadMgr
        MyProject.Forms.Form1.Show()
        MyProject.Forms.Form1.Button3.PerformClick()
        Return MyProject.Forms.DownloadMgr
    End Function

    ''' <summary>Adds a row through the Add dialog, filled in and answered with OK or Cancel.</summary>
    Private Shared Sub Add(manager As BlobBuddy.DownloadMgr, name As String, link As String, Optional button As String = "OK")
        Ui.Answer(Sub(f)
                      ' TextBox1 and TextBox2 are the boxes that Download's DescriptionText and
                      ' DownloadLink read back.
                      Dim dialog = CType(f, BlobBuddy.Download)
                      dialog.TextBox1.Text = name
                      dialog.TextBox2.Text = link
                      Ui.Press(dialog, button)
                  End Sub)
        ' ToolStripButton4 is the button that brings up the Download dialog filled in above.
        manager.ToolStripButton4.PerformClick()
    End Sub

    ''' <summary>Selects a row alone, as a click on it does.</summary>
    Private Shared Sub SelectRow(manager As BlobBuddy.DownloadMgr, row As Integer)
        For Each item As ListViewItem In manager.DownloadListView.Items
            ' Every other row is deselected, so a selection left by an earlier step does not make
            ' a button act on two rows.
            item.Selected = (item.Index = row)
        Next
    End Sub

    ''' <summary>Selects a row and clicks a toolbar button that asks for a folder, choosing this one.</summary>
    Private Sub InFolder(manager As BlobBuddy.DownloadMgr, row As Integer, button As ToolStripButton, ParamArray boxes As Action(Of Form)())
        SelectRow(manager, row)
        ' SelectedPath is set before the click, so the folder dialog hands back this test's folder
        ' when it is answered OK.
        manager.FolderBrowserDialog1.SelectedPath = folder
        ' The folder dialog's OK handler is placed ahead of any message box handlers passed in.
        Ui.Answer(New Action(Of Form)() {Sub(f) Ui.Press(f, "OK")}.Concat(boxes).ToArray())
        button.PerformClick()
    End Sub

    Private Shared Function Cells(manager As BlobBuddy.DownloadMgr, row As Integer) As String()
        ' Cells returns one text per column. The tests read them as name, status, a count, the
        ' time added and the link.
        Return manager.DownloadListView.Items(row).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text).ToArray()
    End Function

    <Fact>
    Public Sub AddPutsARowInTheListAndCancelDoesNot()
        Ui.Run(Sub()
                   Dim manager = OpenManager()
                   Dim before = DateTime.Now.ToShortTimeString()
                   Add(manager, "My song", site & "song.bin")
                   Dim row = Cells(manager, 0)
                   Assert.Equal({"My song", "Waiting", "0"}, row.Take(3))
                   ' The time is read both before and after adding, so the check still passes if
                   ' the minute changes in between.
                   Assert.Contains(row(3), {before, DateTime.Now.ToShortTimeString()})
                   Assert.Equal(site & "song.bin", row(4))
                   ' Cancel must leave the list at one row, with a link that is never fetched.
                   Add(manager, "Another", site & "other.bin", "Cancel")
                   Assert.Equal(1, manager.DownloadListView.Items.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub DownloadFetchesTheFileIntoTheChosenFolder()
        Ui.Run(Sub()
                   Dim manager = OpenManager()
                   Add(manager, "My song", site & "song.bin")
                   InFolder(manager, 0, manager.ToolStripButton1)
                   ' The status cell must reach Done before the file is read.
                   Ui.WaitFor(Function() Cells(manager, 0)(1) = "Done")
                   ' The saved file takes its name from the link's last part, song.bin, and must
                   ' hold exactly the 5000 served bytes.
                   Assert.Equal(payload, IO.File.ReadAllBytes(IO.Path.Combine(folder, "song.bin")))
                   ' The third cell must read 4 for the 5000-byte file.
                   Assert.Equal("4", Cells(manager, 0)(2))

                   Dim said As New List(Of String)
                   ' missing.bin gets a 404 with no body. The row must then read Failed, and
                   ' exactly one message box must appear, starting with "Error: ".
                   Add(manager, "Missing", site & "missing.bin")
                   InFolder(manager, 1, manager.ToolStripButton1, Ui.Box(said))
                   Ui.WaitFor(Function() Cells(manager, 1)(1) = "Failed")
                   Assert.StartsWith("Error: ", Assert.Single(said))
               End Sub)
    End Sub

    <Fact>
    Public Sub TwoDownloadsAtOnceEachUpdateTheirOwnRow()
        Ui.Run(Sub()
                   Dim manager = OpenManager()
                   Add(manager, "Slow", site & "slow.bin")
                   Add(manager, "My song", site & "song.bin")
                   InFolder(manager, 0, manager.ToolStripButton1)
                   ' My song is started only once Slow is partway through, so the two transfers
                   ' overlap.
                   Ui.WaitFor(Function() Cells(manager, 0)(1).StartsWith("Downloading... "))
                   InFolder(manager, 1, manager.ToolStripButton1)
                   ' Slow's second half is released only after My song has started. Each row must
                   ' still reach Done with its own count: 9 for the 10000-byte file and 4 for the
                   ' 5000-byte one.
                   releaseSlow.Set()
                   Ui.WaitFor(Function() Cells(manager, 0)(1) = "Done" AndAlso Cells(manager, 1)(1) = "Done")
                   Assert.Equal({"9", "4"}, {Cells(manager, 0)(2), Cells(manager, 1)(2)})
               End Sub)
    End Sub

    <Fact>
    Public Sub StopCancelsTheRunningDownload()
        Ui.Run(Sub()
                   Dim manager = OpenManager()
                   Add(manager, "Slow", site & "slow.bin")
                   InFolder(manager, 0, manager.ToolStripButton1)
                   Ui.WaitFor(Function() Cells(manager, 0)(1).StartsWith("Downloading... "))
                   ' ToolStripButton2 must mark the row Canceled at once, while the slow response
                   ' is still held back.
                   manager.ToolStripButton2.PerformClick()
                   Assert.Equal("Canceled", Cells(manager, 0)(1))
                   ' The private _client field is read by reflection to learn when the WebClient
                   ' has really stopped.
                   Dim client = CType(GetType(BlobBuddy.DownloadMgr).GetField("_client", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(manager), WebClient)
                   Ui.WaitFor(Function() Not client.IsBusy)
                   releaseSlow.Set()
                   ' The server is released and the test waits 500 ms, so any late progress or
                   ' completion gets time to arrive. The status must still read Canceled
                   ' afterwards.
                   Ui.Pump(500)
                   Assert.Equal("Canceled", Cells(manager, 0)(1))
               End Sub)
    End Sub

    <Fact>
    Public Sub EditRenamesTheRowUnlessTheAnswerIsBlank()
        Ui.Run(Sub()
                   Dim manager = OpenManager()
                   Add(manager, "My song", site & "song.bin")
                   SelectRow(manager, 0)
                   ' The first answer has spaces around it and must be trimmed to Renamed. The
                   ' all-blank second answer must leave that name unchanged, so one assertion
                   ' serves both passes.
                   For Each reply In {"  Renamed ", "   "}
                       Ui.Answer(Sub(f)
                                     ' The answer goes into the edit prompt's first TextBox.
                                     Dim box = f.Controls.OfType(Of TextBox)().First()
                                     box.Text = reply
                                     Ui.Press(f, "OK")
                                 End Sub)
                       manager.ToolStripButton5.PerformClick()
                       Assert.Equal("Renamed", Cells(manager, 0)(0))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub RemoveDropsTheRowAndDeleteRemovesTheFile()
        Ui.Run(Sub()
                   Dim manager = OpenManager()
                   Dim file = IO.Path.Combine(folder, "song.bin")
                   ' The file is written directly, so deleting it needs no download first.
                   IO.File.WriteAllBytes(file, payload)
                   Add(manager, "First", site & "song.bin")
                   Add(manager, "Second", site & "song.bin")
                   SelectRow(manager, 0)
                   ' ToolStripButton14 removes only the selected row, and the file on disk must
                   ' stay.
                   manager.ToolStripButton14.PerformClick()
                   Assert.Equal("Second", Assert.Single(manager.DownloadListView.Items.Cast(Of ListViewItem)()).Text)
                   Assert.True(IO.File.Exists(file))

                   Dim said As New List(Of String)
                   ' ToolStripButton13 must delete song.bin from the chosen folder and mark the
                   ' row Deleted.
                   InFolder(manager, 0, manager.ToolStripButton13, Ui.Box(said))
                   Assert.False(IO.File.Exists(file))
                   Assert.Equal("Deleted", Cells(manager, 0)(1))
                   ' A second delete finds no file, and ToolStripButton3 on the same row also
                   ' reports the file missing. The three messages must come in exactly this order.
                   InFolder(manager, 0, manager.ToolStripButton13, Ui.Box(said))
                   InFolder(manager, 0, manager.ToolStripButton3, Ui.Box(said))
                   Assert.Equal({"File deleted.", "File not found.", "The file does not exist at the selected location."}, said)
               End Sub)
    End Sub

    <Fact>
    Public Sub WithNoRowSelectedEachButtonAsksForOne()
        Ui.Run(Sub()
                   Dim manager = OpenManager()
                   Add(manager, "My song", site & "song.bin")
                   Dim said As New List(Of String)
                   ' No row has been selected here. Each of these five buttons must show one
                   ' message starting with "Select " and must leave the row as it was.
                   For Each button In {manager.ToolStripButton1, manager.ToolStripButton3, manager.ToolStripButton5, manager.ToolStripButton14, manager.ToolStripButton13}
                       Ui.Answer(Ui.Box(said))
                       button.PerformClick()
                   Next
                   Assert.Equal(5, said.Count)
                   Assert.All(said, Sub(text) Assert.StartsWith("Select ", text))
                   Assert.Equal({"My song", "Waiting", "0"}, Cells(manager, 0).Take(3))
               End Sub)
    End Sub
End Class
