''' <summary>
''' Tests of the browser window Form1. Each test starts from a freshly shown Form1 with Link and
''' ThemeMD reset, and ends by closing every open form so that no window carries into the next test.
''' The Bunifu image buttons are driven through Ui.Click, and message boxes are captured and closed
''' with MessagesShownBy.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    Private ReadOnly window As Form1

    Public Sub New()
        ' xUnit builds a new instance for each test, so these settings are reset before every one.
        ProgramSettings.Link = "google.it"
        ProgramSettings.ThemeMD = "LightMD"
        window = New Form1()
        window.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The forms are copied to a list first, because closing a form removes it from OpenForms
        ' while the loop walks it.
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub StartShowsTheSplashThenTheBrowserWithOneTab()
        ' The fixture's window is closed, so the only Form1 afterwards is the one the splash
        ' opens.
        window.Close()
        Dim splash As New loading()
        splash.Show()
        ' The splash's timer can only tick while messages are pumped, which WaitFor does.
        Assert.True(WaitFor(Function() OpenForms(Of Form1)().Any()))
        Assert.True(WaitFor(Function() splash.IsDisposed))
        Dim browser = OpenForms(Of Form1)().Single()
        Assert.Equal(1, browser.TabControl1.TabPages.Count)
        Assert.IsType(Of CustomBrowser)(browser.TabControl1.TabPages(0).Tag)
    End Sub

    <Fact>
    Public Sub PlusOpensATabThatHoldsItsBrowser()
        Click(window.BunifuImageButton5)
        Assert.Equal(2, window.TabControl1.TabPages.Count)
        Dim page = window.TabControl1.TabPages(1)
        Dim browser = Assert.IsType(Of CustomBrowser)(page.Tag)
        ' The page and its browser must point at each other: the page's Tag holds the browser, and
        ' the browser's Tag and Parent are the page.
        Assert.Same(page, browser.Tag)
        Assert.Same(page, browser.Parent)
    End Sub

    <Fact>
    Public Sub MinusClosesTheCurrentTabAndTheWindowOnTheLast()
        Click(window.BunifuImageButton5)
        Click(window.BunifuImageButton6)
        Assert.Equal(1, window.TabControl1.TabPages.Count)
        ' Removing the last remaining tab must close and dispose the whole window.
        Click(window.BunifuImageButton6)
        Assert.True(window.IsDisposed)
    End Sub

    <Fact>
    Public Sub ThemeMDColoursTheWindowAtLoad()
        ' The empty theme matches neither value, so the window is expected to keep Gray.
        For Each theme In {"LightMD", "DarkMD", ""}
            ProgramSettings.ThemeMD = theme
            Using themed As New Form1()
                themed.Show()
                Assert.Equal(If(theme = "LightMD", Color.Silver, If(theme = "DarkMD", Color.DimGray, Color.Gray)), themed.BackColor)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub SearchAsksForTheLinkBoxUnlessLinkNamesAnEngine()
        ' With Link set to google.it, which names none of the three engines, the search button and
        ' Enter each show the same single message.
        Assert.Equal({"Use Link box!"}, MessagesShownBy(Sub() Click(window.BunifuImageButton9)))
        Assert.Equal({"Use Link box!"}, MessagesShownBy(Sub() PressEnter(window.BunifuMaterialTextbox1)))
        For Each engine In {"google.com", "bing.com", "duckduckgo.com"}
            ProgramSettings.Link = engine
            Assert.Empty(MessagesShownBy(Sub() Click(window.BunifuImageButton9)))
            Assert.Empty(MessagesShownBy(Sub() PressEnter(window.BunifuMaterialTextbox1)))
        Next
    End Sub

    <Fact>
    Public Sub WiFiButtonTellsWhetherANetworkIsAvailable()
        ' The expected text is built from the same network check, so the test holds whether or not
        ' a network is up.
        Dim expected = "Internet Connection: " & My.Computer.Network.IsAvailable
        Assert.Equal({expected}, MessagesShownBy(Sub() Click(window.BunifuImageButton22)))
    End Sub

    <Fact>
    Public Sub ToolButtonsOpenTheirWindows()
        Click(window.BunifuImageButton8)
        Click(window.BunifuImageButton20)
        Click(window.BunifuImageButton23)
        Click(window.BunifuImageButton24)
        Click(window.BunifuImageButton25)
        Click(window.BunifuImageButton26)
        ' Assert.Single also fails if a button opened its window twice.
        Assert.Single(OpenForms(Of settings)())
        Assert.Single(OpenForms(Of crntimer)())
        Assert.Single(OpenForms(Of calc)())
        Assert.Single(OpenForms(Of clock)())
        Assert.Single(OpenForms(Of feedback)())
        Assert.Single(OpenForms(Of notepad)())
    End Sub
End Class
