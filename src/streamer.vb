' Runs a radio and TV streaming window around an embedded Windows Media Player control, driven by
' two station lists fetched at startup. On load the form downloads audio_list.xml and
' video_list.xml into the working directory and fills one list box per genre from them. It may
' also write and upload a one-time system info file. Picking a station later re-reads the same
' local list to find that station's stream attribute, starts playback and appends a line to the
' matching local log. Timers poll the player state and a remote spot text, and all of them share
' lblPlaynow, so whichever writes last is what shows. Closing the window hides it to the tray; the
' close button uploads both logs over FTP, deletes them and exits.
Imports System.Xml
Imports System.IO
Imports System.ComponentModel
Imports System.Net.Sockets
Imports System.Net
Imports Streamer.Utilities.FTP


Public Class streamer

    ''' <summary>
    ''' Windows API call used by tmr1_Tick; passing -1 for both sizes asks the system to trim the
    ''' process working set.
    ''' </summary>
    Private Declare Function SetProcessWorkingSetSize Lib "kernel32.dll" (ByVal process As IntPtr, ByVal minimumWorkingSetSize As Integer, ByVal maximumWorkingSetSize As Integer) As Integer

    ''' <summary>
    ''' Startup sequence: fetch and parse both station lists, report system info once, then make
    ''' sure both log files exist. The log files are created after and outside the Try, so they
    ''' exist even when every network step fails, which logAudio and logVideo depend on.
    ''' </summary>
    Private Sub VALDEBEXPlayer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono raises Load again each time the window is made anew, as ShowInTaskbar does; run it once.
        Static loaded As Boolean
        If loaded Then Exit Sub
        loaded = True
        ' Starts the volume bar at the player's current volume so the bar and the +/-10 buttons
        ' agree from the first click.
        Me.barVolume.Value = player.settings.volume

        'private variables

        Dim reader As XmlTextReader
        Dim reader2 As XmlTextReader
        ' station and genre are shared by both parsing loops; genre is not reset between them, so
        ' the video pass starts with the last audio genre until it reads its first genre element.
        Dim station As String = ""
        Dim genre As String = ""

        Me.player.stretchToFit = True
        Me.player.windowlessVideo = True
        Me.player.network.bufferingTime = 60
        Me.player.Ctlcontrols.stop()

        'Download xml
        Try
            Dim download As New System.Net.WebClient
            ' Both lists overwrite any earlier copies in the working directory, and the play
            ' routines read these same local files, so the list boxes and the stream lookup come
            ' from one download. If either download throws, the Catch skips everything else in
            ' this Try and the list boxes stay empty.
            download.DownloadFile("http://www.stationlist.example/streamer/audio_list.xml", "audio_list.xml")
            download.DownloadFile("http://www.stationlist.example/streamer/video_list.xml", "video_list.xml")

            'Create readers
            reader = New XmlTextReader("audio_list.xml")
            ' With no resolver, external DTDs or entities named in the downloaded file are not
            ' fetched.
            reader.XmlResolver = Nothing

            ' Read visits every node, end tags included; end tags carry no attributes, so only
            ' start tags get past the HasAttributes checks.
            While reader.Read()
                If reader.Name = "genre" Then
                    If reader.HasAttributes = True Then
                        ' genre takes each attribute's value in turn, so the last attribute of a
                        ' genre element wins whatever its name; for example, a genre element whose
                        ' only attribute has the value pop sets genre to pop.
                        While reader.MoveToNextAttribute()
                            genre = reader.Value
                        End While
                    End If
                End If
                If reader.Name = "station" Then
                    If reader.HasAttributes = True Then
                        While reader.MoveToNextAttribute()
                            ' Only the name attribute adds an entry. A station is filed under the
                            ' most recent genre before it, and a genre value with no matching
                            ' list, such as blues, drops its stations without notice.
                            If reader.Name = "name" Then
                                station = reader.Value
                                If genre = "pop" Then
                                    Me.lstRadioPop.Items.Add(station)
                                End If
                                If genre = "dance" Then
                                    Me.lstRadioDance.Items.Add(station)
                                End If
                                If genre = "actueel" Then
                                    Me.lstRadioActueel.Items.Add(station)
                                End If
                                If genre = "jazz" Then
                                    Me.lstRadioJazz.Items.Add(station)
                                End If
                                If genre = "klasiek" Then
                                    Me.lstRadioKlasiek.Items.Add(station)
                                End If
                                If genre = "rb" Then
                                    Me.lstRadioRB.Items.Add(station)
                                End If
                                If genre = "rock" Then
                                    Me.lstRadioRock.Items.Add(station)
                                End If
                                If genre = "hardcore" Then
                                    Me.lstRadioHardcore.Items.Add(station)
                                End If
                                If genre = "nederlands" Then
                                    Me.lstRadioNederlands.Items.Add(station)
                                End If

                            End If
                        End While
                    End If
                End If
            End While
            reader.Close()

            'Create readers
            reader2 = New XmlTextReader("video_list.xml")
            reader2.XmlResolver = Nothing

            ' Same scan as the audio pass, routed to the TV list boxes by the video genre names.
            While reader2.Read()
                If reader2.Name = "genre" Then
                    If reader2.HasAttributes = True Then
                        While reader2.MoveToNextAttribute()
                            genre = reader2.Value
                        End While
                    End If
                End If
                If reader2.Name = "station" Then
                    If reader2.HasAttributes = True Then
                        While reader2.MoveToNextAttribute()
                            If reader2.Name = "name" Then
                                station = reader2.Value
                                If genre = "algemeen" Then
                                    Me.lstTValgemeen.Items.Add(station)
                                End If
                                If genre = "muziek" Then
                                    Me.lstTVmuziek.Items.Add(station)
                                End If
                                If genre = "nieuws" Then
                                    Me.lstTVnieuws.Items.Add(station)
                                End If
                                If genre = "reality" Then
                                    Me.lstTVreality.Items.Add(station)
                                End If
                                If genre = "entertainment" Then
                                    Me.lstTVentertainment.Items.Add(station)
                                End If
                                If genre = "sport" Then
                                    Me.lstTVsport.Items.Add(station)
                                End If
                                If genre = "film" Then
                                    Me.lstTVfilm.Items.Add(station)
                                End If
                                If genre = "kids" Then
                                    Me.lstTVkids.Items.Add(station)
                                End If
                            End If
                        End While
                    End If
                End If
            End While
            reader2.Close()

            'system info
            Dim filePath_info As String = "systeminfo.txt"
            Dim f As New FileInfo(filePath_info)

            ' The system info is built and uploaded only when systeminfo.txt is absent. The file
            ' is written before the upload, so once it exists, later starts skip this block even
            ' if that upload threw.
            If Not f.Exists Then
                ' Create a new file     
                Dim sw As StreamWriter = File.CreateText("systeminfo.txt")

                'Get pc information
                Dim getInfo As New clsWMI

                ' Layout is a header line, then its value, with a lone # line between pairs:
                ' MODEL, then the model string, then #.
                sw.WriteLine("STREAMERVERSION")
                sw.WriteLine("1.1.0.0")
                sw.WriteLine("#")
                sw.WriteLine("COMPUTER")
                sw.WriteLine(getInfo.Manufacturer)
                sw.WriteLine("#")
                sw.WriteLine("MODEL")
                sw.WriteLine(getInfo.Model)
                sw.WriteLine("#")
                sw.WriteLine("OSNAME")
                sw.WriteLine(getInfo.OsName)
                sw.WriteLine("#")
                sw.WriteLine("OSVERSION")
                sw.WriteLine(getInfo.OSVersion)
                sw.WriteLine("#")
                sw.WriteLine("SYSTEMTYEP")
                sw.WriteLine(getInfo.SystemType)
                sw.WriteLine("#")
                sw.WriteLine("MEMORY")
                sw.WriteLine(getInfo.TotalPhysicalMemory)

                ' Closed before the upload so the buffered text is flushed to disk when the file
                ' is sent.
                sw.Close()

                'Upload systeminfo to stats folder
                Dim ftp As New FTPclient("ftp.stationlist.example", ConfigurationManager.AppSettings("FtpUser"), ConfigurationManager.AppSettings("FtpPassword"))
                Dim filePath As String = ""
                ' The remote name has a fixed date format without slashes or colons, whatever the
                ' machine's locale.
                filePath = Date.Now.ToString("dd-MM-yyyy HH.mm.ss", Globalization.CultureInfo.InvariantCulture) & " systeminfo.txt"
                ' The name ends in local time to the second, such as 14.05.09 for 2:05:09 pm, so
                ' two uploads within one second would get the same remote name.
                ftp.Upload("systeminfo.txt", "httpdocs/systeminfo/" & filePath)

            End If


        Catch exc As Exception

        End Try

        'Create audiolog
        If Not File.Exists("log_audio.txt") Then
            ' Each log starts with a single header line; an existing log from an earlier run is
            ' kept as is and appended to.
            Dim swAudio As StreamWriter = File.CreateText("log_audio.txt")
            swAudio.WriteLine("AUDIOLOG #")
            swAudio.Close()
        End If

        'Create videolog
        If Not File.Exists("log_video.txt") Then
            Dim swVideo As StreamWriter = File.CreateText("log_video.txt")
            swVideo.WriteLine("VIDEOLOG #")
            swVideo.Close()
        End If

    End Sub

    ''' <summary>
    ''' Appends one line to log_audio.txt by reading the whole file, then rewriting it with the old
    ''' text plus the new line. The file must already exist (Load creates it), or the StreamReader
    ''' throws and nothing here catches it. The line is the current time in the machine's culture
    ''' format, then " # ", then strLogging; the function returns Nothing.
    ''' </summary>
    Private Function logAudio(ByVal strLogging) As Object

        Dim listening As String = ""

        'Open the File for reading
        Dim sr As StreamReader = New StreamReader("log_audio.txt")

        ' The reader is closed before the writer opens the same path, because the writer truncates
        ' the file on open.
        listening = sr.ReadToEnd()
        sr.Close()

        'Open the File for logging
        Dim sw2 As StreamWriter = New StreamWriter("log_audio.txt")

        'Write intial audio log
        sw2.Write(listening)
        sw2.WriteLine(Date.Now & " # " & strLogging)
        sw2.Close()

    End Function

    ''' <summary>
    ''' Same read-then-rewrite append as logAudio, on log_video.txt, with the same need for the file
    ''' to exist.
    ''' </summary>
    Private Function logVideo(ByVal strLogging) As Object

        Dim listening As String = ""

        'Open the File for reading
        Dim sr As StreamReader = New StreamReader("log_video.txt")

        listening = sr.ReadToEnd()
        sr.Close()

        'Open the File for logging
        Dim sw2 As StreamWriter = New StreamWriter("log_video.txt")

        'Write video log
        sw2.Write(listening)
        sw2.WriteLine(Date.Now & " # " & strLogging)
        sw2.Close()

    End Function


    ''' <summary>
    ''' Looks up stationName in the local audio_list.xml and plays its stream attribute. It switches
    ''' the UI to audio mode first: the audio panel is shown, fullscreen is hidden, and
    ''' tmrPlayerStatus2 replaces tmrPlayerStatus, so the fullscreen button is not revealed for
    ''' radio.
    ''' </summary>
    Private Function playAudioStream(ByVal stationName) As Object

        ' validated is 1 while the attributes being walked belong to a station whose name equals
        ' stationName; each name attribute sets it afresh.
        Dim validated As Integer = 0
        Dim reader As XmlTextReader

        'Select station

        Me.lblPlaynow.Text = "Je luistert nu naar " & stationName
        Me.panelAudio.Visible = True
        Me.btnFullscreen.Visible = False
        Me.tmrPlayerStatus.Enabled = False
        Me.tmrPlayerStatus2.Enabled = True

        'Create readers
        reader = New XmlTextReader("audio_list.xml")
        reader.XmlResolver = Nothing

        While reader.Read()
            If reader.Name = "station" Then
                If reader.HasAttributes = True Then
                    ' Attributes are walked in document order, so a station's stream attribute
                    ' must come after its name to be played. If several stations share the name,
                    ' each stream is set and started in turn and the last one wins.
                    While reader.MoveToNextAttribute()
                        If reader.Name = "name" Then
                            If reader.Value = stationName Then
                                stationName = reader.Value
                                validated = 1
                            Else
                                validated = 0
                            End If
                        End If
                        If validated = 1 Then
                            If reader.Name = "stream" Then
                                Me.player.URL = reader.Value
                                Me.player.Ctlcontrols.play()
                            End If
                        End If
                    End While
                End If
            End If
        End While
        reader.Close()

        ' Logged whether or not any station matched, since this call does not look at validated.
        logAudio(stationName)

    End Function

    ''' <summary>
    ''' Video counterpart of playAudioStream: same lookup in video_list.xml, but the audio panel is
    ''' hidden and tmrPlayerStatus runs, which shows the fullscreen button once playback starts.
    ''' </summary>
    Private Function playVideoStream(ByVal stationName) As Object

        Me.lblPlaynow.Text = "Je kijkt nu naar " & stationName
        Me.panelAudio.Visible = False
        Me.tmrPlayerStatus.Enabled = True
        Me.btnFullscreen.Visible = False
        Me.tmrPlayerStatus2.Enabled = False

        Dim validated As Integer = 0
        Dim reader As XmlTextReader

        'Create readers
        reader = New XmlTextReader("video_list.xml")
        reader.XmlResolver = Nothing

        While reader.Read()
            If reader.Name = "station" Then
                If reader.HasAttributes = True Then
                    While reader.MoveToNextAttribute()
                        If reader.Name = "name" Then
                            If reader.Value = stationName Then
                                stationName = reader.Value
                                validated = 1
                            Else
                                validated = 0
                            End If
                        End If
                        If validated = 1 Then
                            If reader.Name = "stream" Then
                                Me.player.URL = reader.Value
                                Me.player.Ctlcontrols.play()
                            End If
                        End If
                    End While
                End If
            End If
        End While
        reader.Close()

        logVideo(stationName)


    End Function

    ''' <summary>
    ''' Each selection handler forwards the chosen item: TV lists go to playVideoStream, radio lists
    ''' to playAudioStream.
    ''' </summary>
    Private Sub lstTValgemeen_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTValgemeen.SelectedIndexChanged
        playVideoStream(lstTValgemeen.SelectedItem)
    End Sub

    Private Sub lstTVmuziek_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTVmuziek.SelectedIndexChanged
        playVideoStream(lstTVmuziek.SelectedItem)
    End Sub

    Private Sub lstTVnieuws_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTVnieuws.SelectedIndexChanged
        playVideoStream(lstTVnieuws.SelectedItem)
    End Sub

    Private Sub lstTVsport_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTVsport.SelectedIndexChanged
        playVideoStream(lstTVsport.SelectedItem)
    End Sub

    Private Sub lstTVfilm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTVfilm.SelectedIndexChanged
        playVideoStream(lstTVfilm.SelectedItem)
    End Sub

    Private Sub lstTVreality_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTVreality.SelectedIndexChanged
        playVideoStream(lstTVreality.SelectedItem)
    End Sub
    Private Sub lstTVentertainment_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTVentertainment.SelectedIndexChanged
        playVideoStream(lstTVentertainment.SelectedItem)
    End Sub

    Private Sub lstRadioPop_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        playAudioStream(lstRadioPop.SelectedItem)
    End Sub

    Private Sub lstRadioDance_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRadioDance.SelectedIndexChanged
        playAudioStream(lstRadioDance.SelectedItem)
    End Sub

    Private Sub lstRadioActueel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRadioActueel.SelectedIndexChanged
        playAudioStream(lstRadioActueel.SelectedItem)
    End Sub

    Private Sub lstRadioJazz_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRadioJazz.SelectedIndexChanged
        playAudioStream(lstRadioJazz.SelectedItem)
    End Sub

    Private Sub lstRadioKlasiek_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRadioKlasiek.SelectedIndexChanged
        playAudioStream(lstRadioKlasiek.SelectedItem)
    End Sub

    Private Sub lstRadioRB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRadioRB.SelectedIndexChanged
        playAudioStream(lstRadioRB.SelectedItem)
    End Sub

    Private Sub lstRadioRock_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRadioRock.SelectedIndexChanged
        playAudioStream(lstRadioRock.SelectedItem)
    End Sub

    Private Sub lstRadioHardcore_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRadioHardcore.SelectedIndexChanged
        playAudioStream(lstRadioHardcore.SelectedItem)
    End Sub

    Private Sub lstRadioNederlands_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRadioNederlands.SelectedIndexChanged
        playAudioStream(lstRadioNederlands.SelectedItem)
    End Sub

    Private Sub lstTVkids_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTVkids.SelectedIndexChanged
        playVideoStream(lstTVkids.SelectedItem)
    End Sub

    Private Sub lstRadioPop_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRadioPop.SelectedIndexChanged
        playAudioStream(lstRadioPop.SelectedItem)
    End Sub

    ''' <summary>
    ''' Play and Stop act on the player's current URL and leave the timers and labels as they are.
    ''' </summary>
    Private Sub btnPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlay.Click
        player.Ctlcontrols.play()
    End Sub

    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        player.Ctlcontrols.stop()
    End Sub

    ''' <summary>
    ''' Fullscreen is entered only while the player reports Playing; in any other state the click
    ''' does nothing.
    ''' </summary>
    Private Sub btnFullscreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFullscreen.Click
        If player.playState = WMPLib.WMPPlayState.wmppsPlaying Then
            player.fullScreen = True
        End If
    End Sub

    ''' <summary>
    ''' Uploads both logs under time-stamped names, deletes the local copies, then exits. Any
    ''' failure jumps to the empty Catch, so the deletes run only after both uploads succeed;
    ''' otherwise the logs stay on disk and the next run keeps appending to them. Application.Exit
    ''' runs either way.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        'Save logs

        Try

            Dim ftp As New FTPclient("ftp.stationlist.example", ConfigurationManager.AppSettings("FtpUser"), ConfigurationManager.AppSettings("FtpPassword"))

            Dim logName As String = ""
            'upload audio log
            logName = Date.Now.ToString("dd-MM-yyyy HH.mm.ss", Globalization.CultureInfo.InvariantCulture) & " audio_log.txt"
            ftp.Upload("log_audio.txt", "httpdocs/stats/" & logName)

            'upload video log
            logName = Date.Now.ToString("dd-MM-yyyy HH.mm.ss", Globalization.CultureInfo.InvariantCulture) & " video_log.txt"
            ftp.Upload("log_video.txt", "httpdocs/stats/" & logName)

            'remove files
            File.Delete("log_video.txt")
            File.Delete("log_audio.txt")
        Catch exc As Exception

        End Try

        Application.Exit()

    End Sub

    ''' <summary>
    ''' Steps the volume by 10, then copies the player's own reported value into the bar, so the bar
    ''' shows what the player accepted rather than the computed number.
    ''' </summary>
    Private Sub btnVolumeDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVolumeDown.Click
        player.settings.volume = player.settings.volume - 10
        barVolume.Value = player.settings.volume
    End Sub

    Private Sub btnVolumeUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVolumeUp.Click
        player.settings.volume = player.settings.volume + 10
        barVolume.Value = player.settings.volume
    End Sub

    ''' <summary>
    ''' Fetches a short text in the form label#link. The part before the first # replaces
    ''' lblPlaynow's text and the part after it goes to lblPlaynowLink, which lblPlaynow_Click
    ''' opens. For example, Tip#abc gives the label Tip and the link abc.
    ''' </summary>
    Sub tmrSpot_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSpot.Tick

        Try

            'Download spot

            Dim download As New System.Net.WebClient
            download.DownloadFile("http://www.stationlist.example/streamer/spot.php", "spot.txt")

            'create reader
            Dim sr As StreamReader = New StreamReader("spot.txt")

            Dim spot
            Dim spotinfo As String()

            spot = sr.ReadToEnd

            'close reader
            sr.Close()

            spotinfo = spot.Split("#")

            Me.lblPlaynow.Text = spotinfo(0)
            ' With no # in the text, index 1 throws and the Catch swallows it after lblPlaynow has
            ' already changed, so the link label keeps its old value.
            Me.lblPlaynowLink.Text = spotinfo(1)

        Catch exc As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Any close other than Application.Exit, such as the title-bar button, is cancelled and the
    ''' window goes to the tray instead.
    ''' </summary>
    Private Sub streamer_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' The close button's Application.Exit closes the window with this reason; it is let through.
        If TypeOf e Is FormClosingEventArgs AndAlso CType(e, FormClosingEventArgs).CloseReason = CloseReason.ApplicationExitCall Then Exit Sub
        e.Cancel = True
        notifyicon.Visible = True
        notifyicon.ShowBalloonTip(1000)
        Me.WindowState = FormWindowState.Minimized
        Me.ShowInTaskbar = False
    End Sub

    ''' <summary>
    ''' Restores the window from the tray and hides the icon again, undoing what streamer_Closing
    ''' set.
    ''' </summary>
    Private Sub NotifyIcon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles notifyicon.Click
        Me.WindowState = FormWindowState.Normal
        notifyicon.Visible = False
        Me.ShowInTaskbar = True
    End Sub

    ''' <summary>
    ''' Only one tab set is visible at a time; each toolbar button shows its own and hides the
    ''' other.
    ''' </summary>
    Private Sub toolbarTV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolbarTV.Click
        Me.tabsTV.Visible = True
        Me.tabsRadio.Visible = False
    End Sub

    Private Sub toolbarRadio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolbarRadio.Click
        Me.tabsRadio.Visible = True
        Me.tabsTV.Visible = False
    End Sub

    ''' <summary>
    ''' My.Forms gives the default instance, so repeated clicks show the same form while it stays
    ''' open rather than new ones.
    ''' </summary>
    Private Sub toolbarChatbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolbarChatbox.Click
        My.Forms.chatbox.Show()
    End Sub

    Private Sub toolbarInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolbarInfo.Click
        My.Forms.info.Show()
    End Sub

    ''' <summary>
    ''' On each tick the collection runs on every platform; the working-set trim runs only on
    ''' NT-based Windows.
    ''' </summary>
    Private Sub tmr1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmr1.Tick
        ' GC.Collect forces an immediate garbage collection for all unreferenced objects, of any generation
        GC.Collect()
        ' WaitForPendingFinalizers suspends the current thread until the thread that is processing the queue of finalizers has emptied that queue 
        GC.WaitForPendingFinalizers()
        If Environment.OSVersion.Platform = PlatformID.Win32NT Then
            ' If the platform is NT based, together they partially remove the process from physical memory by 
            ' setting its working set size to its minimum value of -1,-1. After doing so, the working set will grow afresh up to its usual working set size
            SetProcessWorkingSetSize(Diagnostics.Process.GetCurrentProcess().Handle, -1, -1)
        End If

    End Sub

    ''' <summary>
    ''' Opens link in the default handler through the site's redirect page, using the WScript.Shell
    ''' Run method. Appending an empty string turns Nothing into an empty string, because
    ''' Uri.EscapeDataString throws on null. Escaping keeps characters such as &amp; and # inside
    ''' the link parameter. Any failure is swallowed and the function returns Nothing.
    ''' </summary>
    Function openLink(ByVal link)

        Try
            'open browser
            Dim OpenLinkWSH = CreateObject("Wscript.Shell")
            OpenLinkWSH.run("http://www.stationlist.example/streamer/out.php?link=" & Uri.EscapeDataString(link & ""))
            OpenLinkWSH = Nothing
        Catch exc As Exception

        End Try

    End Function


    ''' <summary>
    ''' Opens whatever link tmrSpot last placed in lblPlaynowLink.
    ''' </summary>
    Private Sub lblPlaynow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPlaynow.Click
        openLink(lblPlaynowLink.Text)
    End Sub

    ''' <summary>
    ''' Polls the player in video mode. The transitioning and buffering states show a please-wait
    ''' text, Ready shows a station-unreachable text, and Playing reveals the fullscreen button.
    ''' These texts replace the now-watching text that playVideoStream set.
    ''' </summary>
    Private Sub tmrPlayerStatus_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrPlayerStatus.Tick
        If player.playState = WMPLib.WMPPlayState.wmppsTransitioning Then
            lblPlaynow.Text = "Een ogenblik geduld a.u.b."
        End If

        If player.playState = WMPLib.WMPPlayState.wmppsBuffering Then
            lblPlaynow.Text = "Een ogenblik geduld a.u.b."
        End If

        If player.playState = WMPLib.WMPPlayState.wmppsReady Then
            lblPlaynow.Text = "Station momenteel niet bereikbaar."
        End If

        If player.playState = WMPLib.WMPPlayState.wmppsPlaying Then
            btnFullscreen.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Audio-mode twin of tmrPlayerStatus with the same waiting and unreachable messages, but it
    ''' never shows the fullscreen button.
    ''' </summary>
    Private Sub tmrPlayerStatus2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrPlayerStatus2.Tick
        If player.playState = WMPLib.WMPPlayState.wmppsTransitioning Then
            lblPlaynow.Text = "Een ogenblik geduld a.u.b."
        End If

        If player.playState = WMPLib.WMPPlayState.wmppsBuffering Then
            lblPlaynow.Text = "Een ogenblik geduld a.u.b."
        End If

        If player.playState = WMPLib.WMPPlayState.wmppsReady Then
            lblPlaynow.Text = "Station momenteel niet bereikbaar."
        End If

        If player.playState = WMPLib.WMPPlayState.wmppsPlaying Then
        End If
    End Sub

End Class
