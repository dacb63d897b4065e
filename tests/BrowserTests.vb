' Drives the main window as a user does, with the browser engine stand-in (stubs/mono-webkit).
Public Class BrowserTests
    Implements IDisposable

    Private Const StartPage As String = "http://en.wikiversity.org/wiki/Portal:Pre-school_Education/Kids_Only"
    Private Const Biology As String = "http://en.wikiversity.org/wiki/Portal:Biology"
    Private ReadOnly browser As Form1

    Public Sub New()
        Environment.SetEnvironmentVariable("MONO_BROWSER_ENGINE", "webkit")
        browser = New Form1()
        browser.Show()
        Pump(StartPage)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        browser.Dispose()
    End Sub

    Private Function Find(ByVal name As String) As Control
        ' Find searches nested controls too, and indexing the empty result throws, so a renamed
        ' control fails the test at once.
        Return browser.Controls.Find(name, True)(0)
    End Function

    Private Function Menu(ByVal name As String) As ToolStripMenuItem
        Return DirectCast(browser.MainMenuStrip.Items(name), ToolStripMenuItem)
    End Function

    Private Function Address() As String
        Return Find("cboURL").Text
    End Function

    Private Sub Click(ByVal name As String)
        DirectCast(Find(name), Button).PerformClick()
    End Sub

    Private Sub Press(ByVal key As Keys)
        ' OnKeyDown is protected, so reflection raises the key on the address box directly, with
        ' no focus or real keyboard input needed.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Find("cboURL"), New Object() {New KeyEventArgs(key)})
    End Sub

    ' Pumps the window's messages until the address box shows this address, or for two seconds.
    Private Sub Pump(Optional ByVal url As String = Nothing)
        ' Called without an address, the loop runs the full two seconds unless the box is empty,
        ' because VB's = treats Nothing as an empty string.
        Dim ends = DateTime.Now.AddSeconds(2)
        Do
            ' The engine's timer only ticks while messages are pumped, so no load advances without
            ' this call.
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop Until Address() = url OrElse DateTime.Now > ends
    End Sub

    Private Sub Shows(ByVal url As String)
        Pump(url)
        ' After a timeout the assertion reports the address the box actually shows.
        Assert.Equal(url, Address())
    End Sub

    <Fact()> _
    Public Sub Start_OpensTheStartPageWithItsButtonsAndMenus()
        Assert.Equal("Kids MivoBex Wikiversity Browser", browser.Text)
        Assert.Equal(StartPage, Address())
        ' These counts pin the layout: adding or removing a button or an encyclopedia item fails
        ' this test.
        Assert.Equal(11, Find("GroupBox2").Controls.Count)
        Assert.Equal(9, Menu("MoreEncyclopediasToolStripMenuItem").DropDownItems.Count)
    End Sub

    <Fact()> _
    Public Sub TypedAddress_OpensWithGoAndWithEnterOnly()
        Find("cboURL").Text = "example.org"
        Click("cmdGo")
        Shows("http://example.org/")
        Find("cboURL").Text = "example.net"
        ' A key other than Enter must not navigate; the two-second Pump that follows gives any
        ' wrongly started load time to finish.
        Press(Keys.A)
        Pump()
        Assert.Equal("example.net", Address())
        Press(Keys.Enter)
        Shows("http://example.net/")
    End Sub

    <Fact()> _
    Public Sub BackAndForward_MoveThroughTheHistory()
        ' At the first history entry Back has no earlier entry to move to, so the address must
        ' stay put.
        Click("cmdBack")
        Pump()
        Assert.Equal(StartPage, Address())
        Click("btnBiology")
        Shows(Biology)
        Click("cmdBack")
        Shows(StartPage)
        Click("cmdForward")
        Shows(Biology)
    End Sub

    <Fact()> _
    Public Sub Stop_EndsTheLoad()
        Click("btnHistory")
        ' Click returns before the loader's first tick, so Stop halts the pending load and the
        ' history and address are unchanged.
        Click("cmdStop")
        Pump()
        Assert.Equal(StartPage, Address())
    End Sub

    <Fact()> _
    Public Sub Home_ReturnsToTheStartPage()
        Click("btnBiology")
        Shows(Biology)
        Click("cmdHome")
        Shows(StartPage)
    End Sub

    <Fact()> _
    Public Sub Refresh_LoadsThePageAgain()
        ' Refresh reloads the current history entry, not the text in the address box.
        Find("cboURL").Text = ""
        Click("cmdRefresh")
        Shows(StartPage)
    End Sub

    <Fact()> _
    Public Sub ProgressBar_FollowsTheLoadWithinItsRange()
        Dim bar = DirectCast(Find("ProgressBar1"), ProgressBar)
        Assert.Equal(100, bar.Value)
        Dim report = GetType(WebBrowser).GetMethod("OnProgressChanged", BindingFlags.Instance Or BindingFlags.NonPublic)
        ' A report of 150 out of 120 must leave the bar at its maximum of 120, and -1 must leave
        ' it at 0.
        report.Invoke(Find("wWeb"), New Object() {New WebBrowserProgressChangedEventArgs(150, 120)})
        Assert.Equal(120, bar.Value)
        report.Invoke(Find("wWeb"), New Object() {New WebBrowserProgressChangedEventArgs(-1, 120)})
        Assert.Equal(0, bar.Value)
    End Sub

    <Fact()> _
    Public Sub QuickLink_OpensItsPage()
        Click("btnSolarSystem")
        Shows("http://en.wikibooks.org/wiki/Wikijunior:Solar_System")
    End Sub

    <Fact()> _
    Public Sub MoreEncyclopedias_OpensItsPage()
        Menu("MoreEncyclopediasToolStripMenuItem").DropDownItems("YEncyclopediaToolStripMenuItem").PerformClick()
        Shows("http://kids.yahoo.com/reference/encyclopedia")
    End Sub

    <Fact()> _
    Public Sub HelpWebsite_OpensKidsMivoBex()
        Menu("HelpToolStripMenuItem").DropDownItems("KidsMivoBexWebsiteToolStripMenuItem").PerformClick()
        Shows("http://www.kidsmivobex.com/")
    End Sub

    <Fact()> _
    Public Sub HelpAbout_OpensWithoutBlockingAndClosesOnOK()
        ' A second round checks that About opens again after OK has closed and disposed the first
        ' window.
        For Each time In {1, 2}
            Menu("HelpToolStripMenuItem").DropDownItems("AboutKidsMivoBexWikiversityBrowserToolStripMenuItem").PerformClick()
            Dim about = Application.OpenForms("AboutBox1")
            Assert.Contains(GetType(Form1).Assembly.GetName().Version.ToString(), about.Controls("lblVersion").Text)
            ' With a modal dialog PerformClick would not return until the dialog closed, so
            ' reaching this line shows it opened without blocking.
            Assert.True(browser.Enabled)
            DirectCast(about.Controls("cmdOK"), Button).PerformClick()
            Assert.True(about.IsDisposed)
        Next
    End Sub

    <Fact()> _
    Public Sub FileExit_ClosesTheWindow()
        Menu("FileToolStripMenuItem").DropDownItems("ExitToolStripMenuItem").PerformClick()
        Assert.True(browser.IsDisposed)
    End Sub

End Class
