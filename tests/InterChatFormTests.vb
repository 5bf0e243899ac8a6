Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Drives the interChat form as the program creates it. The browser engine is missing under Mono,
''' so what is checked is what the form's own code sets: the progress bar, logos, buttons and timers.
''' </summary>
Public Class InterChatFormTests

    ''' <summary>Pumps messages until the condition holds, for at most five seconds.</summary>
    Private Shared Sub PumpUntil(ByVal condition As Func(Of Boolean))
        ' The deadline uses wall-clock time, and DoEvents lets queued messages such as Windows
        ' Forms timer ticks run between checks, while the short sleep keeps the loop from
        ' spinning.
        Dim deadline As DateTime = DateTime.Now.AddSeconds(5)
        Do Until condition() OrElse DateTime.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        ' The condition is checked again, so a timeout fails the test instead of returning as if
        ' the wait had succeeded.
        Assert.True(condition(), "timed out")
    End Sub

    Private Shared Function ShowForm() As Global.interChat.interChat
        ' The form is shown so that its Load handler runs and its timers can tick, and each caller
        ' disposes it with Using.
        Dim form As New Global.interChat.interChat()
        form.Show()
        Return form
    End Function

    ''' <summary>Selects the tab that holds the control, as a user must to see or click it, and tells whether it shows.</summary>
    Private Shared Function Showing(ByVal part As Control) As Boolean
        ' The control must sit directly on a TabPage inside a TabControl, or a cast throws.
        ' Visible is false for controls on a tab page that is not selected, so the page is
        ' selected first.
        Dim page As TabPage = CType(part.Parent, TabPage)
        CType(page.Parent, TabControl).SelectedTab = page
        Return part.Visible
    End Function

    Private Shared Sub Connect(ByVal connectButton As Button, ByVal timer As Timer)
        Assert.True(Showing(connectButton))
        ' PerformClick raises Click only when the button can be selected, so the visibility assert
        ' above comes first.
        connectButton.PerformClick()
        ' The tab's timer switching itself off is taken as the end of that tab's loading run.
        PumpUntil(Function() Not timer.Enabled)
    End Sub

    Private Shared Sub ConnectAll(ByVal form As Global.interChat.interChat)
        ' Each Connect waits for its timer to stop, so the three loading runs never overlap.
        Connect(form.cmdfcbkconnect, form.tmrbar)
        Connect(form.cmdwindowslive, form.tmrbar2)
        Connect(form.cmdebuddy, form.tmrbar3)
    End Sub

    Private Shared Sub AssertAllDisconnected(ByVal form As Global.interChat.interChat)
        For Each part As Control In New Control() {form.imgfacebook, form.cmdfcbkconnect, form.imgwllogo, form.cmdwindowslive, form.imgebuddylogo, form.cmdebuddy}
            Assert.True(Showing(part), part.Name)
        Next
    End Sub

    <Fact>
    Public Sub ConnectOnEachTabLoadsAndHidesThatTabsLogoAndButton()
        Using form = ShowForm()
            ' Each tuple holds one tab's connect button (Item1), logo (Item2) and timer (Item3).
            Dim tabs = {Tuple.Create(form.cmdfcbkconnect, form.imgfacebook, form.tmrbar),
                        Tuple.Create(form.cmdwindowslive, form.imgwllogo, form.tmrbar2),
                        Tuple.Create(form.cmdebuddy, form.imgebuddylogo, form.tmrbar3)}
            For Each page In tabs
                Connect(page.Item1, page.Item3)
                Assert.False(Showing(page.Item2))
                Assert.False(Showing(page.Item1))
                ' The bar must read 100 after every tab, even though the previous tab already left
                ' it full.
                Assert.Equal(100, form.ProgressBar1.Value)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ConnectWithFullBarFirstResetsThenLoads()
        Using form = ShowForm()
            Connect(form.cmdfcbkconnect, form.tmrbar)
            Assert.True(Showing(form.cmdwindowslive))
            form.cmdwindowslive.PerformClick()
            ' Connecting to the first tab left the bar at 100, so this wait shows that a second
            ' connect first brings the bar back down to 0.
            PumpUntil(Function() form.ProgressBar1.Value = 0)
            ' While the bar resets, the logo and button still show, and they hide only once the
            ' load finishes.
            Assert.True(Showing(form.imgwllogo))
            Assert.True(Showing(form.cmdwindowslive))
            PumpUntil(Function() Not form.tmrbar2.Enabled)
            Assert.Equal(100, form.ProgressBar1.Value)
            Assert.False(Showing(form.imgwllogo))
            Assert.False(Showing(form.cmdwindowslive))
        End Using
    End Sub

    <Fact>
    Public Sub DisconnectFromOneTabsMenuRestoresOnlyThatTab()
        Using form = ShowForm()
            Connect(form.cmdfcbkconnect, form.tmrbar)
            Connect(form.cmdwindowslive, form.tmrbar2)
            ' Only the first tab is restored, the second stays connected, and the third was never
            ' connected, so its logo still shows.
            form.DisconnectToolStripMenuItem.PerformClick()
            Assert.True(Showing(form.imgfacebook))
            Assert.True(Showing(form.cmdfcbkconnect))
            Assert.False(Showing(form.imgwllogo))
            Assert.False(Showing(form.cmdwindowslive))
            Assert.True(Showing(form.imgebuddylogo))
        End Using
    End Sub

    <Fact>
    Public Sub DisconnectAllFromButtonAndBannerMenuRestoresEveryTab()
        Using form = ShowForm()
            ConnectAll(form)
            form.cmddisconnectall.PerformClick()
            AssertAllDisconnected(form)
            ' Reconnecting every tab makes the banner menu item start from the same all-connected
            ' state as the button did.
            ConnectAll(form)
            form.ToolStripMenuItem6.PerformClick()
            AssertAllDisconnected(form)
        End Using
    End Sub

    <Fact>
    Public Sub ReloadAllFromButtonAndBannerMenuTicksOnceThenStops()
        Using form = ShowForm()
            For Each trigger As Action In New Action() {AddressOf form.cmdreloadall.PerformClick, AddressOf form.ToolStripMenuItem3.PerformClick}
                trigger()
                ' This is checked before any pumping, so the click itself must start the timer.
                Assert.True(form.tmrreloadall.Enabled)
                PumpUntil(Function() Not form.tmrreloadall.Enabled)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AboutMenuItemOpensTheAboutFormAndOkClosesIt()
        Using form = ShowForm()
            form.ToolStripMenuItem5.PerformClick()
            ' Single fails if no About form, or more than one, is open.
            Dim about = Application.OpenForms.OfType(Of Global.interChat.About_interChat)().Single()
            Assert.True(about.Visible)
            Assert.Equal("About interChat", about.Text)
            Assert.Equal("interChat", about.lblname.Text)
            Assert.StartsWith("Version ", about.lblversion.Text)
            about.cmdok.PerformClick()
            ' Close disposes a form opened with Show, so IsDisposed confirms that OK closed the
            ' form rather than hiding it.
            Assert.True(about.IsDisposed)
        End Using
    End Sub
End Class
