''' <summary>
''' Lets the user type or load text and have it spoken, with options for rate, volume, SSML,
''' synchronous speech and a viseme display. Load copies the saved My.Settings values into the
''' controls, and FormClosed writes them back and saves them, so the options carry over to the next
''' run. Each Speak click pushes the current rate and volume into the one shared Synthesizer and
''' then picks one of four speak calls from two flags. Viseme events from that synthesizer update a
''' label while the viseme box is checked.
''' </summary>
Public Class MainForm

    Private WithEvents Synthesizer As New System.Speech.Synthesis.SpeechSynthesizer

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SyncCheckBox.Checked = My.Settings.SpeakSynchronously
        SsmlCheckBox.Checked = My.Settings.TextIsSSML
        AutoDetectCheckBox.Checked = My.Settings.AutoDetectSSML
        VisemeCheckBox.Checked = My.Settings.VisemeEnabled
        RateTrackBar.Value = My.Settings.Rate
        VolumeTrackBar.Value = My.Settings.Volume
    End Sub

    Private Sub OpenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenButton.Click
        OpenFileDialog1.InitialDirectory = My.Settings.LastOpenFolder
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            TextBox1.Text = System.IO.File.ReadAllText(OpenFileDialog1.FileName)
            ' The folder is remembered only after a file has been chosen and read, and the next
            ' Open starts in it.
            My.Settings.LastOpenFolder = System.IO.Path.GetDirectoryName(OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Text that starts with '&lt;' is taken for SSML while auto-detection is on.
    ''' </summary>
    Private Sub SpeakButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeakButton.Click
        ' Rate and volume are read from the trackbars on every click, so a change takes effect on
        ' the next speak.
        Synthesizer.Rate = RateTrackBar.Value
        Synthesizer.Volume = VolumeTrackBar.Value
        ' SSML is used when its box is checked, or when auto-detect is on and the text begins with
        ' "<" after leading whitespace, so " <speak>Hi</speak>" counts and "Hi <there>" does not.
        Dim ssml As Boolean = SsmlCheckBox.Checked OrElse (AutoDetectCheckBox.Checked AndAlso TextBox1.Text.TrimStart().StartsWith("<"))
        Try
            If ssml AndAlso SyncCheckBox.Checked Then
                Synthesizer.SpeakSsml(TextBox1.Text)
            ElseIf ssml Then
                Synthesizer.SpeakSsmlAsync(TextBox1.Text)
            ElseIf SyncCheckBox.Checked Then
                Synthesizer.Speak(TextBox1.Text)
            Else
                Synthesizer.SpeakAsync(TextBox1.Text)
            End If
        Catch ex As FormatException
            ' Only FormatException is handled here, and the box uses the window title as its
            ' caption; any other exception from a speak call leaves the click handler.
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Synthesizer_VisemeReached(ByVal sender As Object, ByVal e As System.Speech.Synthesis.VisemeReachedEventArgs) Handles Synthesizer.VisemeReached
        ' The label shows the viseme as a number and keeps its old text while the box is
        ' unchecked.
        If VisemeCheckBox.Checked Then VisemeLabel.Text = e.Viseme.ToString()
    End Sub

    Private Sub AboutButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutButton.Click
        AboutForm.Show()
    End Sub

    ''' <summary>
    ''' The splash form is only hidden, so closing it here ends the program.
    ''' </summary>
    Private Sub MainForm_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Settings.SpeakSynchronously = SyncCheckBox.Checked
        My.Settings.TextIsSSML = SsmlCheckBox.Checked
        My.Settings.AutoDetectSSML = AutoDetectCheckBox.Checked
        My.Settings.VisemeEnabled = VisemeCheckBox.Checked
        My.Settings.Rate = RateTrackBar.Value
        My.Settings.Volume = VolumeTrackBar.Value
        My.Settings.Save()
        Form1.Close()
    End Sub
End Class
