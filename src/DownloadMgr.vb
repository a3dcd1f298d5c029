' Manages a download list in a form: one dialog adds rows holding a description and link, and
' other toolbar buttons start, stop, rename, open, remove or delete the file for the selected row.
' Starting a download builds a new WebClient and passes the row as the async user state. The
' progress and completion handlers then recover that row from their event arguments and write its
' status and size cells. Only the Stop button depends on the shared client and activeitem fields.
' Open and delete rebuild the file path from the row's link and a folder the user picks again,
' because the save folder is not stored.
Imports System.Net
Imports System.ComponentModel

''' <summary>
''' Keeps one list row per link; client and activeitem always refer to the most recently started
''' download, and each download's events update the row that it was started for.
''' </summary>
Public Class DownloadMgr
    Private WithEvents client As WebClient
    Private activeitem As ListViewItem

    Private Sub ToolStrip1_ItemClicked(ByVal sender As Object,
                                   ByVal e As ToolStripItemClickedEventArgs) _
                                   Handles ToolStrip1.ItemClicked

    End Sub


    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        Dim dlgform As New Download()
        If dlgform.ShowDialog() = DialogResult.OK Then
            ' Cell layout relied on by every handler: 0 is the description, 1 the status text, 2
            ' kilobytes received, 3 the time the row was added, and 4 the link.
            Dim item As New ListViewItem(dlgform.DescriptionText)
            item.SubItems.Add("Waiting")
            item.SubItems.Add("0")
            item.SubItems.Add(DateTime.Now.ToShortTimeString)
            item.SubItems.Add(dlgform.DownloadLink)
            DownloadListView.Items.Add(item)
            StatusLabel.Text = "Download added."
        End If
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        If DownloadListView.SelectedItems.Count = 0 Then
            MessageBox.Show("Select an item first.")
            Exit Sub
        End If
        FolderBrowserDialog1.Description = "Select a folder to save your download"
        If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then
            MessageBox.Show("Download canceled.")
            Exit Sub
        End If
        Dim chosenFolder As String = FolderBrowserDialog1.SelectedPath
        Dim selectedItem As ListViewItem = DownloadListView.SelectedItems(0)
        Dim fileUrl As String = selectedItem.SubItems(4).Text
        ' Only the link's path part names the file, so a query string is dropped; a link whose
        ' path ends in /files/setup.exe saves as setup.exe in the chosen folder.
        Dim fileName As String = IO.Path.GetFileName(New Uri(fileUrl).LocalPath)
        Dim fullPath As String = IO.Path.Combine(chosenFolder, fileName)

        Try
            ' A fresh client is created for each start, so an earlier download keeps running on
            ' its own client with its handlers still attached.
            client = New WebClient()
            AddHandler client.DownloadProgressChanged, AddressOf client_DownloadProgressChanged
            AddHandler client.DownloadFileCompleted, AddressOf client_DownloadFileCompleted
            ' The row goes with the download, so its progress and completion handlers update this
            ' row even when another download starts.
            activeitem = selectedItem
            ' The row passed as user state comes back in both event handlers, which is how they
            ' find the row without using activeitem.
            client.DownloadFileAsync(New Uri(fileUrl), fullPath, selectedItem)
            ' Set after the call returns, since DownloadFileAsync starts in the background and a
            ' synchronous failure jumps to the Catch instead.
            selectedItem.SubItems(1).Text = "Downloading..."
            StatusLabel.Text = "Downloading to: " & fullPath
        Catch ex As Exception
            selectedItem.SubItems(1).Text = "Error"
            MessageBox.Show("Download failed: " & ex.Message)
        End Try

    End Sub


    Private Sub client_DownloadFileCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs)
        ' This is the row given to DownloadFileAsync, not necessarily the one that activeitem
        ' currently refers to.
        Dim row As ListViewItem = e.UserState
        If row IsNot Nothing Then
            If e.Cancelled Then
                row.SubItems(1).Text = "Canceled"
            ElseIf e.Error Is Nothing Then
                row.SubItems(1).Text = "Done"
                StatusLabel.Text = "Download complete."
            Else
                row.SubItems(1).Text = "Failed"
                MessageBox.Show("Error: " & e.Error.Message)
            End If
            ' Cleared so that Stop changes no row once the latest download has ended.
            If row Is activeitem Then activeitem = Nothing
        End If
        ' Disposes the client that raised this event, not the client field, so an older download's
        ' client is released even after a newer one has replaced it.
        CType(sender, WebClient).Dispose()
    End Sub


    Private Sub client_DownloadProgressChanged(sender As Object, e As DownloadProgressChangedEventArgs)
        Dim row As ListViewItem = e.UserState
        If row IsNot Nothing Then
            ' Integer division truncates to whole kilobytes, so 1536 bytes received shows as 1.
            row.SubItems(2).Text = (e.BytesReceived \ 1024).ToString()
            row.SubItems(1).Text = "Downloading... " & e.ProgressPercentage & "%"
        End If
    End Sub


    Private Sub ToolStripButton11_Click(sender As Object, e As EventArgs) Handles ToolStripButton11.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        ' Only the most recently started client is checked, so Stop cancels that download alone.
        If client IsNot Nothing AndAlso client.IsBusy Then
            client.CancelAsync()

            If activeitem IsNot Nothing Then
                ' Marked at once for feedback; the completion handler later sees Cancelled and
                ' writes the same text.
                activeitem.SubItems(1).Text = "Canceled"
                StatusLabel.Text = "Download canceled."

            End If
        End If
    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        If DownloadListView.SelectedItems.Count = 0 Then
            MessageBox.Show("Select a downloaded item to run.")
            Exit Sub
        End If
        Dim selectedItem As ListViewItem = DownloadListView.SelectedItems(0)
        ' Works from the stored link only, so the user must pick the same folder the file was
        ' saved to.
        Dim fileName As String = IO.Path.GetFileName(New Uri(selectedItem.SubItems(4).Text).LocalPath)


        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            Dim chosenFolder As String = FolderBrowserDialog1.SelectedPath
            Dim fullPath As String = IO.Path.Combine(chosenFolder, fileName)

            If IO.File.Exists(fullPath) Then
                Process.Start(fullPath)
            Else
                MessageBox.Show("The file does not exist at the selected location.")
            End If
        End If
    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        If DownloadListView.SelectedItems.Count = 0 Then
            MessageBox.Show("Select an item to edit.")
            Exit Sub
        End If

        Dim selectedItem As ListViewItem = DownloadListView.SelectedItems(0)
        Dim newName As String = InputBox("What would you like the description/name to be?", "Edit", selectedItem.Text)
        ' InputBox returns an empty string on Cancel, so cancelling or entering only spaces keeps
        ' the old name.
        If newName.Trim <> "" Then
            selectedItem.Text = newName.Trim
        End If

    End Sub
    Private Sub ToolStripButton14_Click(sender As Object, e As EventArgs) Handles ToolStripButton14.Click
        If DownloadListView.SelectedItems.Count = 0 Then
            MessageBox.Show("Select an item to remove.")
            Exit Sub
        End If
        DownloadListView.Items.Remove(DownloadListView.SelectedItems(0))
    End Sub

    Private Sub ToolStripButton13_Click(sender As Object, e As EventArgs) Handles ToolStripButton13.Click
        If DownloadListView.SelectedItems.Count = 0 Then
            MessageBox.Show("Select an item to delete its file.")
            Exit Sub
        End If
        Dim selectedItem As ListViewItem = DownloadListView.SelectedItems(0)
        ' As with opening, the path is rebuilt from the link plus a freshly chosen folder.
        Dim fileName As String = IO.Path.GetFileName(New Uri(selectedItem.SubItems(4).Text).LocalPath)
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            Dim chosenFolder As String = FolderBrowserDialog1.SelectedPath
            Dim fullPath As String = IO.Path.Combine(chosenFolder, fileName)
            If IO.File.Exists(fullPath) Then
                Try
                    IO.File.Delete(fullPath)
                    MessageBox.Show("File deleted.")
                    ' Status changes only after File.Delete succeeds; a failure leaves the row
                    ' untouched.
                    selectedItem.SubItems(1).Text = "Deleted"
                Catch ex As Exception
                    MessageBox.Show("Failed to delete: " & ex.Message)
                End Try
            Else
                MessageBox.Show("File not found.")
            End If
        End If
    End Sub

    Private Sub ToolStripButton12_Click(sender As Object, e As EventArgs)
        MsgBox("TO BE IMPLEMENTED")
    End Sub


End Class
