Imports System.IO
Imports System.Net

Namespace Utilities.FTP

    ''' <summary>
    ''' Uploads files to an FTP server with one user's credentials.
    ''' </summary>
    Public Class FTPclient

        Private _hostname As String
        Private _username As String
        Private _password As String

        Public Sub New(ByVal Hostname As String, ByVal Username As String, ByVal Password As String)
            _hostname = Hostname
            _username = Username
            _password = Password
        End Sub

        ''' <summary>
        ''' Stores the local file at the given path on the server, relative to the user's root.
        ''' A failure throws, and nothing is retried.
        ''' </summary>
        Public Sub Upload(ByVal localFilename As String, ByVal targetFilename As String)
            Dim ftp As FtpWebRequest = CType(WebRequest.Create("ftp://" & _hostname & "/" & targetFilename), FtpWebRequest)
            ftp.Method = WebRequestMethods.Ftp.UploadFile
            ftp.Credentials = New NetworkCredential(_username, _password)
            ftp.UseBinary = True

            Dim content As Byte() = File.ReadAllBytes(localFilename)
            ftp.ContentLength = content.Length
            Using rs As Stream = ftp.GetRequestStream()
                rs.Write(content, 0, content.Length)
            End Using
            ftp.GetResponse().Close()
        End Sub

    End Class

End Namespace
