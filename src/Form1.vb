''' <summary>
''' Splash screen whose timer fills a progress bar, loads MainForm midway, then hands over to it;
''' two images open a web page.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ProgressBar1.Increment(1)
        ' Calling Show then Hide runs MainForm's Load early.
        If ProgressBar1.Value = 15 Then
            MainForm.Show()
            MainForm.Hide()
        End If
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Me.Hide()
            ' Increment stops at Maximum, so without this every tick would show MainForm again.
            Timer1.Stop()
            MainForm.Show()
        End If
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        ' Opens the page with the system's default handler.
        Process.Start("http://www.speech-vendor.example/text-to-speech.html")
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Process.Start("http://www.speech-vendor.example/text-to-speech.html")
    End Sub
End Class
