Imports System.Net

''' <summary>
''' Each test runs in its own scratch folder, so log files from another test cannot satisfy the
''' checks.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub SplashShowsMainWindowWhenTheServerAnswers()
        ' The project's default splash is used so that, after the tick, the default streamer
        ' instance checked below is the one that was shown.
        Dim splash As Streamer.splashscreen = Streamer.My.MyProject.Forms.splashscreen
        Try
            splash.Show()
            Raise(splash, "tmrSplash_Tick")
            Assert.True(Streamer.My.MyProject.Forms.streamer.Visible)
            Assert.False(splash.Visible)
            Assert.False(splash.tmrSplash.Enabled)
            ' The main form's load writes this log, as the streamer tests also check, so its
            ' presence shows that the load ran.
            Assert.True(File.Exists("log_audio.txt"))
        Finally
            ' Disposing the default instances lets the next access through My.Forms build fresh
            ' ones for later tests.
            Streamer.My.MyProject.Forms.streamer.Dispose()
            splash.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SplashShowsErrorAndClosesLaterWhenNoServerAnswers()
        ' The process-wide default proxy is saved so that the Finally can restore it for the other
        ' tests.
        Dim proxy As IWebProxy = WebRequest.DefaultWebProxy
        ' Nothing listens on the discard port, so the connection check fails.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:9")
        Dim splash As New Streamer.splashscreen
        Try
            splash.Show()
            Raise(splash, "tmrSplash_Tick")
            Assert.True(splash.lblError.Visible)
            Assert.StartsWith("Geen internetverbinding gevonden of kon de server niet bereiken.", splash.lblError.Text)
            Assert.False(splash.tmrSplash.Enabled)
            ' With tmrSplash off and tmrClose on, the splash closes on a later tick instead of
            ' opening the main window.
            Assert.True(splash.tmrClose.Enabled)
        Finally
            WebRequest.DefaultWebProxy = proxy
            splash.Dispose()
        End Try
    End Sub

End Class
