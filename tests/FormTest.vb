Imports System.Reflection

''' <summary>
''' Runs each test in a scratch working folder of its own, since the program writes its
''' catalogues and logs into the current folder, and disposes the forms that the test showed.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    ''' <summary>What the stand-in FTP server has received, as stubs/serve lays it out.</summary>
    Protected Shared ReadOnly FtpRoot As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(FormTest).Assembly.Location), "../../../../stubs/ftp/httpdocs"))

    Private ReadOnly shown As New List(Of Streamer.streamer)

    Protected Sub New()
        Dim scratch As String = Path.Combine(Path.GetTempPath(), "streamer-" & Path.GetRandomFileName())
        Directory.CreateDirectory(scratch)
        Directory.SetCurrentDirectory(scratch)
    End Sub

    ''' <summary>The main form, new unless given, shown so that its load runs.</summary>
    Protected Function ShowStreamer(Optional ByVal form As Streamer.streamer = Nothing) As Streamer.streamer
        If form Is Nothing Then form = New Streamer.streamer
        shown.Add(form)
        form.Show()
        Return form
    End Function

    ''' <summary>Calls an event handler that only its control reaches.</summary>
    Protected Shared Sub Raise(ByVal target As Object, ByVal handler As String)
        target.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {Nothing, EventArgs.Empty})
    End Sub

    ''' <summary>Every station in the form's genre lists, by name.</summary>
    Protected Shared Function Listed(ByVal form As Streamer.streamer) As String()
        Return (From tabs In {form.tabsRadio, form.tabsTV}, page In tabs.TabPages.Cast(Of TabPage)(),
                list In page.Controls.OfType(Of ListBox)(), station In list.Items.Cast(Of String)()
                Select station Order By station).ToArray()
    End Function

    Protected Shared Function LastEntry(ByVal log As String) As String
        Return File.ReadAllLines(log).Last(Function(line) line <> "")
    End Function

    ''' <summary>Runs a step under another locale, as on a machine set to it.</summary>
    Protected Shared Sub WithCulture(ByVal name As String, ByVal action As Action)
        Dim culture As CultureInfo = CultureInfo.CurrentCulture
        CultureInfo.CurrentCulture = New CultureInfo(name)
        Try
            action()
        Finally
            CultureInfo.CurrentCulture = culture
        End Try
    End Sub

    ''' <summary>Empties a folder of the FTP server, so that what a test uploads stands alone.</summary>
    Protected Shared Function ClearFtp(ByVal folder As String) As String
        Dim dir As String = Path.Combine(FtpRoot, folder)
        For Each f As String In Directory.GetFiles(dir)
            File.Delete(f)
        Next
        Return dir
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Streamer.streamer In shown
            ' Mono's NotifyIcon does not join the container that it is given, so the form's
            ' Dispose leaves it, and a tray icon left shown breaks the runner's exit.
            form.notifyicon.Dispose()
            form.Dispose()
        Next
    End Sub
End Class
