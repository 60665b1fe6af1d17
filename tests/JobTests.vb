''' <summary>
''' Drives the whole program through RunProgram, which runs the real Sub Main, hands each test the
''' shown Form1 once the message loop is idle, and then ends the program from the tray. Each test
''' clicks buttons, tray items or links, then checks the Flash key's registry values, the one
''' visible panel and the title with AssertState; passing Nothing skips the registry check.
''' ClickWhileFlashKeyUnwritable forces a failed write. URL openings are read back from the file
''' that the recording opener appends to.
''' </summary>
Public Class JobTests

    <Fact>
    Public Sub StartShowsStartPanelBuyLinkAndTrayIconUntilTrayClose()
        RunProgram(Sub(form)
                       AssertState(form, Nothing, Nothing, form.Panel4, "Ags Flash Control")
                       Assert.True(form.LinkLabel1.Visible)
                       Assert.Equal("Buy AgsFlash", form.LinkLabel1.Text)
                       Assert.True(App.AgsNotifIcon.Visible)
                       Assert.Same(form.ContextMenu1, App.AgsNotifIcon.ContextMenu)
                   End Sub)
        ' Once the tray's Close item has ended the message loop, no form may remain open.
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub OnButtonEnablesFlashAndSetsTrayIconOrReportsAFailedWrite()
        RunProgram(Sub(form)
                       Dim startIcon = App.AgsNotifIcon.Icon
                       form.Dugme1.PerformClick()
                       ' Enable and Disable write the same two values in swapped places, so this
                       ' pair is the reverse of the one expected after Disable.
                       AssertState(form, "131473", "1024", form.Panel2, "Ags Flash Control- Enabled")
                       Assert.NotNull(App.AgsNotifIcon.Icon)
                       ' The tray icon must differ from the one Sub Main copied from Form1.
                       Assert.NotSame(startIcon, App.AgsNotifIcon.Icon)
                       Assert.Equal("Ags Flash On", App.AgsNotifIcon.Text)
                       form.Dugme3.PerformClick()
                       Assert.Equal("Ags Flash Control", ClickWhileFlashKeyUnwritable(form.Dugme1))
                       AssertState(form, Nothing, Nothing, form.Panel3, "Ags Flash Control- Help")
                   End Sub)
    End Sub

    <Fact>
    Public Sub OffButtonDisablesFlashAndSetsTrayIconOrReportsAFailedWrite()
        RunProgram(Sub(form)
                       Dim startIcon = App.AgsNotifIcon.Icon
                       form.Dugme2.PerformClick()
                       AssertState(form, "1024", "131473", form.Panel1, "Ags Flash Control- Disabled")
                       Assert.NotNull(App.AgsNotifIcon.Icon)
                       Assert.NotSame(startIcon, App.AgsNotifIcon.Icon)
                       Assert.Equal("Ags Flash Off", App.AgsNotifIcon.Text)
                       ' Enable comes first, so the failing Off click must leave the enabled
                       ' panel, title and tray text in place.
                       form.Dugme1.PerformClick()
                       Assert.Equal("Ags Flash Control", ClickWhileFlashKeyUnwritable(form.Dugme2))
                       AssertState(form, Nothing, Nothing, form.Panel2, "Ags Flash Control- Enabled")
                       Assert.Equal("Ags Flash On", App.AgsNotifIcon.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub HelpButtonShowsHelpAndItsLinksOpenTheirUrls()
        RunProgram(Sub(form)
                       form.Dugme3.PerformClick()
                       AssertState(form, Nothing, Nothing, form.Panel3, "Ags Flash Control- Help")
                       ClickLink(form.Agslinkleri2)
                       ClickLink(form.Agslinkleri3)
                   End Sub)
        ' The opener runs as a separate process, so the test polls for up to 20 seconds until both
        ' lines are written.
        Dim deadline = DateTime.Now.AddSeconds(20)
        While (Not File.Exists(Opened) OrElse File.ReadAllLines(Opened).Length < 2) AndAlso DateTime.Now < deadline
            Threading.Thread.Sleep(100)
        End While
        ' The two opener processes may append in either order, so the lines are sorted before
        ' comparing.
        Assert.Equal({"mailto:info@vendor.example", "http://vendor.example"}, File.ReadAllLines(Opened).OrderByDescending(Function(l) l))
    End Sub

    <Fact>
    Public Sub TrayDisableAndEnableSwitchFlashAndTrayText()
        RunProgram(Sub(form)
                       ' The tray items must switch the registry values, panel and title exactly
                       ' as the form's buttons do.
                       TrayItem("Disable").PerformClick()
                       AssertState(form, "1024", "131473", form.Panel1, "Ags Flash Control- Disabled")
                       Assert.Equal("Ags Flash Off", App.AgsNotifIcon.Text)
                       TrayItem("Enable").PerformClick()
                       AssertState(form, "131473", "1024", form.Panel2, "Ags Flash Control- Enabled")
                       Assert.Equal("Ags Flash On", App.AgsNotifIcon.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub MinimiseLeavesTaskbarAndTrayHelpBringsWindowBack()
        RunProgram(Sub(form)
                       form.WindowState = FormWindowState.Minimized
                       ' The new window state may appear only after pending events are processed,
                       ' so events are pumped for up to 5 seconds.
                       Dim deadline = DateTime.Now.AddSeconds(5)
                       While form.WindowState <> FormWindowState.Minimized AndAlso DateTime.Now < deadline
                           Application.DoEvents()
                       End While
                       Assert.Equal(FormWindowState.Minimized, form.WindowState)
                       Assert.False(form.ShowInTaskbar)
                       ' Help from the tray must restore the window to Normal and bring it back to
                       ' the taskbar.
                       TrayItem("Help").PerformClick()
                       Assert.True(form.Visible)
                       Assert.Equal(FormWindowState.Normal, form.WindowState)
                       Assert.True(form.ShowInTaskbar)
                       AssertState(form, Nothing, Nothing, form.Panel3, "Ags Flash Control- Help")
                   End Sub)
    End Sub

    <Fact>
    Public Sub BuyLinkOpensDolduAndClosesForm1WhileTheProgramRuns()
        RunProgram(Sub(form)
                       ClickLink(form.LinkLabel1)
                       ' Form1 is disposed while Doldu stays shown and the loop keeps running,
                       ' until RunProgram's Close click ends it.
                       Assert.True(form.IsDisposed)
                       Dim doldu = Assert.Single(Application.OpenForms.OfType(Of Doldu)())
                       Assert.True(doldu.Visible)
                       Assert.True(Application.MessageLoop)
                   End Sub)
    End Sub

End Class
