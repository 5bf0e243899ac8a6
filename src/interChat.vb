''' <summary>
''' Hosts three embedded web browsers, one per tab, each showing a web chat page, and drives
''' connecting, reloading, navigating and disconnecting them from buttons and menus. Each connect
''' button stores its tab's address in a field and starts that tab's timer. The timer's tick handler
''' then navigates the tab's browser, fills the shared ProgressBar1, and hides the tab's logo and
''' connect button. Disconnect handlers undo this by stopping the browser and showing the logo and
''' button again. All three timers share ProgressBar1, so a tick that finds the bar above zero only
''' resets it, and the real connect happens on the next tick.
''' </summary>
Public Class interChat

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ReloadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReloadToolStripMenuItem.Click
        ' Reloads tab one by going straight to its fixed page without the timer, so the logo and
        ' connect button stay as they are.
        WebBrowser1.Navigate("http://www.facebook.com/presence/popout.php?lite=true")
    End Sub

    ''' <summary>
    ''' Connects tab one only when the shared bar reads 0. For example, if another tab connected
    ''' first, the bar sits at 100, so this tick sets it to 0 and the next tick connects. The timer
    ''' stays enabled until the connecting branch runs.
    ''' </summary>
    Private Sub tmrbar_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrbar.Tick
        If ProgressBar1.Value = 0 Then
            ' The three steps of 10, 10 and 80 add up to 100. Setting Value above the bar's
            ' Maximum throws, so these steps need a Maximum of at least 100.
            ProgressBar1.Value = ProgressBar1.Value + 10
            ' sturl is read here, so cmdfcbkconnect_Click must set it before it enables the timer.
            WebBrowser1.Navigate(sturl)
            ProgressBar1.Value = ProgressBar1.Value + 10
            WebBrowser1.Navigate(sturl)
            ProgressBar1.Value = ProgressBar1.Value + 80
            ' Disabling the timer makes the connect happen once per click. The bar is left at 100,
            ' which is why a later connect on any tab first spends one tick resetting it.
            tmrbar.Enabled = False
            ' Hiding the logo and button blocks a second connect until a disconnect handler shows
            ' them again.
            imgfacebook.Visible = False
            cmdfcbkconnect.Visible = False
        Else
            ProgressBar1.Value = 0
        End If
    End Sub
    ''' <summary>
    ''' One per tab: each connect button sets its own, read when that tab's timer ticks.
    ''' </summary>
    Dim sturl, sturl2, sturl3 As String
    ''' <summary>
    ''' Sets the address before enabling the timer, because the tick handler reads sturl.
    ''' </summary>
    Private Sub cmdfcbkconnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdfcbkconnect.Click
        sturl = "http://www.facebook.com/presence/popout.php?lite=true"
        tmrbar.Enabled = True
    End Sub

    Private Sub cmdwindowslive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdwindowslive.Click
        sturl2 = "https://mid.live.com/si/login.aspx?wa=wsignin1.0&rpsnv=11&ct=1274461357&rver=5.5.4177.0&wp=MBI_MOBILE&wreply=http%3a%2f%2fmpeople.live.com%3a80%2fprofile%2fdefault.aspx%3fmkt%3den-US%26PreviewScreenWidth%3d176&lc=1033&id=258895"
        tmrbar2.Enabled = True
    End Sub

    ''' <summary>
    ''' Follows the same scheme as tmrbar_Tick for tab two, using sturl2 and WebBrowser2 and sharing
    ''' ProgressBar1 with the other timers.
    ''' </summary>
    Private Sub tmrbar2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrbar2.Tick
        If ProgressBar1.Value = 0 Then
            ProgressBar1.Value = ProgressBar1.Value + 10
            WebBrowser2.Navigate(sturl2)
            ProgressBar1.Value = ProgressBar1.Value + 10
            WebBrowser2.Navigate(sturl2)
            ProgressBar1.Value = ProgressBar1.Value + 80
            tmrbar2.Enabled = False
            imgwllogo.Visible = False
            cmdwindowslive.Visible = False
        Else
            ProgressBar1.Value = 0
        End If
    End Sub

    Private Sub ContextMenuStrip2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContextMenuStrip2.Click
        ' Goes to a fixed page in tab two directly, without touching sturl2 or the timer.
        WebBrowser2.Navigate("http://mobile.live.com/?PreviewScreenWidth=176#")
    End Sub

    Private Sub cmdebuddy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdebuddy.Click
        sturl3 = "http://orlando.ebuddy.com/multi/new/index.vm?network"
        tmrbar3.Enabled = True

    End Sub

    ''' <summary>
    ''' Follows the same scheme for tab three, using sturl3 and WebBrowser3.
    ''' </summary>
    Private Sub tmrbar3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrbar3.Tick
        If ProgressBar1.Value = 0 Then
            ProgressBar1.Value = ProgressBar1.Value + 10
            WebBrowser3.Navigate(sturl3)
            ProgressBar1.Value = ProgressBar1.Value + 10
            WebBrowser3.Navigate(sturl3)
            ProgressBar1.Value = ProgressBar1.Value + 80
            tmrbar3.Enabled = False
            imgebuddylogo.Visible = False
            cmdebuddy.Visible = False

        Else
            ProgressBar1.Value = 0
        End If

    End Sub

    Private Sub ContextMenuStrip3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContextMenuStrip3.Click
        ' Goes directly to the same address that cmdebuddy_Click stores in sturl3.
        WebBrowser3.Navigate("http://orlando.ebuddy.com/multi/new/index.vm?network")
    End Sub

    Private Sub ContextMenuStrip1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContextMenuStrip1.Click
        WebBrowser1.Navigate("http://www.facebook.com/presence/popout.php?lite=true")
    End Sub

    ''' <summary>
    ''' Undoes tab one's connect: it stops any load, navigates away, and shows the logo and connect
    ''' button so cmdfcbkconnect_Click can start the timer path again. ProgressBar1 is not reset
    ''' here.
    ''' </summary>
    Private Sub DisconnectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisconnectToolStripMenuItem.Click
        WebBrowser1.Stop()
        WebBrowser1.Navigate("")
        imgfacebook.Visible = True
        cmdfcbkconnect.Visible = True
    End Sub

    Private Sub BackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToolStripMenuItem.Click
        ' These Back and Forward items act only on WebBrowser2; the items ending in 1 act on
        ' WebBrowser3.
        WebBrowser2.GoBack()
    End Sub

    Private Sub ForwardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForwardToolStripMenuItem.Click
        WebBrowser2.GoForward()
    End Sub

    Private Sub DisconnectToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisconnectToolStripMenuItem1.Click
        WebBrowser2.Stop()
        WebBrowser2.Navigate("")
        imgwllogo.Visible = True
        cmdwindowslive.Visible = True
    End Sub

    Private Sub BackToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToolStripMenuItem1.Click
        WebBrowser3.GoBack()
    End Sub

    Private Sub ForwardToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForwardToolStripMenuItem1.Click
        WebBrowser3.GoForward()
    End Sub

    Private Sub DisconnectToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisconnectToolStripMenuItem2.Click
        WebBrowser3.Stop()
        WebBrowser3.Navigate("")
        imgebuddylogo.Visible = True
        cmdebuddy.Visible = True

    End Sub

    ''' <summary>
    ''' End ends the process at once, without raising the form's closing events.
    ''' </summary>
    Private Sub cmdexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdexit.Click
        End
    End Sub

    Private Sub cmdreloadall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdreloadall.Click
        ' Enabling the timer moves the refresh to its first tick instead of doing it inside the
        ' click.
        tmrreloadall.Enabled = True
    End Sub

    ''' <summary>
    ''' Refreshes all three browsers, then disables itself, so each enable gives one refresh pass.
    ''' </summary>
    Private Sub tmrreloadall_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrreloadall.Tick
        WebBrowser1.Refresh()
        WebBrowser2.Refresh()
        WebBrowser3.Refresh()
        tmrreloadall.Enabled = False
    End Sub

    Private Sub ExitInterChatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitInterChatToolStripMenuItem.Click
        End
    End Sub

    Private Sub cmdstopall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstopall.Click
        WebBrowser1.Stop()
        WebBrowser2.Stop()
        WebBrowser3.Stop()

    End Sub

    ''' <summary>
    ''' Disconnects all three tabs the same way the per-tab disconnect handlers do, restoring each
    ''' logo and connect button. ProgressBar1 keeps its value.
    ''' </summary>
    Private Sub cmddisconnectall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmddisconnectall.Click
        WebBrowser1.Stop()
        WebBrowser1.Navigate("")
        imgfacebook.Visible = True
        cmdfcbkconnect.Visible = True
        WebBrowser2.Stop()
        WebBrowser2.Navigate("")
        imgwllogo.Visible = True
        cmdwindowslive.Visible = True
        WebBrowser3.Stop()
        WebBrowser3.Navigate("")
        imgebuddylogo.Visible = True
        cmdebuddy.Visible = True
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        ' Shows the About form through My.Forms, which holds its default instance.
        My.Forms.About_interChat.Show()
    End Sub

    ''' <summary>
    ''' Does the same as cmdreloadall_Click: it starts the one-shot reload-all timer.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        tmrreloadall.Enabled = True
    End Sub

    ''' <summary>
    ''' Makes the same three Stop calls as cmdstopall_Click. These only halt loading and leave the
    ''' logos and buttons hidden.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        WebBrowser1.Stop()
        WebBrowser2.Stop()
        WebBrowser3.Stop()

    End Sub

    ''' <summary>
    ''' Runs the same steps as cmddisconnectall_Click.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        WebBrowser1.Stop()
        WebBrowser1.Navigate("")
        imgfacebook.Visible = True
        cmdfcbkconnect.Visible = True
        WebBrowser2.Stop()
        WebBrowser2.Navigate("")
        imgwllogo.Visible = True
        cmdwindowslive.Visible = True
        WebBrowser3.Stop()
        WebBrowser3.Navigate("")
        imgebuddylogo.Visible = True
        cmdebuddy.Visible = True

    End Sub

    ''' <summary>
    ''' Goes to the same sign-in address that cmdwindowslive_Click stores in sturl2, without the
    ''' timer, so tab two's logo and button stay as they are.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        WebBrowser2.Navigate("https://mid.live.com/si/login.aspx?wa=wsignin1.0&rpsnv=11&ct=1274461357&rver=5.5.4177.0&wp=MBI_MOBILE&wreply=http%3a%2f%2fmpeople.live.com%3a80%2fprofile%2fdefault.aspx%3fmkt%3den-US%26PreviewScreenWidth%3d176&lc=1033&id=258895")
    End Sub
End Class
