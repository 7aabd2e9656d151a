''' <summary>
''' Main browser window. The address box is kept in step with the page by DocumentCompleted. The
''' buttons and menu items only call Navigate with a fixed address and copy Url into the box.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Back and Forward move through the control's own history, so they also reach pages opened by
    ''' links inside a page, not only pages opened by the buttons and menus here. The box text
    ''' written here is only provisional.
    ''' </summary>
    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        ' GoBack returns False and does nothing when there is no earlier page. The result is
        ' ignored, so the box just shows the current address again.
        wWeb.GoBack()
        ' Navigation is asynchronous, so Url here can still be the page being left.
        ' DocumentCompleted rewrites the box once the earlier page has loaded.
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    ''' <summary>
    ''' Forward only has somewhere to go after Back has been used. Otherwise GoForward returns
    ''' False, and the line below just shows the current address again.
    ''' </summary>
    Private Sub cmdForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdForward.Click
        ' As with Back, GoForward does nothing and returns False when already at the newest page.
        wWeb.GoForward()
        ' Convert.ToString is used here rather than Url.ToString, so a Url of Nothing gives an
        ' empty box instead of a NullReferenceException. The DocumentCompleted handler calls
        ' ToString directly, so it relies on Url being set whenever that event fires.
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    ''' <summary>
    ''' Nothing here resets ProgressBar1. After Stop, the bar keeps its last value until the next
    ''' ProgressChanged event moves it.
    ''' </summary>
    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        ' Stop halts the current load and leaves the address box unchanged.
        wWeb.Stop()
    End Sub

    ''' <summary>
    ''' This address matches the Url the designer gives wWeb at startup. Change both together, or
    ''' Home and the first page will differ.
    ''' </summary>
    Private Sub cmdHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHome.Click
        ' The text that DocumentCompleted puts in the box comes from wWeb.Url, not from this
        ' literal. If the server redirects, the box ends up showing the address the browser was
        ' sent on to.
        wWeb.Navigate("http://www.onlinescripture.com/")
        ' Navigate returns before the new page arrives, so this first fills the box with whatever
        ' Url holds at that moment: Nothing, shown as an empty box, until the first page has arrived.
        ' The DocumentCompleted handler then replaces it with the loaded
        ' address. Every link handler below follows this same two-step pattern.
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    ''' <summary>
    ''' Pressing Enter in cboURL_KeyDown makes the same Navigate call. If the typed text is ever
    ''' checked or completed before use, change both places together.
    ''' </summary>
    Private Sub cmdGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo.Click
        ' The text goes to the browser as typed, with no check. DocumentCompleted puts the real
        ' address back into the box after the load.
        wWeb.Navigate(cboURL.Text)
    End Sub

    Private Sub cmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefresh.Click
        ' Refresh reloads the current page in place. The address box is not touched because the
        ' address does not change.
        wWeb.Refresh()
    End Sub

    ''' <summary>
    ''' This fires once the page has loaded, and also once per frame on framed pages. wWeb.Url is
    ''' read instead of e.Url so the box shows the top-level page, not the last frame to finish.
    ''' This handler is what leaves the box right after every navigation, including links clicked
    ''' inside the page.
    ''' </summary>
    Private Sub wWeb_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wWeb.DocumentCompleted
        ' Every firing writes the same top-level address, so a framed page that raises this event
        ' several times just sets the same text again. Any text the user is typing in the box when
        ' a page finishes loading is overwritten.
        cboURL.Text = wWeb.Url.ToString
    End Sub

    ''' <summary>
    ''' ProgressBar.Value throws if it is set outside Minimum..Maximum. So the maximum is taken from
    ''' the event first, and the current value is written only when it fits that range. For example,
    ''' MaximumProgress 10000 and CurrentProgress 2500 gives a quarter-full bar. A negative
    ''' CurrentProgress leaves the bar as it was.
    ''' </summary>
    Private Sub wweb_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles wWeb.ProgressChanged
        ' Both progress figures are Long, and Convert.ToInt32 throws OverflowException for
        ' anything above 2147483647.
        ProgressBar1.Maximum = System.Convert.ToInt32(e.MaximumProgress)
        ' If MaximumProgress is 0, Maximum becomes 0 and only a CurrentProgress of 0 is written.
        If e.CurrentProgress >= 0 AndAlso e.CurrentProgress <= e.MaximumProgress Then
            ' This conversion cannot overflow once the Maximum line has succeeded. The check keeps
            ' CurrentProgress no larger than MaximumProgress, which that line already showed fits
            ' in Int32. For example, a MaximumProgress of 3000000000 throws at the Maximum line,
            ' so this line is never reached.
            ProgressBar1.Value = System.Convert.ToInt32(e.CurrentProgress)
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub KidsMivoBexWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KidsMivoBexWebsiteToolStripMenuItem.Click
        ' The literal has no path, and System.Uri reports an address with an empty path with a
        ' trailing slash. So once DocumentCompleted runs, the box shows this address ending in
        ' "/", not the exact text written here.
        wWeb.Navigate("http://www.family-portal.example")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    ''' <summary>
    ''' The quick-link buttons open fixed site addresses. Commentaries through History share one
    ''' site and differ only in the path.
    ''' </summary>
    Private Sub btnBlueLetterBible_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBlueLetterBible.Click
        ' Only the literal address and the Handles target differ between these handlers. A new
        ' quick link can copy one whole and change just those two parts.
        wWeb.Navigate("http://www.blueletterbible.org/")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub btnCommentaries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCommentaries.Click
        ' The folder names here start with capital letters. Whether the path part of an HTTP
        ' address is case-sensitive depends on the server, so keep the case as it stands when
        ' editing these five handlers and the one below.
        wWeb.Navigate("http://www.biblestudytools.net/Commentaries/")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub btnConcordances_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConcordances.Click
        wWeb.Navigate("http://www.biblestudytools.net/Concordances/")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub btnDictionaries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDictionaries.Click
        wWeb.Navigate("http://www.biblestudytools.net/Dictionaries/")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub btnEncyclopedias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEncyclopedias.Click
        wWeb.Navigate("http://www.biblestudytools.net/Encyclopedias/")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub btnLexicons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLexicons.Click
        wWeb.Navigate("http://www.biblestudytools.net/Lexicons/")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub btnHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHistory.Click
        wWeb.Navigate("http://www.biblestudytools.net/History/")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub btnSermonSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSermonSearch.Click
        ' This handler and the next three each open a different host at its root page, with no
        ' path after the slash.
        wWeb.Navigate("http://www.sermonsearch.com/")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub btnBillyGraham_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBillyGraham.Click
        wWeb.Navigate("http://www.billygraham.org/")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub btnPromiseKeepers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPromiseKeepers.Click
        wWeb.Navigate("http://www.promisekeepers.org/")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub btnChristianAnswers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChristianAnswers.Click
        ' This is the same host as the book items further down, but it opens the root page, not a
        ' page in the bible folder.
        wWeb.Navigate("http://www.christiananswers.net/")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub AboutKidsMivoBexWikiversityBrowserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutKidsMivoBexWikiversityBrowserToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    ''' <summary>
    ''' Pressing Enter in the address box does the same as the Go button.
    ''' </summary>
    Private Sub cboURL_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboURL.KeyDown
        ' KeyCode holds the key without modifier flags, so Shift+Enter and Ctrl+Enter also
        ' navigate. Neither Handled nor SuppressKeyPress is set, so the combo box still receives
        ' the key. Unlike the link handlers, this one leaves the box text as typed until
        ' DocumentCompleted replaces it.
        If e.KeyCode = Keys.Enter Then
            wWeb.Navigate(cboURL.Text)
        End If
    End Sub

    Private Sub GlossopediaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        wWeb.Navigate("http://www.globio.org/glossopedia/default.aspx?gclid=CPOtmeKQrJUCFSXNIgodEFn7ag")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    ''' <summary>
    ''' Each book item opens chapter 1 of that book on the same site. The file names use that site's
    ''' own short forms, which vary in length: gen1 for Genesis, josh1 for Joshua, hosea1 for Hosea.
    ''' Before adding a book, take its name from the site, not from the menu text.
    ''' </summary>
    Private Sub GenesisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Genesis.Click
        ' Genesis through Ruth are bound to items named after the book alone, while the items from
        ' the Samuel pair onward have names ending in ToolStripMenuItem. The Handles clause, not
        ' the method name, ties a handler to its item, so renaming an item in the designer means
        ' changing the clause as well.
        wWeb.Navigate("http://www.christiananswers.net/bible/gen1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub ExodusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exodus.Click
        ' The file rule is the short form, then the chapter number, then .html. Here the short
        ' form exo plus chapter 1 gives exo1.html.
        wWeb.Navigate("http://www.christiananswers.net/bible/exo1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub LeviticusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Leviticus.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/lev1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub NumbersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numbers.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/num1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub DeuteronomyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Deuteronomy.Click
        ' Short forms are not one fixed length. Deuteronomy uses three letters (deu), while Joshua
        ' and Judges below use four (josh, judg).
        wWeb.Navigate("http://www.christiananswers.net/bible/deu1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub JoshuaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Joshua.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/josh1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub JudgesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Judges.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/judg1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub RuthToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ruth.Click
        ' For some short book names the whole name is the short form: ruth here, and ezra, joel
        ' and amos further on.
        wWeb.Navigate("http://www.christiananswers.net/bible/ruth1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub


    ''' <summary>
    ''' Books with numbered parts sit in one submenu per name, such as "Samuels" and "Kings". The
    ''' numeric suffix on each child item is the book number.
    ''' </summary>
    Private Sub SamuelToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SamuelToolStripMenuItem1.Click
        ' Numbered books put the book number before the short form. 1sam1 is book 1, short form
        ' sam, chapter 1, and the next handler changes only that leading digit.
        wWeb.Navigate("http://www.christiananswers.net/bible/1sam1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub SamuelToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SamuelToolStripMenuItem2.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/2sam1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub KingsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KingsToolStripMenuItem1.Click
        ' Kings uses just two letters, ki. So 2ki1 in the next handler reads as book 2, short form
        ' ki, chapter 1.
        wWeb.Navigate("http://www.christiananswers.net/bible/1ki1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub KingsToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KingsToolStripMenuItem2.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/2ki1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub ChroniclesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChroniclesToolStripMenuItem1.Click
        ' Chronicles follows the same numbered rule, with chr as its short form: 1chr1 and 2chr1.
        wWeb.Navigate("http://www.christiananswers.net/bible/1chr1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub ChroniclesToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChroniclesToolStripMenuItem2.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/2chr1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub EzraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EzraToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/ezra1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub NehemiahToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NehemiahToolStripMenuItem.Click
        ' Nehemiah and Esther both use three-letter forms, neh and est, unlike Ezra above, which
        ' uses its whole name.
        wWeb.Navigate("http://www.christiananswers.net/bible/neh1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub EstherToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EstherToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/est1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub JobToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JobToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/job1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub PsalmsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PsalmsToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/psa1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub ProverbsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProverbsToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/prov1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub EcclesiastesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EcclesiastesToolStripMenuItem.Click
        ' Ecclesiastes uses eccl and Ezekiel further on uses ezek. Both start with E, so a
        ' two-letter form would not tell them apart.
        wWeb.Navigate("http://www.christiananswers.net/bible/eccl1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub SongOfSolomonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SongOfSolomonToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/song1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub IsaiahToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IsaiahToolStripMenuItem.Click
        ' Isaiah, Jeremiah and Lamentations all use three-letter forms: isa, jer, lam.
        wWeb.Navigate("http://www.christiananswers.net/bible/isa1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub JeremiahToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JeremiahToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/jer1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub LamentationsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LamentationsToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/lam1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub


    Private Sub EzekielToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EzekielToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/ezek1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub DanielToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DanielToolStripMenuItem.Click
        ' Daniel is the last book before the "Old Testament (cont)" submenu. It uses dan, while
        ' Hosea, the first item in that submenu, uses its full name.
        wWeb.Navigate("http://www.christiananswers.net/bible/dan1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    ''' <summary>
    ''' Hosea through Malachi sit under OldTestamentContToolStripMenuItem, captioned "Old Testament
    ''' (cont)".
    ''' </summary>
    Private Sub HoseaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HoseaToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/hosea1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub JoelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JoelToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/joel1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub
    Private Sub AmosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmosToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/amos1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub ObadiahToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObadiahToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/oba1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub JonahToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JonahToolStripMenuItem.Click
        ' Jonah, Micah and Nahum use their full names like Hosea, while Obadiah and Habakkuk use
        ' three-letter forms. Check each new name against the site rather than copying a
        ' neighbour's rule.
        wWeb.Navigate("http://www.christiananswers.net/bible/jonah1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub MicahToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MicahToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/micah1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub NahumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NahumToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/nahum1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub HabakkukToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HabakkukToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/hab1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub ZephaniahToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZephaniahToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/zep1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub HaggaiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HaggaiToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/hag1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub ZechariahToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZechariahToolStripMenuItem.Click
        ' Zechariah's zec differs from Zephaniah's zep by one letter. A slip in that letter opens
        ' the other book without any error.
        wWeb.Navigate("http://www.christiananswers.net/bible/zec1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub MalachiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MalachiToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/mal1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub
    Private Sub MatthewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MatthewToolStripMenuItem.Click
        ' From Matthew on, the handlers keep the same bible folder and file rule. Matthew uses
        ' mat, while Mark and Luke use their full names.
        wWeb.Navigate("http://www.christiananswers.net/bible/mat1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub MarkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarkToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/mark1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)

    End Sub

    Private Sub LukeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LukeToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/luke1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    ''' <summary>
    ''' JohnToolStripMenuItem is the Gospel. The three letters are JohnToolStripMenuItem1 to 3 under
    ''' the "Johns" submenu.
    ''' </summary>
    Private Sub JohnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JohnToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/john1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub ActsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActsToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/acts1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub RomansToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RomansToolStripMenuItem.Click
        ' Romans uses rom, and Galatians, Ephesians and Colossians below use three letters as
        ' well: gal, eph, col.
        wWeb.Navigate("http://www.christiananswers.net/bible/rom1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub CorinthiansToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CorinthiansToolStripMenuItem1.Click
        ' Corinthians, Thessalonians, Timothy and Peter each have a numbered pair, and John has
        ' three. In every case the book number is the file's first digit: 1cor1 here, 2cor1 in the
        ' next handler.
        wWeb.Navigate("http://www.christiananswers.net/bible/1cor1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub CorinthiansToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CorinthiansToolStripMenuItem2.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/2cor1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub GalatiansToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GalatiansToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/gal1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub EphesiansToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EphesiansToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/eph1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub PhilippiansToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhilippiansToolStripMenuItem.Click
        ' Philippians is phil and Philemon further down is phile. The two differ only by the final
        ' e, so dropping it from the Philemon handler would open Philippians.
        wWeb.Navigate("http://www.christiananswers.net/bible/phil1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub ColossiansToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColossiansToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/col1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub ThessaloniansToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThessaloniansToolStripMenuItem1.Click
        ' Thessalonians shortens to two letters, th, like Kings. 1th1 is book 1, short form th,
        ' chapter 1.
        wWeb.Navigate("http://www.christiananswers.net/bible/1th1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub ThessaloniansToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThessaloniansToolStripMenuItem2.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/2th1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub TimothyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimothyToolStripMenuItem1.Click
        ' Timothy uses tim, so the pair is 1tim1 and 2tim1. Titus below uses its whole name.
        wWeb.Navigate("http://www.christiananswers.net/bible/1tim1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub TimothyToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimothyToolStripMenuItem2.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/2tim1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub TitusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TitusToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/titus1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub PhilemonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhilemonToolStripMenuItem.Click
        ' See the Philippians handler: phile here and phil there must keep their different
        ' endings.
        wWeb.Navigate("http://www.christiananswers.net/bible/phile1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub HebrewsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HebrewsToolStripMenuItem.Click
        ' Hebrews uses heb, while James, the next book, keeps its whole name.
        wWeb.Navigate("http://www.christiananswers.net/bible/heb1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub JamesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JamesToolStripMenuItem.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/james1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub PeterToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PeterToolStripMenuItem1.Click
        ' Peter shortens to pet. The pair differs only in the leading digit, 1pet1 and 2pet1.
        wWeb.Navigate("http://www.christiananswers.net/bible/1pet1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub PeterToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PeterToolStripMenuItem2.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/2pet1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub JohnToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JohnToolStripMenuItem1.Click
        ' 1john1 differs from the Gospel's john1 only by the leading digit. Without the digit,
        ' this item would open the Gospel instead of the first letter.
        wWeb.Navigate("http://www.christiananswers.net/bible/1john1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub JohnToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JohnToolStripMenuItem2.Click
        wWeb.Navigate("http://www.christiananswers.net/bible/2john1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub JohnToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JohnToolStripMenuItem3.Click
        ' This is the only book item with a third number. Its file name follows the same rule with
        ' a leading 3.
        wWeb.Navigate("http://www.christiananswers.net/bible/3john1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub
   
    Private Sub JudeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudeToolStripMenuItem.Click
        ' Jude uses its whole name as the short form, like John and James.
        wWeb.Navigate("http://www.christiananswers.net/bible/jude1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub RevelationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RevelationToolStripMenuItem.Click
        ' Revelation shortens to rev. A book added later needs its own Handles clause naming its
        ' menu item, as every book handler above has.
        wWeb.Navigate("http://www.christiananswers.net/bible/rev1.html")
        cboURL.Text = System.Convert.ToString(wWeb.Url)
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
