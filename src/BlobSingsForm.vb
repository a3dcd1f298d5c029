' Lists songs and starts the chosen one. On load, the form checks two install folders for a helper
' program. It then fills ListBox2 from the files in a "blobsings" folder next to the executable,
' and keeps a map from display name to path in filePaths. Button1 either starts the selected file
' or, for a ListBox1 entry, passes a song number to Form1.SingMain. The two selection handlers
' keep at most one list selected, Button2 and Button3 work Form1's timers, and the picture boxes
' open web pages.
Imports System.IO
Public Class BlobSingsForm
    Dim filePaths As New Dictionary(Of String, String)()
    Dim customNames As New Dictionary(Of String, String)()

    Private Sub BlobSingsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim folderX64 As String = "C:\Program Files (x86)\BellCraft.com\MASH"
        Dim folderX86 As String = "C:\Program Files\BellCraft.com\MASH"

        ' Check if the MASH folder exists in either Program Files or Program Files (x86)
        If Not (System.IO.Directory.Exists(folderX64) Or System.IO.Directory.Exists(folderX86)) Then
            ' The prompt appears only when neither folder exists, and answering Yes only shows a
            ' second message: nothing is downloaded or started here, and loading continues either
            ' way.
            If MessageBox.Show("The Microsoft Agent Scripting Helper from Bellcraft.com is not installed. Would you like to install it now?", "Installation Required", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' Notify the user to install MASH
                MessageBox.Show("Please visit Bellcraft.com to download and install the Microsoft Agent Scripting Helper.", "Installation Needed", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
        Dim directoryPath As String = System.IO.Path.Combine(Application.StartupPath, "blobsings")
        ' Maps a file name to the text shown in ListBox2. A file not in this map is listed under
        ' its bare name, so HelloMaBabyLegacy.msh shows as the longer title while Song.msh shows
        ' as Song.msh.
        customNames.Add("HelloMaBabyLegacy.msh", "Hello Ma Baby - Joe Howard (MUSH ver.)")
        If Directory.Exists(directoryPath) Then
            ' GetFiles returns only top-level files, so subfolders are ignored, and an empty
            ' folder leaves ListBox2 empty.
            Dim files() As String = Directory.GetFiles(directoryPath)

            ' The displayed name becomes the filePaths key so Button1 can get the path back from
            ' the selected text. Dictionary.Add throws if two files end up with the same displayed
            ' name.
            For Each file As String In files
                Dim fileName As String = Path.GetFileName(file)

                ' Check if the file name exists in the customNames dictionary
                Dim customName As String
                If customNames.ContainsKey(fileName) Then
                    customName = customNames(fileName)
                Else
                    ' If the file name does not exist in the customNames dictionary, use the file name as is
                    customName = fileName
                End If

                ' Add the custom name to ListBox2
                ListBox2.Items.Add(customName)

                ' Add the file path to the filePaths dictionary with the custom name as the key
                filePaths.Add(customName, file)
            Next
        Else
            ' Without the folder, ListBox2 and filePaths stay empty, so Button1 can only act on
            ' ListBox1.
            MessageBox.Show("The specified directory does not exist.")
        End If


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Both lists are checked in turn, but the SelectedIndexChanged handlers below normally
        ' leave only one of them with a selection.
        If ListBox2.SelectedIndex >= 0 Then ' Check if a real item is selected
            Dim customName As String = ListBox2.SelectedItem.ToString() ' Get the selected custom name

            ' Check if the customName exists in the filePaths dictionary
            If filePaths.ContainsKey(customName) Then
                Dim filePath As String = filePaths(customName) ' Retrieve the file path

                Try
                    ' Any exception from starting the file is shown as a message instead of ending
                    ' the program.
                    Process.Start(filePath)
                Catch ex As Exception
                    MessageBox.Show("Error launching file: " & ex.Message)
                End Try
            End If
        End If
        If ListBox1.SelectedIndex >= 0 Then
            Dim songName As String = ListBox1.SelectedItems(0).ToString()
            ' The song text must match a case exactly, and the number passed to Form1.SingMain is
            ' that song's position in this list, so the Ida entry gives 11. Text that matches no
            ' case does nothing.
            Select Case songName
                Case "Daisy Bell - Harry Dare"
                    Form1.SingMain(1)
                Case "Hello Ma Baby - Joe Howard"
                    Form1.SingMain(2)
                Case "Cindy – Traditional"
                    Form1.SingMain(3)
                Case "In My Merry Oldsmobile - Vincent Bryan and Gus Edwards"
                    Form1.SingMain(4)
                Case "Oh, Dem Golden Slippers - James Bland"
                    Form1.SingMain(5)
                Case "Wearing of the Green - Dion Boucicault and James Oswald"
                    Form1.SingMain(6)
                Case "In The Good Old Summertime - George Evans and Ren Shields"
                    Form1.SingMain(7)
                Case "Beautiful Dreamer - Stephen Collins Foster"
                    Form1.SingMain(8)
                Case "Twinkle Twinkle Little Star - Jane Taylor and Ann Taylor"
                    Form1.SingMain(9)
                Case "Long, Long Ago - Thomas Haynes Bayly"
                    Form1.SingMain(10)
                Case "Ida - Eddie Leonard"
                    Form1.SingMain(11)
                Case "Where Did You Get That Hat - Joseph J. Sullivan"
                    Form1.SingMain(12)
                Case "I've Been Working On the Railroad - Unknown"
                    Form1.SingMain(13)
                Case "My Wild Irish Rose - Chancellor John Olcott"
                    Form1.SingMain(14)
                Case "Meet Me In St Louis, Louis - Andrew B. Sterling and Kerry Mills"
                    Form1.SingMain(15)
                Case "Sidewalks of New York - Charles Lawlor"
                    Form1.SingMain(16)
                Case "The Man On the Flying Trapeze - George Leybourne and Alfred Lee"
                    Form1.SingMain(17)
                Case "Over the River and Through the Woods - Traditional"
                    Form1.SingMain(18)
                Case "Blue-Tail Fly - Dan Emmett"
                    Form1.SingMain(19)
                Case "Mighty Lak' A Rose - Frank L. Stanton and Ethelbert Nevin"
                    Form1.SingMain(20)
            End Select
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Kills every running process with this name, then starts Form1.SingStopTimer. If none is
        ' running, the loop is skipped and only the timer starts.
        For Each proc As Process In Process.GetProcessesByName("MASHPlay")
            proc.Kill()
        Next
        Form1.SingStopTimer.Start()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' Hands a web address to Process.Start, as the other picture box handlers do with their
        ' own addresses.
        Process.Start("https://selriro.com/mash")
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Process.Start("https://selriro.com/mush")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Only enables Form1's SingTimer; what the timer does is decided in Form1.
        Form1.SingTimer.Enabled = True
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Process.Start("https://telbevio.neocities.org")
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Clearing the other list here, and again in ListBox2's handler, keeps the two selections
        ' mutually exclusive, which decides which branch of Button1_Click runs.
        If ListBox1.SelectedIndex <> -1 Then ' Check if an item is selected
            ListBox2.ClearSelected() ' Clear selection in ListBox2
        End If
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox2.SelectedIndexChanged
        If ListBox2.SelectedIndex <> -1 Then ' Check if an item is selected
            ListBox1.ClearSelected() ' Clear selection in ListBox1
        End If
    End Sub
End Class
