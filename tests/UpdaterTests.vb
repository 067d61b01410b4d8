Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

''' <summary>Job 8: Info > Update ... against a local update server.</summary>
Public Class UpdaterTests
    ''' <summary>
    ''' The Updater's downloads are expected in Data under the program's startup folder.
    ''' </summary>
    Private Shared ReadOnly DataFolder As String = Path.Combine(Application.StartupPath, "Data")

    ''' <summary>
    ''' A local update server: answers each GET for update.bin (with the given text) and the two files
    ''' on its own thread, closing every connection, and points the program's setting at itself.
    ''' </summary>
    Private NotInheritable Class UpdateServer
        Implements IDisposable
        ''' <summary>
        ''' Port 0 lets the system choose a free port, which is read back when the setting is
        ''' written.
        ''' </summary>
        Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 0)
        Private ReadOnly worker As Thread

        Public Sub New(version As String)
            ' Any other path gets a 404 with an empty body. The test expects /biosview.ico to end
            ' up as favicon.ico in Data.
            Dim files As New Dictionary(Of String, String) From {{"/update.bin", version}, {"/BiosView.exe.config", "<configuration />"}, {"/biosview.ico", "icon"}}
            listener.Start()
            worker = New Thread(Sub()
                                    Try
                                        While True
                                            ' Each connection serves one request and is then
                                            ' closed, which matches the HTTP/1.0 reply with
                                            ' Connection: close.
                                            Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                                                Dim reader As New StreamReader(stream, Encoding.ASCII)
                                                ' For a request line such as "GET /update.bin
                                                ' HTTP/1.1", the second token is the path.
                                                Dim path As String = reader.ReadLine().Split(" "c)(1)
                                                ' The header lines are skipped up to the blank line
                                                ' that ends them.
                                                While reader.ReadLine() <> ""
                                                End While
                                                Dim body As String = Nothing
                                                Dim found As Boolean = files.TryGetValue(path, body)
                                                Dim bytes As Byte() = Encoding.UTF8.GetBytes(If(found, body, ""))
                                                ' Content-Length uses the UTF-8 byte count, not the
                                                ' character count.
                                                Dim head As Byte() = Encoding.ASCII.GetBytes($"HTTP/1.0 {If(found, "200 OK", "404 Not Found")}{vbCrLf}Content-Length: {bytes.Length}{vbCrLf}Connection: close{vbCrLf}{vbCrLf}")
                                                stream.Write(head, 0, head.Length)
                                                stream.Write(bytes, 0, bytes.Length)
                                            End Using
                                        End While
                                    Catch ex As SocketException
                                    End Try
                                End Sub) With {.IsBackground = True}
            worker.Start()
            ' The setting points at the chosen port, so the Updater talks to this server.
            BiosView.My.MySettings.Default("UpdateServer") = $"http://127.0.0.1:{CType(listener.LocalEndpoint, IPEndPoint).Port}/"
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Stopping the listener makes AcceptTcpClient throw a SocketException. That ends the
            ' worker's loop, so Join can return.
            listener.Stop()
            worker.Join()
        End Sub
    End Class

    ''' <summary>
    ''' Shows the Updater as Form1 does, closes it with its button once the check has ended, and
    ''' returns the line it showed; after 30 s it closes every open window, a message box too.
    ''' </summary>
    Private Shared Function RunUpdater() As String
        ' The default instance is set to Nothing after use, so each call shows a fresh Updater.
        Dim updater As Updater = BiosView.My.MyProject.Forms.Updater
        Dim deadline As Date = Date.Now.AddSeconds(30)
        Using poll As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler poll.Tick, Sub()
                                      ' The poll runs every 100 ms inside ShowDialog's modal loop.
                                      If updater.Button_Next.Enabled Then updater.Button_Next.PerformClick()
                                      If Date.Now > deadline Then Application.OpenForms.Cast(Of Form)().ToList().ForEach(Sub(open) open.Close())
                                  End Sub
            poll.Start()
            updater.ShowDialog()
        End Using
        ' A form shown with ShowDialog is not disposed when it closes, so its label can still be
        ' read.
        Dim shown As String = updater.LabelUpdateSearch.Text
        BiosView.My.MyProject.Forms.Updater = Nothing
        Return shown
    End Function

    <Fact>
    Public Sub ShowsAnUpdateAndDownloadsTheFilesIntoData()
        ' BiosRead makes Data at the program's start.
        Directory.CreateDirectory(DataFolder)
        ' File.Delete does nothing for a missing file, but it needs the folder, so Data is created
        ' first. Clearing the files means the assertions see only this run's downloads.
        File.Delete(Path.Combine(DataFolder, "favicon.ico"))
        File.Delete(Path.Combine(DataFolder, "BiosView.exe.config"))
        Using New UpdateServer("9.8.7.6")
            Assert.Equal("Update-verfügbar:" & vbCrLf & "v9.8.7.6", RunUpdater())
        End Using
        Assert.Equal("icon", File.ReadAllText(Path.Combine(DataFolder, "favicon.ico")))
        Assert.Equal("<configuration />", File.ReadAllText(Path.Combine(DataFolder, "BiosView.exe.config")))
    End Sub

    <Fact>
    Public Sub ComparesTheServersVersionWithTheProgramsOwn()
        Directory.CreateDirectory(DataFolder)
        Dim current As String = BiosView.My.MyProject.Application.Info.Version.ToString()
        ' Even with a trailing line feed, the server's text still matches the program's own
        ' version.
        Using New UpdateServer(current & vbLf)
            Assert.Equal("Aktuell: " & current, RunUpdater())
        End Using
        ' Text that is not a version makes the comparison fail, and the label starts with the
        ' error prefix.
        Using New UpdateServer("keine Version")
            Assert.StartsWith("Fehler beim Herunterladen oder Vergleichen der Versionen: ", RunUpdater())
        End Using
        ' A name under .invalid never resolves, so no connection is made and the no-internet
        ' message is shown.
        BiosView.My.MySettings.Default("UpdateServer") = "http://unknown-host.invalid/"
        Assert.Equal("Fehler:" & vbCrLf & "Keine Internet-Verbindung.", RunUpdater())
    End Sub
End Class
