Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Mono's Application.Exit raises the main window's Closing, which shows the tray icon, and
        ''' Mono's NotifyIcon does not join the form's components, so a shown icon is finalized after
        ''' the display has closed and ends the program with an exception. The icon is hidden here,
        ''' and only where the program made the main window.
        ''' </summary>
        Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown
            If My.Forms.m_streamer IsNot Nothing Then
                My.Forms.m_streamer.notifyicon.Visible = False
            End If
        End Sub

    End Class

End Namespace
