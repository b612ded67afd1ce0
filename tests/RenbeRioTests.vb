Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The tests share My.Settings, default form instances, Console.Out and PATH, which is why the
''' assembly turns off parallel test runs.
''' </summary>
Public Class RenbeRioTests

    ''' <summary>
    ''' DoEvents lets timers and form events run while polling. After 20 seconds it gives up without
    ''' failing, so the caller's next assertion reports the failure.
    ''' </summary>
    Private Shared Sub WaitFor(ByVal done As Func(Of Boolean))
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Do Until done() OrElse watch.ElapsedMilliseconds > 20000
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Private Shared Sub ClickOn(ByVal target As Control)
        ' OnClick is protected and PictureBox and Form have no PerformClick, so reflection raises
        ' the Click handlers as a user click would.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {EventArgs.Empty})
    End Sub

    Private Shared Function Spoken(ByVal form As MainForm, ByVal text As String) As String
        ' Console output is captured only around the click. The stub prints one line per speak
        ' call, and its async calls finish before returning, so the text is complete when the
        ' click returns. If CheckSsml rejects the text, the result is empty.
        Dim previous As TextWriter = Console.Out
        Dim out As New StringWriter()
        Console.SetOut(out)
        form.TextBox1.Text = text
        form.SpeakButton.PerformClick()
        Console.SetOut(previous)
        Return out.ToString()
    End Function

    ''' <summary>
    ''' Hands the next modal dialog to the action, from a timer, while the test waits in ShowDialog.
    ''' </summary>
    Private Shared Sub OnDialog(ByVal action As Action(Of Form))
        ' A WinForms timer ticks on the UI thread, so its handler runs while ShowDialog or
        ' MessageBox pumps messages. It stops at the first modal form it finds, so the action runs
        ' once. It must be started before the call that opens the dialog.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                   If dialog IsNot Nothing Then timer.Stop() : action(dialog)
                               End Sub
        timer.Start()
    End Sub

    <Fact>
    Public Sub SplashHandsOverToMainWindowWhichEndsTheProgram()
        Dim splash As Form1 = My.Forms.Form1
        splash.Show()
        ' The splash hides itself once its progress reaches 100 and the main window is showing.
        ' Closing the main window closes this same default instance, which disposes it.
        WaitFor(Function() Not splash.Visible)
        Assert.Equal(100, splash.ProgressBar1.Value)
        Assert.True(My.Forms.MainForm.Visible)
        My.Forms.MainForm.Close()
        Assert.True(splash.IsDisposed)
    End Sub

    <Fact>
    Public Sub BannersOpenTheVendorPage()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim url As String = "http://www.speech-vendor.example/text-to-speech.html"
        Dim browser As String = Path.Combine(folder, url.Replace("//", "/"))
        Directory.CreateDirectory(Path.GetDirectoryName(browser))
        ' The browser stub is copied under the new folder at the URL's path with "//" collapsed,
        ' and that folder is put first on PATH with a colon separator.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/browser"), browser)
        Environment.SetEnvironmentVariable("PATH", folder & ":" & Environment.GetEnvironmentVariable("PATH"))
        Dim log As String = Path.Combine(Path.GetTempPath(), "browser.log")
        File.Delete(log)
        Dim splash As New Form1()
        ClickOn(splash.PictureBox1)
        ClickOn(splash.PictureBox4)
        ' The log was deleted first, so the two lines come only from the two banner clicks.
        WaitFor(Function() File.Exists(log) AndAlso File.ReadAllLines(log).Length = 2)
        Assert.Equal({url, url}, File.ReadAllLines(log))
    End Sub

    <Fact>
    Public Sub SpeakUsesTheSavedRateAndVolume()
        My.Settings.Rate = 3
        My.Settings.Volume = 40
        My.Settings.SpeakSynchronously = True
        My.Settings.TextIsSSML = False
        Dim form As New MainForm()
        form.Show()
        ' MainForm_Load reads the settings into the trackbars, so the stub's line shows 3 and 40.
        ' Trim drops the trailing newline.
        Assert.Equal("Speak rate=3 volume=40: Hello there", Spoken(form, "Hello there").Trim())
        form.Close()
    End Sub

    <Fact>
    Public Sub SsmlGoesToTheSsmlMethodsAndInvalidSsmlIsReported()
        My.Settings.SpeakSynchronously = False
        My.Settings.TextIsSSML = True
        My.Settings.AutoDetectSSML = False
        Dim form As New MainForm()
        form.Show()
        ' The SSML box is forced on and sync is off, so the call is SpeakSsmlAsync.
        Assert.StartsWith("SpeakSsmlAsync ", Spoken(form, "<speak>Hi</speak>"))
        form.SsmlCheckBox.Checked = False
        ' With both SSML boxes off, even text that looks like SSML goes to plain SpeakAsync.
        Assert.StartsWith("SpeakAsync ", Spoken(form, " <speak>Hi</speak>"))
        form.AutoDetectCheckBox.Checked = True
        form.SyncCheckBox.Checked = True
        ' Auto-detect trims the leading space and sees "<", and sync is now on, so the call is
        ' SpeakSsml. "Hi <there>" does not start with "<".
        Assert.StartsWith("SpeakSsml ", Spoken(form, " <speak>Hi</speak>"))
        Assert.StartsWith("Speak ", Spoken(form, "Hi <there>"))

        Dim caption As String = Nothing
        OnDialog(Sub(dialog)
                     caption = dialog.Text
                     dialog.Close()
                 End Sub)
        ' The unclosed "<speak>" makes CheckSsml throw FormatException before anything is printed.
        ' The error box is then caught as the modal form, and its caption is recorded before it is
        ' closed.
        Spoken(form, "<speak>Hi")
        Assert.Equal(form.Text, caption)
        ' The form still speaks after the error, which is plain Speak because sync stays checked.
        Assert.StartsWith("Speak ", Spoken(form, "Hi"))
        form.Close()
    End Sub

    <Fact>
    Public Sub VisemeLabelChangesOnlyWhileEnabled()
        My.Settings.VisemeEnabled = True
        My.Settings.TextIsSSML = False
        Dim form As New MainForm()
        form.Show()
        form.VisemeLabel.Text = "-"
        ' The stub raises VisemeReached during the call, so the label already holds a number when
        ' Spoken returns.
        Spoken(form, "Hello")
        Assert.True(Integer.TryParse(form.VisemeLabel.Text, Nothing))
        form.VisemeCheckBox.Checked = False
        form.VisemeLabel.Text = "-"
        Spoken(form, "Hello")
        Assert.Equal("-", form.VisemeLabel.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub OptionsSurviveClosingTheWindow()
        My.Settings.Rate = 0
        My.Settings.VisemeEnabled = True
        Dim form As New MainForm()
        form.Show()
        form.RateTrackBar.Value = -4
        form.VisemeCheckBox.Checked = False
        form.Close()
        ' The in-memory values are overwritten and then reloaded, so the asserts see only what
        ' FormClosed saved.
        My.Settings.Rate = 0
        My.Settings.Reload()
        Assert.Equal(-4, My.Settings.Rate)
        Assert.False(My.Settings.VisemeEnabled)
    End Sub

    <Fact>
    Public Sub OpenLoadsTheFileAndRemembersItsFolder()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "a.txt"), "Text from a file.")
        My.Settings.LastOpenFolder = Path.GetTempPath()
        Dim form As New MainForm()
        form.Show()
        OnDialog(Sub(dialog)
                     ' The file-name box is taken to be the combo box with empty text. The typed
                     ' full path is accepted by Open.
                     dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.Text = "").Text = Path.Combine(folder, "a.txt")
                     dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                 End Sub)
        form.OpenButton.PerformClick()
        Assert.Equal("Text from a file.", form.TextBox1.Text)
        ' InitialDirectory keeps the folder it was given before the dialog, while the setting
        ' moves to the chosen file's folder.
        Assert.Equal(Path.GetTempPath(), form.OpenFileDialog1.InitialDirectory)
        Assert.Equal(folder, My.Settings.LastOpenFolder)
        form.Close()
    End Sub

    <Fact>
    Public Sub AboutButtonOpensTheAboutBoxAndAClickClosesIt()
        Dim form As New MainForm()
        form.Show()
        form.AboutButton.PerformClick()
        Dim about As AboutForm = My.Forms.AboutForm
        Assert.True(about.Visible)
        Assert.Equal(New Drawing.Size(401, 152), about.Size)
        Assert.Equal(FormBorderStyle.None, about.FormBorderStyle)
        Assert.NotNull(about.BackgroundImage)
        ' Clicking anywhere on the borderless about box is expected to close and dispose it.
        ClickOn(about)
        Assert.True(about.IsDisposed)
        form.Close()
    End Sub

    <Fact>
    Public Sub ComparerSortsAscending()
        Dim list As New ArrayList From {3, 1, 2, 1}
        list.Sort(New ComparerClass())
        Assert.Equal(New Object() {1, 1, 2, 3}, list.ToArray())
        ' Equal values must compare as 0, and the sorted list keeps both 1s.
        Assert.Equal(0, New ComparerClass().Compare(2, 2))
    End Sub
End Class
