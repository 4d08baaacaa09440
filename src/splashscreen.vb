''' <summary>
''' On each tmrSplash tick, the form tests the connection by requesting one fixed URL. On success it
''' shows the streamer form and hides itself. On failure it shows an error and enables tmrClose,
''' whose tick exits the application. Both branches disable tmrSplash, so the check runs once.
''' </summary>
Public Class splashscreen

    Private Sub tmrSplash_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSplash.Tick

        If IsConnectionAvailable() = False Then
            'geen internet verbinding gevonden
            pnlError.Visible = True
            lblError.Visible = True
            lblError.Text = "Geen internetverbinding gevonden of kon de server niet bereiken." & vbCrLf & " VALDEBEX Streamer wordt afgesloten."
            ' tmrSplash is stopped before tmrClose starts, so the error stays on screen for one
            ' tmrClose interval.
            tmrSplash.Enabled = False
            tmrClose.Enabled = True
        Else
            'Verbinding gevonden
            tmrSplash.Enabled = False
            My.Forms.streamer.Show()
            Me.Visible = False

        End If

    End Sub

    Private Function IsConnectionAvailable() As Boolean
        Dim objURI As New System.Uri("http://www.valdebex.example/")
        Dim objWebReq As System.Net.WebRequest
        objWebReq = System.Net.WebRequest.Create(objURI)
        Dim objResp As System.Net.WebResponse
        Try
            ' Any exception here returns False, so an HTTP error status raised as a WebException
            ' counts as no connection too.
            objResp = objWebReq.GetResponse
            objResp.Close()
            objWebReq = Nothing
            Return True
        Catch ex As Exception
            objWebReq = Nothing
            Return False
        End Try
    End Function

    Private Sub tmrClose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrClose.Tick
        ' This runs on the first tmrClose tick after a failed check.
        Application.Exit()
    End Sub

    Private Sub splashscreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
