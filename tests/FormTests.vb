''' <summary>
''' Each test opens Form1, clicks its buttons as a person would and reads the addresses that each
''' pane reports through its Navigated event.
''' </summary>
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own Form1, because xUnit builds a new instance of this class for every
    ''' test and disposes it afterwards.
    ''' </summary>
    Private ReadOnly form As New Form1()

    Public Sub New()
        ' Showing the form creates the window handles, so that clicks and browser navigation take
        ' effect.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Find(Of T As Control)(name As String) As T
        ' The search also goes into nested containers such as tab pages. Indexing the first match
        ' throws if no control has that name.
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Private Function Loads(pane As String) As List(Of String)
        Dim addresses As New List(Of String)
        ' The returned list stays live. It grows with one original URL string each time this pane
        ' raises Navigated, so its order is the order in which the events fired.
        AddHandler Find(Of WebBrowser)(pane).Navigated, Sub(sender, e) addresses.Add(e.Url.OriginalString)
        Return addresses
    End Function

    Private Sub Click(ParamArray buttons() As String)
        For Each name In buttons
            ' PerformClick raises the button's Click event as a user click would. Buttons are
            ' clicked one after another in the order given.
            Find(Of Button)(name).PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub StartOpensTheMainForm()
        Dim application = GetType(Form1).Assembly.GetType("BraraTix.My.MyApplication")
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' Passing True lets Activator use a non-public constructor.
        Dim app = Activator.CreateInstance(application, True)
        ' OnCreateMainForm is not public, so it is reached through reflection with NonPublic
        ' flags. MainForm is then read back the same way.
        application.GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main As Form = application.GetProperty("MainForm", flags).GetValue(app)
        main.Show()
        Assert.IsType(Of Form1)(main)
        Dim tabs = CType(main.Controls.Find("TabControl1", True)(0), TabControl).TabPages
        Assert.Equal({"Mtgox", "Btc-e", "Navigation"}, tabs.Cast(Of TabPage).Select(Function(page) page.Text))
        main.Dispose()
    End Sub

    <Fact>
    Public Sub PaneButtonsGoHomeBackRefreshAndForward()
        ' Each row holds the pane name, four buttons, and two address forms that the assertions
        ' expect.
        Dim panes = {
            ({"WebBrowser2", "Button1", "Button2", "Button3", "Button4", "http://www.mtgox.com/login", "https://mtgox.com/login"}),
            ({"WebBrowser3", "Button5", "Button6", "Button7", "Button8", "http://www.btc-e.com", "https://btc-e.com/"}),
            ({"WebBrowser4", "Button9", "Button10", "Button11", "Button12", "http://www.blockchain.info", "https://blockchain.info/"}),
            ({"WebBrowser5", "Button30", "Button31", "Button32", "Button33", "http://www.community-site.example/chat/eng/login.php", "http://community-site.example/chat/eng/login.php"})}
        For Each pane In panes
            Dim addresses = Loads(pane(0))
            ' On a freshly loaded pane, clicking the row's second button must record no
            ' navigation.
            Click(pane(2))
            Assert.Empty(addresses)
            ' Clicks go in the order first, second, fourth, third. The expected record is the
            ' fifth, sixth, fifth and fifth column.
            Click(pane(1), pane(2), pane(4), pane(3))
            Assert.Equal({pane(5), pane(6), pane(5), pane(5)}, addresses)
        Next
    End Sub

    <Fact>
    Public Sub GoLoadsTheTypedAddress()
        Dim addresses = Loads("WebBrowser4")
        Dim box = Find(Of TextBox)("TextBox1")
        box.Text = "http://www.example.org/page"
        Click("Button13")
        box.Text = "www.example.org:8080/page"
        Click("Button13")
        Assert.Equal({"http://www.example.org/page", "http://www.example.org:8080/page"}, addresses)
    End Sub

    <Fact>
    Public Sub LinkButtonsLoadIntoTheNavigationPaneAndKeepTheTab()
        Dim addresses = Loads("WebBrowser4")
        Dim tabs = Find(Of TabControl)("TabControl1")
        ' A non-default tab is selected first, so the check below shows that the link buttons
        ' leave the selection alone.
        tabs.SelectedIndex = 1
        Click("Button14", "Button15", "Button16", "Button38", "Button17", "Button18", "Button19", "Button39")
        Assert.Equal(1, tabs.SelectedIndex)
        Assert.Equal({
            "http://www.community-site.example/index.php?/forum/41-news/",
            "http://www.community-site.example/index.php?/forum/40-beldalix-world-wide/",
            "http://www.facebook.com/Beldalix",
            "http://www.twitter.com/BeldaLix",
            "http://www.coinsclass.com",
            "http://www.bitcointalk.org/index.php",
            "http://www.community-site.example/index.php?/forum/52-advertiser",
            "http://www.community-site.example/index.php?/forum/25-beldalix-support/"}, addresses)
    End Sub

    <Fact>
    Public Sub ChatRoomButtonsLoadTheirRooms()
        Dim addresses = Loads("WebBrowser5")
        Click("Button20", "Button21", "Button22", "Button23", "Button24", "Button25", "Button26", "Button27", "Button28", "Button29")
        Dim rooms = {"rus", "dtc", "pt", "ita", "chn", "esp", "eng", "rom", "int", "int2"}
        ' Each expected address is built from a room code. For example, "eng" gives
        ' .../chat/eng/login.php, the address that Button30's row also expects.
        Assert.Equal(rooms.Select(Function(room) "http://www.community-site.example/chat/" & room & "/login.php"), addresses)
    End Sub

    <Fact>
    Public Sub DonationButtonsLoadTheirPagesAndBackReturnsToTheChat()
        Dim addresses = Loads("WebBrowser5")
        Click("Button34", "Button35", "Button36", "Button31", "Button31", "Button31")
        Assert.Equal({
            "http://www.community-site.example/bitcoin/pagse.html",
            "http://www.community-site.example/bitcoin/perfect.html",
            "http://www.paypal.com/cgi-bin/webscr?cmd=_donations&business=donate%40mail%2eexample&lc=US&item_name=BeldaLix&no_note=0&currency_code=USD&bn=PP%2dDonationsBF%3abtn_donateCC_LG%2egif%3aNonHostedGuest",
            "http://www.community-site.example/bitcoin/perfect.html",
            "http://www.community-site.example/bitcoin/pagse.html",
            "http://community-site.example/chat/eng/login.php"}, addresses)
    End Sub
End Class
