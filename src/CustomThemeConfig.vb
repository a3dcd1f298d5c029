''' <summary>
''' Lets the user choose colours for a preview label and push them to Form1.Label1 and My.Settings,
''' or restore the default pair, and toggle whether Form1's two labels are shown. On load, the
''' preview colours and both checkboxes are taken from the saved settings. Every apply button
''' changes the live main window and saves settings immediately, so nothing waits for the form to
''' close.
''' </summary>
Public Class CustomThemeConfig

    Private Sub ForegroundLabel1Button_Click(sender As Object, e As EventArgs) Handles ForegroundLabel1Button.Click
        ' Cancelling the dialog leaves the preview colour as it was; a separate dialog for each
        ' colour means each keeps its own last choice.
        If ColorDialog1.ShowDialog = DialogResult.OK Then
            Me.Label1.ForeColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub BackgroundLabel1Button_Click(sender As Object, e As EventArgs) Handles BackgroundLabel1Button.Click
        If ColorDialog2.ShowDialog = DialogResult.OK Then
            Me.Label1.BackColor = ColorDialog2.Color
        End If
    End Sub

    ''' <summary>
    ''' The main window and the saved settings both take the preview's colours, so a colour that was
    ''' not picked keeps its current value.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The preview also takes the main label's current text so it looks like the label it
        ' styles.
        Me.Label1.Text = Form1.Label1.Text
        Form1.Label1.BackColor = Me.Label1.BackColor
        Form1.Label1.ForeColor = Me.Label1.ForeColor

        My.Settings.BackgroundTMAFELabel = Me.Label1.BackColor
        My.Settings.ForegroundTMAFELabel = Me.Label1.ForeColor
        My.Settings.Save()

        MsgBox("Your settings have been applied!", vbInformation)
    End Sub

    Private Sub CustomThemeConfig_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Label1.BackColor = My.Settings.BackgroundTMAFELabel
        Me.Label1.ForeColor = My.Settings.ForegroundTMAFELabel

        ' The SELRIRO checkbox is driven by TMAFELabelEnabled, which Button3 ties to Form1.Label1.
        If My.Settings.TMAFELabelEnabled = True Then
            Me.SELRIROLabelCheckbox.Checked = True
        Else
            Me.SELRIROLabelCheckbox.Checked = False
        End If

        If My.Settings.CornerLabelEnabled = True Then
            Me.CornerLabelCheckbox.Checked = True
        Else
            Me.CornerLabelCheckbox.Checked = False
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The default pair, RGB 224,202,227 background with white text, goes to the preview, the
        ' main window and the settings together, so all three agree afterwards.
        Me.Label1.BackColor = Color.FromArgb(224, 202, 227)
        Me.Label1.ForeColor = Color.White
        Form1.Label1.BackColor = Color.FromArgb(224, 202, 227)
        Form1.Label1.ForeColor = Color.White
        My.Settings.BackgroundTMAFELabel = Color.FromArgb(224, 202, 227)
        My.Settings.ForegroundTMAFELabel = Color.White
        My.Settings.Save()

        MsgBox("Default colors restored! The configuration for the SELRIRO label has been saved.", vbInformation)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' CornerLabelEnabled controls Form1.Label2; an unchecked box hides the label rather than
        ' only saving the flag.
        If Me.CornerLabelCheckbox.Checked = True Then
            My.Settings.CornerLabelEnabled = True
            My.Settings.Save()
            Form1.Label2.Show()
        Else
            My.Settings.CornerLabelEnabled = False
            Form1.Label2.Hide()
            My.Settings.Save()
        End If

        ' TMAFELabelEnabled controls Form1.Label1 the same way, saved and shown or hidden at once.
        If Me.SELRIROLabelCheckbox.Checked = True Then
            My.Settings.TMAFELabelEnabled = True
            My.Settings.Save()
            Form1.Label1.Show()
        Else
            My.Settings.TMAFELabelEnabled = False
            Form1.Label1.Hide()
            My.Settings.Save()
        End If
        MsgBox("Your settings have been applied!", vbInformation)
    End Sub
End Class
