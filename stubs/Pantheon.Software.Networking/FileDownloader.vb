' Stand-in for the Pantheon.Software.Networking library, which can't be had here: a small
' downloader with the members GalleRen's download queue calls. It really downloads, over HTTP,
' through WebClient.
Imports System
Imports System.IO
Imports System.Net

Namespace Pantheon.Software.Networking

    Public Class FileDownloadProgressChangedEventArgs
        Inherits EventArgs

        Public ReadOnly ProgressPercentage As Integer
        Public ReadOnly BytesReceived As Long
        Public ReadOnly TotalBytesToReceive As Long

        Public Sub New(ByVal progressPercentage As Integer, ByVal bytesReceived As Long, ByVal totalBytesToReceive As Long)
            Me.ProgressPercentage = progressPercentage
            Me.BytesReceived = bytesReceived
            Me.TotalBytesToReceive = totalBytesToReceive
        End Sub
    End Class

    Public Class FileDownloadCompletedEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>
    ''' Downloads one address into a folder, under the last segment of its path, and reports
    ''' progress and the end through its two events.
    ''' </summary>
    Public Class FileDownloader

        Public Property Proxy As IWebProxy
        Public Property Credentials As ICredentials

        Public Event DownloadProgressChanged(ByVal sender As Object, ByVal e As FileDownloadProgressChangedEventArgs)
        Public Event DownloadCompleted(ByVal sender As Object, ByVal e As FileDownloadCompletedEventArgs)

        Public Sub Download(ByVal uri As Uri, ByVal folder As String)
            Directory.CreateDirectory(folder)
            Dim client As New WebClient()
            client.Proxy = Me.Proxy
            client.Credentials = Me.Credentials
            AddHandler client.DownloadProgressChanged, Sub(sender, e) RaiseEvent DownloadProgressChanged(Me, New FileDownloadProgressChangedEventArgs(e.ProgressPercentage, e.BytesReceived, e.TotalBytesToReceive))
            AddHandler client.DownloadFileCompleted, Sub(sender, e)
                                                         client.Dispose()
                                                         RaiseEvent DownloadCompleted(Me, New FileDownloadCompletedEventArgs())
                                                     End Sub
            client.DownloadFileAsync(uri, Path.Combine(folder, Path.GetFileName(uri.LocalPath)))
        End Sub
    End Class

End Namespace
