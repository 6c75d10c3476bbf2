''' <summary>
''' Runs the program's forms as My.Application and My.Forms make them, under Mono with an X display.
''' </summary>
Public Class PCInfoTests
    ''' <summary>
    ''' The project's My.Application instance, shared by the tests to run the startup sequence and
    ''' to read Info for the expected about-box text.
    ''' </summary>
    Private Shared ReadOnly App As Global.PCInfo.My.MyApplication = Global.PCInfo.My.MyProject.Application

    ''' <summary>Shows Main's default instance, so that Main_Load runs, and closes it after the test.</summary>
    Private Shared Sub WithMain(ByVal test As Action(Of Main))
        ' This is the default instance from My.Forms, so the test works on the same form the
        ' application itself would show.
        Dim form As Main = Global.PCInfo.My.MyProject.Forms.Main
        form.Show()
        Try
            test(form)
        Finally
            ' Closing in Finally runs even when an assertion throws, so a failing test does not
            ' leave Main open.
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub StartShowsTheSplashScreenThenMain()
        Dim splash As Form = Nothing
        Dim shown As Form = Nothing
        ' Application.Idle fires many times while the message loop waits. This handler ignores
        ' calls made before the main form exists or is visible, such as while the splash is up,
        ' then records that form and closes it so that Run can return.
        Dim closeMain As EventHandler =
            Sub()
                Dim form As Form = App.ApplicationContext.MainForm
                If form Is Nothing OrElse Not form.Visible Then Return
                shown = form
                form.Close()
            End Sub
        ' SplashScreen is captured during Startup, before the main form runs, so its type can be
        ' checked after Run returns.
        AddHandler App.Startup, Sub() splash = App.SplashScreen
        AddHandler Application.Idle, closeMain
        Try
            App.Run(New String() {})
        Finally
            ' Application.Idle is shared, so the handler must be removed or it would close forms
            ' in later tests.
            RemoveHandler Application.Idle, closeMain
        End Try
        Assert.IsType(Of Start)(splash)
        Assert.IsType(Of Main)(shown)
    End Sub

    <Fact>
    Public Sub MainShowsNamesAndFreeMemoryInWholePercent()
        WithMain(Sub(form)
                     Assert.Equal("Computer Name: " & Environment.MachineName, form.NameLbl.Text)
                     Assert.Equal("User Name: " & Environment.UserName, form.UsernameLbl.Text)
                     ' The anchored pattern accepts only digits before the percent sign, so a
                     ' fractional or negative value fails.
                     Assert.Matches("^Available Virtual Memory: \d+%$", form.VMemLbl.Text)
                     Assert.Matches("^Available Physical Memory: \d+%$", form.PMemLbl.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub TimerFillsTheMemoryLinesAgain()
        WithMain(Sub(form)
                     ' Blanking both labels means any text that comes back was written by a timer
                     ' tick, not by Main_Load.
                     form.VMemLbl.Text = ""
                     form.PMemLbl.Text = ""
                     Dim waited = Stopwatch.StartNew()
                     ' Polls for up to 8000 ms and pumps messages with DoEvents so the form's
                     ' timer can fire on this thread. Only PMemLbl is polled, so the VMemLbl check
                     ' below relies on both labels being written in the same tick.
                     Do While form.PMemLbl.Text = "" AndAlso waited.ElapsedMilliseconds < 8000
                         Application.DoEvents()
                         Threading.Thread.Sleep(20)
                     Loop
                     Assert.Matches("^Available Virtual Memory: \d+%$", form.VMemLbl.Text)
                     Assert.Matches("^Available Physical Memory: \d+%$", form.PMemLbl.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub MainShowsTheOSUnderItsOwnCaptions()
        Dim info = Global.PCInfo.My.MyProject.Computer.Info
        WithMain(Sub(form)
                     Assert.Equal("OS Name: " & info.OSFullName, form.OSNameLbl.Text)
                     Assert.Equal("Version: " & info.OSVersion, form.VersionLbl.Text)
                     Assert.Equal("Platform: " & info.OSPlatform, form.PlatformLbl.Text)
                     Assert.Equal("Current Language: " & info.InstalledUICulture.ToString, form.LanguageLbl.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub MenuBarIsFlatAndTheOpenedItemIsOneFlatColour()
        WithMain(Sub(form)
                     Dim bar As MenuStrip = form.MenuStrip1
                     Assert.IsType(Of CustomRenderer)(bar.Renderer)
                     Using drawn As New Bitmap(bar.Width, bar.Height)
                         bar.DrawToBitmap(drawn, New Rectangle(Point.Empty, bar.Size))
                         ' Pixels 3 px in from the top-right and bottom-right corners must both
                         ' equal BackColor exactly, which a gradient background would fail.
                         Assert.Equal(bar.BackColor.ToArgb, drawn.GetPixel(bar.Width - 3, 2).ToArgb)
                         Assert.Equal(bar.BackColor.ToArgb, drawn.GetPixel(bar.Width - 3, bar.Height - 3).ToArgb)
                     End Using
                     ' Opening the drop-down puts Help in its pressed state, so the renderer
                     ' paints that item in its highlight colour.
                     form.HelpToolStripMenuItem.ShowDropDown()
                     Dim item As Rectangle = form.HelpToolStripMenuItem.Bounds
                     Using drawn As New Bitmap(bar.Width, bar.Height)
                         bar.DrawToBitmap(drawn, New Rectangle(Point.Empty, bar.Size))
                         ' The item's top and bottom pixels, 2 px inside its bounds, must differ
                         ' from BackColor and match each other; a vertical gradient would give two
                         ' colours.
                         Dim top As Color = drawn.GetPixel(item.Left + 2, item.Top + 2)
                         Assert.NotEqual(bar.BackColor.ToArgb, top.ToArgb)
                         Assert.Equal(top.ToArgb, drawn.GetPixel(item.Left + 2, item.Bottom - 3).ToArgb)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub HelpAboutOpensTheAboutBoxAgainAfterOK()
        WithMain(Sub(form)
                     form.AboutToolStripMenuItem.PerformClick()
                     ' Single throws unless exactly one AboutBox is open, so this proves the click
                     ' opened one.
                     Dim about As AboutBox = Application.OpenForms.OfType(Of AboutBox)().Single()
                     Assert.Equal(App.Info.Title, about.TitleLbl.Text)
                     Assert.Equal("Version: " & App.Info.Version.ToString, about.VersionLbl.Text)
                     about.OKButton.PerformClick()
                     Assert.True(about.IsDisposed)
                     ' A second click must open a new, visible AboutBox even though the first one
                     ' is disposed.
                     form.AboutToolStripMenuItem.PerformClick()
                     Dim again As AboutBox = Application.OpenForms.OfType(Of AboutBox)().Single()
                     Assert.True(again.Visible)
                     ' Closed here because WithMain closes only Main.
                     again.Close()
                 End Sub)
    End Sub
End Class
