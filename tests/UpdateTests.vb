Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Checks that the Update form's check button fetches a fixed page and shows the page's title as
''' its status, using a one-request server on loopback that acts as the proxy.
''' </summary>
Public Class UpdateTests
    Inherits ProgramTest

    <Fact>
    Public Sub CheckForUpdatesShowsTheTitleOfThePageAsked()
        ' A web server on this machine, reached through the http_proxy setting, answers the page.
        Dim server As New TcpListener(IPAddress.Loopback, 0)
        server.Start()
        Dim asked As String = Nothing
        Dim answer As New Threading.Thread(
            Sub()
                Using client As TcpClient = server.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                    Dim reader As New StreamReader(stream)
                    asked = reader.ReadLine()
                    ' Reads header lines up to the blank line that ends the request, and only then
                    ' answers.
                    Do Until reader.ReadLine() = ""
                    Loop
                    Dim page As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Type: text/html" & vbCrLf & vbCrLf &
                                                                     "<html><head><title>EasyQuadratic 1.1 is out</title></head></html>")
                    stream.Write(page, 0, page.Length)
                End Using
            End Sub)
        answer.Start()
        ' The listener was given port 0, so the system picked a free port, and LocalEndpoint
        ' reports which one.
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & CType(server.LocalEndpoint, IPEndPoint).Port & "/")
        Try
            Dim update As New EasyQuadratic.frmUpdate()
            update.Show()
            update.cmdCheck.PerformClick()
            Dim deadline As Date = Date.Now.AddSeconds(10)
            ' The title arrives from an asynchronous download, so events are pumped until the
            ' status fills or ten seconds pass.
            Do While update.lblStatus.Text = "" AndAlso Date.Now < deadline
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            Loop

            ' Through a proxy, the request line carries the full URL, which shows the address the
            ' form asks for.
            Assert.Equal("GET http://www.bridetix.example/equ.htm HTTP/1.1", asked)
            Assert.Equal("EasyQuadratic 1.1 is out", update.lblStatus.Text)
        Finally
            Environment.SetEnvironmentVariable("http_proxy", Nothing)
            server.Stop()
        End Try
    End Sub
End Class
