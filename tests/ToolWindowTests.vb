Imports System.ComponentModel
Imports System.IO

Public Class ToolWindowTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The forms are copied to a list first, because closing a form changes OpenForms while the
        ' loop walks it.
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>
    ''' Showing the window raises Load, so the theme and any fields filled at load are in place
    ''' before the test reads them.
    ''' </summary>
    Private Shared Function Shown(Of T As {Form, New})() As T
        Dim window As New T()
        window.Show()
        Return window
    End Function

    <Fact>
    Public Sub SettingsShowsLinkAndThemeAndSaveStoresThem()
        ' These are set before the window is shown because settings_Load reads them.
        ProgramSettings.Link = "google.it"
        ProgramSettings.ThemeMD = "LightMD"
        Dim window = Shown(Of settings)()
        Assert.Equal("google.it", window.BunifuMaterialTextbox1.Text)
        Assert.True(window.RadioButton1.Checked)

        window.BunifuMaterialTextbox1.Text = "bing.com"
        window.RadioButton2.Checked = True
        ' PerformClick runs the save handler, which stores both values and closes the window;
        ' closing a shown, non-modal form disposes it.
        window.Button1.PerformClick()

        Assert.Equal("bing.com", ProgramSettings.Link)
        Assert.Equal("DarkMD", ProgramSettings.ThemeMD)
        Assert.True(window.IsDisposed)
    End Sub

    <Fact>
    Public Sub CalcAppliesEachOperatorToTheTwoNumbers()
        Dim window = Shown(Of calc)()
        window.TextBox1.Text = "7.5"
        window.TextBox2.Text = "2"
        Dim results As New List(Of String)
        For Each button In {window.Button1, window.Button2, window.Button3, window.Button4}
            button.PerformClick()
            results.Add(window.Label1.Text)
        Next
        ' The results are 7.5+2, 7.5-2, 7.5*2 and 7.5/2. Both the parsing and these strings assume
        ' a culture that writes a point as its decimal separator.
        Assert.Equal({"9.5", "5.5", "15", "3.75"}, results)
    End Sub

    <Fact>
    Public Sub CalcRefusesABoxWithoutANumber()
        Dim window = Shown(Of calc)()
        window.TextBox1.Text = "abc"
        window.TextBox2.Text = "1"
        ' Exactly one message is expected, and the label must stay empty.
        Assert.Single(MessagesShownBy(Sub() window.Button1.PerformClick()))
        Assert.Equal("", window.Label1.Text)
    End Sub

    <Fact>
    Public Sub NotepadSavesAndOpensTheChosenFile()
        Dim window = Shown(Of notepad)()
        ' GetTempFileName creates an empty file, which the save below overwrites.
        Dim saved = Path.GetTempFileName()
        Dim lines = "first line" & vbNewLine & "second line"
        window.TextBox1.Text = lines
        window.SaveFileDialog1.FileName = saved
        ' Calling OnFileOk directly raises FileOk without showing the dialog, so notepad's handler
        ' runs on the file name set just above.
        Handler(window.SaveFileDialog1, "OnFileOk", New CancelEventArgs())
        Assert.Equal(lines, File.ReadAllText(saved))

        window.TextBox1.Text = ""
        window.OpenFileDialog1.FileName = saved
        Handler(window.OpenFileDialog1, "OnFileOk", New CancelEventArgs())
        ' Reading back the file just saved must give the same two lines, with the line break kept.
        Assert.Equal(lines, window.TextBox1.Text)
        File.Delete(saved)
    End Sub

    ''' <summary>
    ''' The same path that feedback builds, in the user's application data folder.
    ''' </summary>
    Private Shared ReadOnly FeedbackFile As String = Path.Combine(FileIO.SpecialDirectories.CurrentUserApplicationData, "feedback.txt")

    <Fact>
    Public Sub FeedbackSendAppendsEachMessageInOrder()
        ' File.Delete does not throw when the file is missing, so the test starts with a file that
        ' holds only its own lines.
        File.Delete(FeedbackFile)
        Dim window = Shown(Of feedback)()
        For Each message In {"first message", "second message"}
            window.TextBox1.Text = message
            ' Each send shows one message and empties the box.
            Assert.Single(MessagesShownBy(Sub() window.Button1.PerformClick()))
            Assert.Equal("", window.TextBox1.Text)
        Next
        Dim written = File.ReadAllLines(FeedbackFile)
        Assert.Equal(2, written.Length)
        Assert.EndsWith(" first message", written(0))
        Assert.EndsWith(" second message", written(1))
        ' Whatever precedes the message is the timestamp written from Now, and IsDate must be able
        ' to read it back.
        Assert.True(IsDate(written(1).Substring(0, written(1).Length - " second message".Length)))
        File.Delete(FeedbackFile)
    End Sub

    <Fact>
    Public Sub FeedbackRefusesAnEmptyMessage()
        File.Delete(FeedbackFile)
        Dim window = Shown(Of feedback)()
        window.TextBox1.Text = ""
        Assert.Single(MessagesShownBy(Sub() window.Button1.PerformClick()))
        ' A refused message must not create the file.
        Assert.False(File.Exists(FeedbackFile))
    End Sub

    <Fact>
    Public Sub TimerMenuColoursThePanel()
        Dim window = Shown(Of crntimer)()
        window.DarkToolStripMenuItem.PerformClick()
        Assert.Equal(Color.DimGray, window.Panel1.BackColor)
        window.LightToolStripMenuItem.PerformClick()
        Assert.Equal(Color.LightGray, window.Panel1.BackColor)
    End Sub

    <Fact>
    Public Sub StopwatchStartsStopsAndResetsWhileRunning()
        Dim window = Shown(Of crntimer)()
        window.Button1.PerformClick()
        ' WaitFor pumps messages so Timer1 can tick; the label leaving its zero text shows the
        ' stopwatch ran.
        Assert.True(WaitFor(Function() window.Label1.Text <> "0 : 0 : 0 : 0"))
        window.Button3.PerformClick()
        Assert.Equal("0 : 0 : 0 : 0", window.Label1.Text)
        ' Button3 resets while the stopwatch runs: the label goes back to zero but the timer keeps
        ' going.
        Assert.True(window.Timer1.Enabled)
        window.Button2.PerformClick()
        Dim held = window.Label1.Text
        ' A condition that is never true makes WaitFor simply pump messages for one second, and
        ' the stopped label must not change over that time.
        WaitFor(Function() False, 1)
        Assert.Equal(held, window.Label1.Text)
    End Sub

    <Fact>
    Public Sub StopwatchTickCarriesThroughMsSecondsAndMinutes()
        Dim window = Shown(Of crntimer)()
        ' The private fields m, s and ms are set to 59 by reflection, so a single tick is expected
        ' to roll all three over and carry one into the leading field.
        SetField(window, "m", 59)
        SetField(window, "s", 59)
        SetField(window, "ms", 59)
        ' Timer1_Tick is called by name, so the tick runs without waiting for the timer.
        Handler(window, "Timer1_Tick", window.Timer1, EventArgs.Empty)
        Assert.Equal("1 : 0 : 0 : 0", window.Label1.Text)
    End Sub

    <Fact>
    Public Sub ClockCloseButtonClosesIt()
        Dim window = Shown(Of clock)()
        ' The button must be enabled, or the Click raised below would not reflect what a user
        ' could do.
        Assert.True(window.BunifuImageButton27.Enabled)
        Click(window.BunifuImageButton27)
        Assert.True(window.IsDisposed)
    End Sub
End Class
