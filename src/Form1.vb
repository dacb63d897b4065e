''' <summary>
''' Main browser window. Every button and menu item sends its page to wWeb, and cboURL is kept
''' showing the address wWeb reports.
''' </summary>
Public Class Form1

#Region "Buttons"

    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        ' Navigation in the WebBrowser control is asynchronous, so the Url read just after this
        ' may still be the page being left. DocumentCompleted writes the address again once the
        ' page has loaded. GoBack returns False and leaves Url unchanged when there is no history.
        wWeb.GoBack()
        'typing in text in the normal webbrowser
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub cmdForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdForward.Click
        ' As with Back, GoForward returns False and leaves Url unchanged when there is no forward
        ' history.
        wWeb.GoForward()
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        wWeb.Stop()
    End Sub

    Private Sub cmdHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHome.Click
        ' Keep this address the same as the Url set on wWeb in the designer, so Home returns to
        ' the page shown at start-up.
        wWeb.Navigate("http://en.wikiversity.org/wiki/Portal:Pre-school_Education/Kids_Only")
        'typing in text in the normal webbrowser
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    ''' <summary>
    ''' This passes the raw text from the box to Navigate, just as pressing Enter does in
    ''' cboURL_KeyDown. Any change to how typed addresses are handled has to be made in both places.
    ''' </summary>
    Private Sub cmdGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo.Click
        'navigates to the address typed in the url bar
        wWeb.Navigate(cboURL.Text)
    End Sub

    Private Sub cmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefresh.Click
        wWeb.Refresh()
    End Sub


    ''' <summary>
    ''' This is the point where cboURL gets the address of the page that actually loaded. The
    ''' earlier writes in the click handlers can only show whatever Url held at the moment of the
    ''' click.
    ''' </summary>
    Private Sub wWeb_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wWeb.DocumentCompleted
        'types in the normal url bar when the website is done loading
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub wweb_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles wWeb.ProgressChanged
        'Shows the Progress Bar
        ProgressBar1.Maximum = Convert.ToInt32(e.MaximumProgress)
        ' ProgressBar.Value throws ArgumentOutOfRangeException outside 0 to Maximum, so the
        ' progress is clamped into that range first. Maximum is set on the line before so Value is
        ' checked against the new bound. For example, current 150 of 100 gives 100, and current -1
        ' gives 0. Convert.ToInt32 still throws OverflowException if a value goes past
        ' Int32.MaxValue.
        ProgressBar1.Value = Convert.ToInt32(Math.Max(0L, Math.Min(e.CurrentProgress, e.MaximumProgress)))
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub KidsMivoBexWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KidsMivoBexWebsiteToolStripMenuItem.Click
        'referces and opens the KidsMivoBex Website
        wWeb.Navigate("http://www.kidsmivobex.com")
        ' The Url read here is still the address from before this Navigate call. The preset-page
        ' handlers below all follow the same pattern and rely on DocumentCompleted to correct the
        ' box.
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub btnSolarSystem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSolarSystem.Click
        'references and opens the Wikibooks Solar System Page
        wWeb.Navigate("http://en.wikibooks.org/wiki/Wikijunior:Solar_System")
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub btnBigCats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBigCats.Click
        'references and opens the Wikibooks Big Cats Page
        wWeb.Navigate("http://en.wikibooks.org/wiki/Wikijunior:Big_Cats")
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub btnBiology_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBiology.Click
        'references and opens the Wikiversity Biology Page
        wWeb.Navigate("http://en.wikiversity.org/wiki/Portal:Biology")
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub btnChemistry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChemistry.Click
        'references and opens the Wikiversity Chemistry Page
        wWeb.Navigate("http://en.wikiversity.org/wiki/Portal:Chemistry")
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub btnGeography_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGeography.Click
        'references and opens the Wikiversity Geography Page
        wWeb.Navigate("http://en.wikiversity.org/wiki/Portal:Geography")
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub btnHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHistory.Click
        'references and opens the Wikiversity History Page
        wWeb.Navigate("http://en.wikiversity.org/wiki/Portal:History")
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub btnIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIT.Click
        'references and opens the Wikiversity Information Technology Page
        wWeb.Navigate("http://en.wikiversity.org/wiki/Portal:Information_technology")
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub btnPhysicsAstronomy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPhysicsAstronomy.Click
        'references and opens the Wikiversity Physics and Astronomy Page
        wWeb.Navigate("http://en.wikiversity.org/wiki/Portal:Physics_and_Astronomy")
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub btnArtDesign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnArtDesign.Click
        'references and opens the Wikiversity Art and Design Page
        wWeb.Navigate("http://en.wikiversity.org/wiki/School:Art_and_design")
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub btnMathematics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMathematics.Click
        'references and opens the Wikiversity Mathematics Page
        wWeb.Navigate("http://en.wikiversity.org/wiki/School:Mathematics")
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub btnMusicDance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMusicDance.Click
        'references and opens the WIkiversity Music and Dance Page
        wWeb.Navigate("http://en.wikiversity.org/wiki/School:Music_and_Dance")
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    ''' <summary>
    ''' Show opens the About window without blocking, so the browser stays usable while the About
    ''' window is open.
    ''' </summary>
    Private Sub AboutKidsMivoBexWikiversityBrowserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutKidsMivoBexWikiversityBrowserToolStripMenuItem.Click
        'makes the help menu work and the About Form appear
        AboutBox1.Show()
    End Sub

    Private Sub cboURL_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboURL.KeyDown
        'navigates to the typed address when Enter is pressed
        If e.KeyCode = Keys.Enter Then
            ' This only reacts to Enter, so other keys keep their normal editing behaviour in the
            ' combo box.
            wWeb.Navigate(cboURL.Text)
        End If
    End Sub

    Private Sub GlossopediaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'references and opens the English Glossopedia Page
        wWeb.Navigate("http://www.globio.org/glossopedia/default.aspx?gclid=CPOtmeKQrJUCFSXNIgodEFn7ag")
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub YEncyclopediaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YEncyclopediaToolStripMenuItem.Click
        'references and opens the Y! Encyclopedia Kids home page
        wWeb.Navigate("http://kids.yahoo.com/reference/encyclopedia")
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub KidsConnectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KidsConnectToolStripMenuItem.Click
        'references and opens the Kids Connect Encyclopedia page
        wWeb.Navigate("http://www.kidskonnect.com/content/view/383/27/")
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub EncyclopediacomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EncyclopediacomToolStripMenuItem.Click
        'references and opens the Encyclopedia.com home page
        wWeb.Navigate("http://www.encyclopedia.com/")
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub ReferenceDeskToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceDeskToolStripMenuItem.Click
        'references and opens the Refrence Desk home page
        wWeb.Navigate("http://www.refdesk.com/kids.html")
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub HeartCenterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HeartCenterToolStripMenuItem.Click
        'references and opens the Heart Encyclopedia from the Cincinnati Children's Hospital Medical Center home page
        wWeb.Navigate("http://www.cincinnatichildrens.org/health/heart-encyclopedia/default.htm")
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub EncartaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EncartaToolStripMenuItem.Click
        'references and opens the Enarta Home page
        wWeb.Navigate("http://encarta.msn.com/artcenter_0/Encyclopedia_Articles.html#tcsel")
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub BritanicaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BritanicaToolStripMenuItem.Click
        'references and opens the Britancia Home page
        wWeb.Navigate("http://www.britannica.com/#tab=active~home%2Citems~home&title=Britannica%20Online%20Encyclopedia")
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub WebBibleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebBibleToolStripMenuItem.Click
        'references and opens the Webbible website
        wWeb.Navigate("http://www.christiananswers.net/dictionary/home.html")
        cboURL.Text = wWeb.Url.ToString()
    End Sub

    Private Sub CondensedBiblicalCyclopediaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CondensedBiblicalCyclopediaToolStripMenuItem.Click
        'references and opens the Condensed Biblical Cyclopedia website
        wWeb.Navigate("http://bible.crosswalk.com/Encyclopedias/CondensedBiblicalCyclopedia/")
        cboURL.Text = wWeb.Url.ToString()
    End Sub

#End Region

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
