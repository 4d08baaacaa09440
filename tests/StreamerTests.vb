Imports System.Reflection
Imports WMPLib

''' <summary>
''' FormTest gives each test an empty folder, so logs and systeminfo.txt start absent, and forms
''' shown through ShowStreamer are disposed afterwards.
''' </summary>
Public Class StreamerTests
    Inherits FormTest

    <Fact>
    Public Sub LoadListsTheServedStationsByGenre()
        Dim form As Streamer.streamer = ShowStreamer()

        Assert.Equal({"Hitzender 101", "Radio Zonnestraal"}, form.lstRadioPop.Items.Cast(Of String)())
        Assert.Equal({"Trance FM"}, form.lstRadioDance.Items.Cast(Of String)())
        Assert.Equal({"Radio Tulp"}, form.lstRadioNederlands.Items.Cast(Of String)())
        Assert.Equal({"Kanaal Een"}, form.lstTValgemeen.Items.Cast(Of String)())
        Assert.Equal({"Kinder TV"}, form.lstTVkids.Items.Cast(Of String)())
        ' The stations under a genre that the code does not list are in none.
        Assert.Equal({"Hitzender 101", "Jazz Cafe", "Kanaal Een", "Kinder TV", "Nieuws 24", "Radio Tulp",
                      "Radio Zonnestraal", "Trance FM"}, Listed(form))
        ' Load starts each log with its header line, and every pick is appended below it, where
        ' LastEntry reads it.
        Assert.Equal("AUDIOLOG #", File.ReadAllLines("log_audio.txt")(0))
        Assert.Equal("VIDEOLOG #", File.ReadAllLines("log_video.txt")(0))
    End Sub

    <Fact>
    Public Sub FirstLoadInAFolderWritesAndUploadsSystemInfoOnce()
        ' ClearFtp returns the folder's full path, and emptying it first lets Single below find
        ' only this run's upload.
        Dim uploads As String = ClearFtp("systeminfo")
        ' A locale whose dates have slashes and colons, which a remote name cannot carry.
        WithCulture("en-US", Sub() ShowStreamer())

        ' Each entry takes three lines, label first, so the labels sit at indexes 0, 3, 6 up to 18
        ' and each value follows its label.
        Dim lines As String() = File.ReadAllLines("systeminfo.txt")
        Assert.Equal({"STREAMERVERSION", "COMPUTER", "MODEL", "OSNAME", "OSVERSION", "SYSTEMTYEP", "MEMORY"},
                     lines.Where(Function(line, i) i Mod 3 = 0))
        Assert.Equal("1.1.0.0", lines(1))
        ' Index 19 follows MEMORY at 6 × 3 = 18, and it must parse as a positive byte count.
        Assert.True(CULng(lines(19)) > 0UL)
        Dim uploaded As String = Directory.GetFiles(uploads).Single()
        Assert.Equal(File.ReadAllText("systeminfo.txt"), File.ReadAllText(uploaded))
        ' The upload is named by a stamp followed by " systeminfo.txt"; the stamp has to parse
        ' with dots as time separators, so en-US slashes and colons must not appear in it.
        Dim stamp As Date = Date.ParseExact(Path.GetFileName(uploaded).Replace(" systeminfo.txt", ""), "dd-MM-yyyy HH.mm.ss", Nothing)
        ' Requiring the stamp to fall within the last minute ties it to the local time of this
        ' run.
        Assert.InRange(stamp, Date.Now.AddMinutes(-1), Date.Now)

        ' A folder that has the file already uploads nothing.
        ClearFtp("systeminfo")
        ' A new subfolder that already holds systeminfo.txt stands for a folder in which the
        ' program has run before.
        Directory.SetCurrentDirectory(Directory.CreateDirectory("again").FullName)
        File.WriteAllText("systeminfo.txt", "eerder")
        ShowStreamer()
        ' Both an empty upload folder and the unchanged text are checked, so an existing file must
        ' prevent the rewrite as well as the upload.
        Assert.Empty(Directory.GetFiles(uploads))
        Assert.Equal("eerder", File.ReadAllText("systeminfo.txt"))
    End Sub

    <Fact>
    Public Sub PickingARadioStationPlaysAndLogsIt()
        Dim form As Streamer.streamer = ShowStreamer()
        ' Setting SelectedIndex raises the list's selection change, and that handler does the
        ' playing and logging.
        form.lstRadioPop.SelectedIndex = form.lstRadioPop.Items.IndexOf("Radio Zonnestraal")

        Assert.Equal("Je luistert nu naar Radio Zonnestraal", form.lblPlaynow.Text)
        Assert.True(form.panelAudio.Visible)
        Assert.Equal("http://www.stationlist.example/streams/zonnestraal.mp3", form.player.URL)
        Assert.Equal(WMPPlayState.wmppsPlaying, form.player.playState)
        ' Each entry is the time, " # " and the station name; the pattern accepts one or two
        ' digits for the day, month and hour.
        Assert.Matches("^\d{1,2}-\d{1,2}-\d{4} \d{1,2}:\d\d:\d\d # Radio Zonnestraal$", LastEntry("log_audio.txt"))
        ' Radio runs the status timer that never shows the fullscreen button.
        Assert.True(form.tmrPlayerStatus2.Enabled)
        Assert.False(form.tmrPlayerStatus.Enabled)
        ' A tick of tmrPlayerStatus2 during playback leaves the button hidden, whereas the TV test
        ' shows it after a tick of tmrPlayerStatus.
        Raise(form, "tmrPlayerStatus2_Tick")
        Assert.False(form.btnFullscreen.Visible)

        ' A name that no station has is logged all the same and plays nothing new.
        form.lstRadioPop.Items.Add("Radio Onbekend")
        ' Stopping first means that a stopped state after the pick shows no new playback began.
        form.btnStop.PerformClick()
        form.lstRadioPop.SelectedIndex = form.lstRadioPop.Items.IndexOf("Radio Onbekend")
        Assert.Equal(WMPPlayState.wmppsStopped, form.player.playState)
        ' The URL keeps the earlier stream, so an unknown name does not replace it.
        Assert.Equal("http://www.stationlist.example/streams/zonnestraal.mp3", form.player.URL)
        Assert.EndsWith(" # Radio Onbekend", LastEntry("log_audio.txt"))
    End Sub

    <Fact>
    Public Sub PickingATvStationPlaysLogsItAndAllowsFullscreenWhilePlaying()
        Dim form As Streamer.streamer = ShowStreamer()
        ' The news list holds one station, Nieuws 24, at index 0.
        form.lstTVnieuws.SelectedIndex = 0

        Assert.Equal("Je kijkt nu naar Nieuws 24", form.lblPlaynow.Text)
        Assert.False(form.panelAudio.Visible)
        Assert.Equal("http://www.stationlist.example/streams/nieuws24.asf", form.player.URL)
        Assert.Equal(WMPPlayState.wmppsPlaying, form.player.playState)
        Assert.Matches("^\d{1,2}-\d{1,2}-\d{4} \d{1,2}:\d\d:\d\d # Nieuws 24$", LastEntry("log_video.txt"))
        ' The header is still the first line, so the entry was appended and did not replace the
        ' file.
        Assert.Equal("VIDEOLOG #", File.ReadAllLines("log_video.txt")(0))

        Assert.False(form.btnFullscreen.Visible)
        ' The fullscreen button is hidden until tmrPlayerStatus ticks while the player is playing.
        Raise(form, "tmrPlayerStatus_Tick")
        Assert.True(form.btnFullscreen.Visible)
        form.btnFullscreen.PerformClick()
        Assert.True(form.player.fullScreen)

        ' After fullscreen is reset and playback stopped, the button must not turn fullscreen on
        ' again, so it works only during playback.
        form.player.fullScreen = False
        form.btnStop.PerformClick()
        form.btnFullscreen.PerformClick()
        Assert.False(form.player.fullScreen)
    End Sub

    <Fact>
    Public Sub PlayAndStopButtonsDriveThePlayer()
        Dim form As Streamer.streamer = ShowStreamer()
        ' The stub player starts in the stopped state, so a new form has played nothing.
        Assert.Equal(WMPPlayState.wmppsStopped, form.player.playState)
        form.lstRadioDance.SelectedIndex = 0
        form.btnStop.PerformClick()
        Assert.Equal(WMPPlayState.wmppsStopped, form.player.playState)
        ' Play after Stop resumes the URL that the pick set; with no URL set, the stub would
        ' report ready instead.
        form.btnPlay.PerformClick()
        Assert.Equal(WMPPlayState.wmppsPlaying, form.player.playState)
    End Sub

    <Fact>
    Public Sub VolumeButtonsMoveByTenAndTheBarShowsWhatThePlayerKept()
        Dim form As Streamer.streamer = ShowStreamer()
        ' The start value is the player's own volume at load, which is 50 in the stub, and the bar
        ' must show the same value.
        Dim start As Integer = form.player.settings.volume
        Assert.Equal(start, form.barVolume.Value)

        form.btnVolumeUp.PerformClick()
        Assert.Equal(start + 10, form.player.settings.volume)
        Assert.Equal(start + 10, form.barVolume.Value)
        form.btnVolumeDown.PerformClick()
        form.btnVolumeDown.PerformClick()
        ' Two steps down from start + 10 give start − 10, which is 40 with the stub.
        Assert.Equal(start - 10, form.barVolume.Value)

        ' Eleven steps of ten from 40 would reach 150, but the player keeps 100, and the bar must
        ' show the kept value instead of its own sum.
        For i As Integer = 1 To 11
            form.btnVolumeUp.PerformClick()
        Next
        Assert.Equal(100, form.player.settings.volume)
        Assert.Equal(100, form.barVolume.Value)
        ' Eleven steps down from 100 would reach −10; the player keeps 0.
        For i As Integer = 1 To 11
            form.btnVolumeDown.PerformClick()
        Next
        Assert.Equal(0, form.player.settings.volume)
        Assert.Equal(0, form.barVolume.Value)
    End Sub

    <Fact>
    Public Sub StatusTimersShowWaitingAndUnreachableTexts()
        Dim form As Streamer.streamer = ShowStreamer()
        ' The stub's private play state is set by reflection, since no public call puts it into
        ' the transitioning or buffering state.
        Dim state As FieldInfo = form.player.GetType().GetField("m_playState", BindingFlags.Instance Or BindingFlags.NonPublic)
        ' Both status timers are checked, and each must produce the same texts.
        For Each tick As String In {"tmrPlayerStatus_Tick", "tmrPlayerStatus2_Tick"}
            ' Play with nothing loaded leaves the player ready.
            form.btnPlay.PerformClick()
            Raise(form, tick)
            ' A player left ready with nothing loaded counts as an unreachable station.
            Assert.Equal("Station momenteel niet bereikbaar.", form.lblPlaynow.Text)
            For Each waiting As WMPPlayState In {WMPPlayState.wmppsTransitioning, WMPPlayState.wmppsBuffering}
                state.SetValue(form.player, waiting)
                ' The label is cleared first, so the waiting text can only have come from this
                ' tick.
                form.lblPlaynow.Text = ""
                Raise(form, tick)
                Assert.Equal("Een ogenblik geduld a.u.b.", form.lblPlaynow.Text)
            Next
        Next
    End Sub

    <Fact>
    Public Sub SpotShowsTheServedMessageAndItsLinkOpensThroughTheRedirectPage()
        Dim form As Streamer.streamer = ShowStreamer()
        ' The spot tick is called directly, since the test can reach it without Raise.
        form.tmrSpot_Tick(Nothing, EventArgs.Empty)
        Assert.Equal("Luister ook naar Radio Tulp", form.lblPlaynow.Text)
        Assert.Equal("http://www.stationlist.example/tulp?bron=spot", form.lblPlaynowLink.Text)

        Dim shell As New StringWriter
        Dim out As TextWriter = Console.Out
        ' The stub shell writes each command it runs to standard output, so capturing Console.Out
        ' records the URL that the click opened.
        Console.SetOut(shell)
        Try
            Raise(form, "lblPlaynow_Click")
        Finally
            Console.SetOut(out)
        End Try
        ' The link is URL-encoded into out.php's link parameter, with ':' as %3A, '/' as %2F, '?'
        ' as %3F and '=' as %3D.
        Assert.Equal("http://www.stationlist.example/streamer/out.php?link=http%3A%2F%2Fwww.stationlist.example%2Ftulp%3Fbron%3Dspot",
                     shell.ToString().Trim())
    End Sub

    <Fact>
    Public Sub CloseButtonUploadsBothLogsAndDeletesThemAndTheEndHidesTheTrayIcon()
        ' The main window as the program makes it, which the application's Shutdown reaches.
        Dim form As Streamer.streamer = ShowStreamer(Streamer.My.MyProject.Forms.streamer)
        ' One radio pick and one TV pick give each log an entry below its header.
        form.lstRadioPop.SelectedIndex = 0
        form.lstTVkids.SelectedIndex = 0
        ' Both logs are read before the close, because a successful close deletes them.
        Dim audio As String = File.ReadAllText("log_audio.txt")
        Dim video As String = File.ReadAllText("log_video.txt")
        Dim stats As String = ClearFtp("stats")
        ' On .NET the button's Application.Exit raises Closing with its reason; the window lets it through.
        Dim exitCall As New FormClosingEventArgs(CloseReason.ApplicationExitCall, False)
        ' The protected OnClosing is called by reflection, and that runs the form's Closing
        ' handling with the given reason.
        GetType(Form).GetMethod("OnClosing", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, New Object() {exitCall})
        Assert.False(exitCall.Cancel)

        ' en-US puts slashes and colons into dates, so the upload names must still come out as
        ' valid remote names.
        WithCulture("en-US", Sub() form.btnClose.PerformClick())

        Assert.False(File.Exists("log_audio.txt"))
        Assert.False(File.Exists("log_video.txt"))
        Dim uploaded As String() = Directory.GetFiles(stats)
        ' Each upload is found by the end of its name, so the stamp in front of it need not be
        ' known.
        Assert.Equal(audio, File.ReadAllText(uploaded.Single(Function(f) f.EndsWith(" audio_log.txt"))))
        Assert.Equal(video, File.ReadAllText(uploaded.Single(Function(f) f.EndsWith(" video_log.txt"))))

        ' The program's end raises Shutdown, as My.Application's run does once its forms are gone.
        GetType(ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Streamer.My.MyProject.Application, Nothing)
        ' The icon is hidden because Shutdown reaches this form, which is the My.Forms instance.
        Assert.False(form.notifyicon.Visible)
    End Sub

    <Fact>
    Public Sub CloseButtonKeepsTheLogsWhenAnUploadFails()
        Dim form As Streamer.streamer = ShowStreamer()
        Dim stats As String = ClearFtp("stats")
        ' Renaming the stats folder makes the FTP upload fail, and the Finally puts it back for
        ' the other tests.
        Directory.Move(stats, stats & ".weg")
        Try
            form.btnClose.PerformClick()
        Finally
            Directory.Move(stats & ".weg", stats)
        End Try
        ' Both logs remain after the failed upload, so no log is deleted.
        Assert.True(File.Exists("log_audio.txt"))
        Assert.True(File.Exists("log_video.txt"))
    End Sub

    <Fact>
    Public Sub ClosingTheWindowSendsItToTheTrayAndTheIconRestoresIt()
        Dim form As Streamer.streamer = ShowStreamer()
        form.lstRadioPop.SelectedIndex = form.lstRadioPop.Items.IndexOf("Hitzender 101")
        Dim pick As String = LastEntry("log_audio.txt")
        ' The last entry and the station list are saved before closing, so the state after the
        ' restore can be compared with them.
        Dim stations As String() = Listed(form)
        ' Close does not end the form: it stays undisposed and visible, shows the tray icon and
        ' leaves the taskbar.
        form.Close()
        ' Mono reads the window state back from the X window, which ShowInTaskbar has just made
        ' anew, so whether the window minimized is not asked here.
        Assert.False(form.IsDisposed)
        Assert.True(form.Visible)
        Assert.True(form.notifyicon.Visible)
        Assert.False(form.ShowInTaskbar)

        ' A click on the tray icon brings the window back to Normal and into the taskbar, and
        ' hides the icon again.
        Raise(form, "NotifyIcon_Click")
        Assert.Equal(FormWindowState.Normal, form.WindowState)
        Assert.False(form.notifyicon.Visible)
        Assert.True(form.ShowInTaskbar)

        ' The window comes back as it was: the pick is still logged and the lists are unchanged.
        Assert.Equal(pick, LastEntry("log_audio.txt"))
        Assert.Equal(stations, Listed(form))
        ' A new pick after the restore still plays and appends its entry, and the earlier entry
        ' remains in the log.
        form.lstRadioDance.SelectedIndex = 0
        Assert.Equal("http://www.stationlist.example/streams/trancefm.mp3", form.player.URL)
        Assert.EndsWith(" # Trance FM", LastEntry("log_audio.txt"))
        Assert.Contains(pick, File.ReadAllLines("log_audio.txt"))
    End Sub

    <Fact>
    Public Sub ToolbarSwitchesTabSetsAndOpensChatboxAndInfo()
        Dim form As Streamer.streamer = ShowStreamer()
        ' Each tab-set button shows its own set and hides the other one.
        form.toolbarTV.PerformClick()
        Assert.True(form.tabsTV.Visible)
        Assert.False(form.tabsRadio.Visible)
        form.toolbarRadio.PerformClick()
        Assert.True(form.tabsRadio.Visible)
        Assert.False(form.tabsTV.Visible)

        ' Chatbox and info open as default instances, which the Finally disposes so that later
        ' tests get new ones.
        form.toolbarChatbox.PerformClick()
        form.toolbarInfo.PerformClick()
        Try
            Assert.True(Streamer.My.MyProject.Forms.chatbox.Visible)
            Assert.True(Streamer.My.MyProject.Forms.info.Visible)
            Assert.Equal("VALDEBEX Streamer 1.1", Streamer.My.MyProject.Forms.info.lblInfo.Text)
        Finally
            Streamer.My.MyProject.Forms.chatbox.Dispose()
            Streamer.My.MyProject.Forms.info.Dispose()
        End Try
    End Sub

End Class
