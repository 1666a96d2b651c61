' Stand-in for OpenNETCF's WebBrowser (device framework, served by no registry): a hidden browser
' that fetches a page over HTTP with System.Net (through the system's proxy setting, http_proxy)
' and, once the page has loaded, offers its <title> text as DocumentTitle.
Imports System.Text.RegularExpressions

Namespace OpenNETCF.Windows.Forms
    Public Class WebBrowser
        Inherits System.Windows.Forms.Control

        Private title As String = ""

        Public Property Url() As Uri

        Public ReadOnly Property DocumentTitle() As String
            Get
                Return title
            End Get
        End Property

        Public Sub Navigate(ByVal url As String)
            Me.Url = New Uri(url)
            Dim client As New System.Net.WebClient()
            AddHandler client.DownloadStringCompleted, AddressOf PageLoaded
            client.DownloadStringAsync(Me.Url)
        End Sub

        Private Sub PageLoaded(ByVal sender As Object, ByVal e As System.Net.DownloadStringCompletedEventArgs)
            ' As in a browser, a page that fails to load raises nothing and leaves the title as it was.
            If e.Error Is Nothing Then
                title = Regex.Match(e.Result, "<title>(.*?)</title>", RegexOptions.IgnoreCase Or RegexOptions.Singleline).Groups(1).Value.Trim()
            End If
        End Sub
    End Class
End Namespace
