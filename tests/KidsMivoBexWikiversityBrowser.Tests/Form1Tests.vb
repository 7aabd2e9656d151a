''' <summary>
''' Drives Form1 as a user does: PerformClick on its buttons and menu items, keys in the address box,
''' pumping the message loop while the browser engine loads. Each test starts from a shown Form1
''' whose first page has loaded.
''' </summary>
<TestFixture()> _
Public Class Form1Tests
    ''' <summary>
    ''' Address of the first page; SetUp and several tests compare the address box against it to
    ''' know the start page is shown.
    ''' </summary>
    Private Const Home As String = "http://www.onlinescripture.com/"
    Private form As Form1
    ''' <summary>
    ''' Count of DocumentCompleted events since SetUp finished; tests wait for it to reach 1 or 2 to
    ''' know a load ended, and read 0 as nothing having loaded.
    ''' </summary>
    Private completed As Integer

    <SetUp()> _
    Public Sub OpenForm1()
        form = New Form1
        form.Show()
        ' Blocks until the address box shows the start page, so each test begins after the first
        ' load instead of racing it; the setup fails after WaitFor's five seconds.
        Assert.That(WaitFor(Function() Box.Text = Home), "first page loaded")
        ' Hooked only after the first page has loaded, so that load is never counted.
        AddHandler Browser.DocumentCompleted, Sub(s, e) completed += 1
        ' Zeroed here because the fixture instance, and so this field, carries over from the
        ' previous test.
        completed = 0
    End Sub

    <TearDown()> _
    Public Sub CloseAll()
        ' Copied to a list first, since disposing a form removes it from OpenForms and would
        ' change the collection mid-loop; this also disposes an About box left open.
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            open.Dispose()
        Next
    End Sub

    ' Helpers: find Form1's own controls and menu items by name, and pump the message loop.

    Private Function Find(Of T As Control)(ByVal owner As Control, ByVal name As String) As T
        ' Searches nested controls too; Single throws when the name matches none or more than one,
        ' so a renamed control fails the test outright.
        Return DirectCast(owner.Controls.Find(name, True).Single(), T)
    End Function

    Private ReadOnly Property Box() As ComboBox
        Get
            ' Looked up on every read, so it follows the new window once a test replaces form.
            Return Find(Of ComboBox)(form, "cboURL")
        End Get
    End Property

    Private ReadOnly Property Browser() As WebBrowser
        Get
            Return Find(Of WebBrowser)(form, "wWeb")
        End Get
    End Property

    Private Sub Click(ByVal name As String)
        Find(Of Button)(form, name).PerformClick()
    End Sub

    Private Sub ClickMenu(ByVal name As String)
        MenuItem(form.MainMenuStrip.Items, name).PerformClick()
    End Sub

    ''' <summary>Finds a menu item at any depth (Mono's Items.Find does not look into submenus).</summary>
    Friend Shared Function MenuItem(ByVal items As ToolStripItemCollection, ByVal name As String) As ToolStripMenuItem
        For Each item As ToolStripMenuItem In items.OfType(Of ToolStripMenuItem)()
            ' An item's own name is checked before its submenu, so the search is depth-first in
            ' menu order and the first match wins.
            Dim found As ToolStripMenuItem = If(item.Name = name, item, MenuItem(item.DropDownItems, name))
            If found IsNot Nothing Then Return found
        Next
        ' Nothing lets the recursion move on to the next sibling; at the top level it makes
        ' ClickMenu fail on a missing name.
        Return Nothing
    End Function

    Private Shared Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Double = 5) As Boolean
        Dim deadline As Date = Now.AddSeconds(seconds)
        ' The condition is checked before any pumping, so one already true returns at once.
        Do Until condition() OrElse Now > deadline
            ' The browser's load steps and the form's events run only through this thread's
            ' message loop, so without DoEvents no load would progress while the test waits.
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
        ' Checked once more so a condition that became true right at the deadline still counts.
        Return condition()
    End Function

    ''' <summary>Pumps long enough for any load under way to finish.</summary>
    Private Sub Settle()
        ' A condition that is never true makes WaitFor pump for the full half second; its result
        ' is ignored.
        WaitFor(Function() False, 0.5)
    End Sub

    <Test()> _
    Public Sub QuickLinkLoadsItsSite()
        Click("btnBlueLetterBible")
        Assert.That(WaitFor(Function() Box.Text = "http://www.blueletterbible.org/"), Box.Text)
    End Sub

    <Test()> _
    Public Sub BibleBookInSubmenuLoadsChapterOne()
        ClickMenu("KingsToolStripMenuItem1")
        Assert.That(WaitFor(Function() Box.Text = "http://www.christiananswers.net/bible/1ki1.html"), Box.Text)
    End Sub

    <Test()> _
    Public Sub FamilyWebsiteLoads()
        ClickMenu("KidsMivoBexWebsiteToolStripMenuItem")
        Assert.That(WaitFor(Function() Box.Text = "http://www.family-portal.example/"), Box.Text)
    End Sub

    <Test()> _
    Public Sub HomeLoadsTheStartPage()
        Click("btnSermonSearch")
        ' Waits for a different page to replace the start page, so the Home click below is a real
        ' navigation back.
        WaitFor(Function() Box.Text <> Home)
        Click("cmdHome")
        Assert.That(WaitFor(Function() Box.Text = Home), Box.Text)

        ' Clicked at once, while the first page is still on its way and the browser has no address.
        form.Dispose()
        form = New Form1
        ' completed stays hooked to the disposed form's browser, so this part checks only the
        ' address box.
        form.Show()
        Click("cmdHome")
        Assert.That(WaitFor(Function() Box.Text = Home), Box.Text)
    End Sub

    <Test()> _
    Public Sub GoAndEnterLoadTheTypedAddress()
        ' Text is set directly, as typing would leave it, before Go reads it.
        Box.Text = "http://www.example.org/go"
        Click("cmdGo")
        Assert.That(WaitFor(Function() completed = 1), "Go loads")
        Assert.That(Box.Text, [Is].EqualTo("http://www.example.org/go"))

        Box.Text = "http://www.example.org/enter"
        ' OnKeyDown is protected, so reflection raises KeyDown on the box as a pressed Enter key
        ' would.
        Dim keyDown As Reflection.MethodInfo = GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        keyDown.Invoke(Box, New Object() {New KeyEventArgs(Keys.Enter)})
        ' The count reaches 2 because the Go load above was already counted.
        Assert.That(WaitFor(Function() completed = 2), "Enter loads")
        Assert.That(Box.Text, [Is].EqualTo("http://www.example.org/enter"))
    End Sub

    <Test()> _
    Public Sub RefreshLoadsTheSamePageAgain()
        Click("cmdRefresh")
        Assert.That(WaitFor(Function() completed = 1), "reloaded")
        Assert.That(Box.Text, [Is].EqualTo(Home))
    End Sub

    <Test()> _
    Public Sub BackAndForwardMoveThroughTheHistory()
        Click("btnHistory")
        Assert.That(WaitFor(Function() Box.Text = "http://www.biblestudytools.net/History/"), Box.Text)
        Click("cmdBack")
        Assert.That(WaitFor(Function() Box.Text = Home), Box.Text)
        Click("cmdForward")
        Assert.That(WaitFor(Function() Box.Text = "http://www.biblestudytools.net/History/"), Box.Text)
    End Sub

    <Test()> _
    Public Sub BackAndForwardAtEitherEndLoadNothing()
        ' At SetUp the history holds only the start page, so Back and Forward have nowhere to go;
        ' Settle gives any load they did start time to finish and be counted.
        Click("cmdBack")
        Settle()
        Click("cmdForward")
        Settle()
        Assert.That(completed, [Is].EqualTo(0))
        Assert.That(Box.Text, [Is].EqualTo(Home))
    End Sub

    <Test()> _
    Public Sub StopHaltsTheLoadUnderWay()
        Click("btnLexicons")
        ' Clicked in the same pass, before the loader's first tick, so the load is halted before
        ' it commits and the box keeps the start page.
        Click("cmdStop")
        Settle()
        Assert.That(completed, [Is].EqualTo(0))
        Assert.That(Box.Text, [Is].EqualTo(Home))

        ' Refresh then reloads the page shown, not the one stopped.
        Click("cmdRefresh")
        Assert.That(WaitFor(Function() completed = 1), "reloaded")
        Assert.That(Box.Text, [Is].EqualTo(Home))
    End Sub

    <Test()> _
    Public Sub ProgressBarEndsFullAfterALoad()
        Dim bar As ProgressBar = Find(Of ProgressBar)(form, "ProgressBar1")
        ' Zeroed first so that a full bar shows this load filled it.
        bar.Value = 0
        Click("btnDictionaries")
        WaitFor(Function() completed = 1)
        ' GreaterThan(0) rules out passing on 0 = 0 when Maximum is zero.
        Assert.That(bar.Value, [Is].GreaterThan(0).And.EqualTo(bar.Maximum))
    End Sub

    <Test()> _
    Public Sub ProgressOutsideTheRangeLeavesTheBarAsItWas()
        Dim bar As ProgressBar = Find(Of ProgressBar)(form, "ProgressBar1")
        ' The handler is private, so reflection calls it directly with progress pairs chosen by
        ' the test.
        Dim progress As Reflection.MethodInfo = GetType(Form1).GetMethod("wweb_ProgressChanged", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Dim report = Sub(current As Long, maximum As Long) progress.Invoke(form, New Object() {Browser, New WebBrowserProgressChangedEventArgs(current, maximum)})
        report(50, 200)
        Assert.That({bar.Value, bar.Maximum}, [Is].EqualTo({50, 200}))
        ' With Maximum 200, both -1 and 300 lie outside 0 to 200, so Value stays 50.
        report(-1, 200)
        report(300, 200)
        Assert.That(bar.Value, [Is].EqualTo(50))
        ' 0 of 0 is accepted and sets both back to zero.
        report(0, 0)
        Assert.That({bar.Value, bar.Maximum}, [Is].EqualTo({0, 0}))
    End Sub

    <Test()> _
    Public Sub AboutBoxOpensClosesAndOpensAgain()
        ' Two rounds check that the box opens again after OK has closed it.
        For round As Integer = 1 To 2
            ClickMenu("AboutKidsMivoBexWikiversityBrowserToolStripMenuItem")
            ' OpenForms indexed by name gives Nothing when no form of that name is open.
            Dim about As Form = Application.OpenForms("AboutBox1")
            Assert.That(about IsNot Nothing AndAlso about.Visible, "About box shown, round " & round)
            Assert.That(Find(Of Label)(about, "lblProductName").Text, [Is].EqualTo("Kids MivoBex Bible Browser"))
            Find(Of Button)(about, "cmdOK").PerformClick()
            ' The form may leave OpenForms only once messages are pumped, hence the wait.
            Assert.That(WaitFor(Function() Application.OpenForms("AboutBox1") Is Nothing), "OK closes it")
        Next
    End Sub
End Class
