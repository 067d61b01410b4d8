Imports System.Net

Public Class Updater
    ''' <summary>
    ''' Reads one key into a 1024-space buffer and cuts it down to the character count the call
    ''' returns, so unused padding never reaches the caller.
    ''' </summary>
    Public Shared Function INI_ReadValueFromFile(ByVal strSection As String, ByVal strKey As String, ByVal strDefault As String, ByVal strFile As String) As String
        Dim strString As String = Space(1024)
        Dim intLengthSize As Integer = INIDatei.GetPrivateProfileString(strSection, strKey, strDefault, strString, strString.Length, strFile)
        Return strString.Substring(0, intLengthSize)
    End Function
    Public Shared Function INI_WriteValueToFile(ByVal strSection As String, ByVal strKey As String, ByVal strValue As String, ByVal strFile As String) As Boolean
        ' The call's integer result is turned into a Boolean: any nonzero value counts as success.
        Return INIDatei.WritePrivateProfileString(strSection, strKey, strValue, strFile) <> 0
    End Function
    ''' <summary>
    ''' Each entry of downloadInfoList holds the source URL at index 0 and the file name at index 1,
    ''' and is saved under the Data folder beside the executable. A failed file only shows a
    ''' message, and the loop goes on with the next entry.
    ''' </summary>
    Private Sub DownloadFiles()
        Using webClient As New WebClient()

            ' Durchlaufen Sie die Liste der Downloads und führen Sie sie aus
            For Each downloadInfo As String() In downloadInfoList
                Dim downloadUrl As String = downloadInfo(0) ' Download-URL
                Dim targetFileName As String = downloadInfo(1) ' Ziel-Datei

                ' Downloadpfad erstellen
                Dim downloadPath As String = System.IO.Path.Combine(Application.StartupPath(), "Data", targetFileName)
                ' Datei herunterladen
                Try
                    webClient.DownloadFile(downloadUrl, downloadPath)
                Catch ex As Exception
                    MessageBox.Show($"Fehler beim Herunterladen der Datei {targetFileName}: {ex.Message}")
                End Try
            Next
        End Using
    End Sub

    Private PWO As Double
    Private AppFolder As String
    ''' <summary>
    ''' The setting is joined without a separator, so it needs a trailing slash for update.bin to
    ''' become its own path segment.
    ''' </summary>
    Private updateUrl As String = My.Settings.UpdateServer & "update.bin"
    ''' <summary>
    ''' Update_Client_Tick fills this list just before DownloadFiles reads it, and nothing clears
    ''' it.
    ''' </summary>
    Private downloadInfoList As New List(Of String())
    ''' <summary>
    ''' Load resets the display and starts Network_Client, which begins the chain: the ping step,
    ''' then Update_Client for the downloads and version check. Button_Next stays disabled until one
    ''' of those steps ends or fails.
    ''' </summary>
    Private Sub Updater_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            DoubleBuffered = True
        Catch ex As Exception

        End Try
        Try
            TBD.Clear()
            PB1.Value = 0
            PB1.Visible = True
            Network_Client.Start()
            Button_Next.Enabled = False
            TBD.Text = "Update-Info:" + vbCrLf
            LabelProductName.Text = My.Application.Info.ProductName + " Update"

        Catch ex As Exception

        End Try


    End Sub
    Private Sub Network_Client_Tick(sender As Object, e As EventArgs) Handles Network_Client.Tick
        Try
            ' The timer is stopped first so this step runs once per start.
            Network_Client.Stop()
            TBD.Text += vbCrLf + My.Computer.Clock.LocalTime + " : Server-Ping"
            ' Only the host part of the server URI is pinged, and a failed ping is thrown so that
            ' it lands in the same error branch as any other exception.
            If Not My.Computer.Network.Ping(New Uri(My.Settings.UpdateServer).Host) Then Throw New NetworkInformation.PingException("Server-Ping")
            LabelUpdateSearch.Text = "Verbindung zum Update-Server ..."
            Button_Next.Enabled = False
            ' The update step is started only when the ping succeeds.
            Update_Client.Start()
            PB1.Value = 25

        Catch ex As Exception
            Button_Next.Enabled = True
            LabelStatus.Text = "Status: Fehler"
            LabelUpdateSearch.Text = "Fehler:" + vbCrLf + "Keine Internet-Verbindung."
        End Try
    End Sub
    Private Sub Update_Client_Tick(sender As Object, e As EventArgs) Handles Update_Client.Tick
        Try
            Update_Client.Stop()
            ' Liste der Dateien mit ihren Download-URLs und Ziel-Dateinamen
            downloadInfoList.Add(New String() {My.Settings.UpdateServer & "BiosView.exe.config", "BiosView.exe.config"})
            downloadInfoList.Add(New String() {My.Settings.UpdateServer & "biosview.ico", "favicon.ico"})


            ' Download-Info hinzufügen
            TBD.Text += vbCrLf + My.Computer.Clock.LocalTime + " : Config-Download"
            TBD.Text += vbCrLf + My.Computer.Clock.LocalTime + " : Update-Check"

            ' DownloadFiles handles its own errors, so a failed download does not stop the version
            ' check below.
            DownloadFiles()

            ' Fortschrittsbalken aktualisieren
            PB1.Value = 50
            Dim newVersion As String
            Using webClient As New WebClient()
                ' The server text must parse as a Version; anything else throws into the catch
                ' branch.
                newVersion = webClient.DownloadString(updateUrl)
            End Using
            ' Aktuelle Version der Anwendung
            Dim CurrentVersion As Version = My.Application.Info.Version
            ' Vergleichen Sie die Versionen
            Dim updateVersion As New Version(newVersion)
            If updateVersion <= CurrentVersion Then
                LabelUpdateSearch.Text = "Aktuell: " + CurrentVersion.ToString()
                LabelStatus.Text = "Status: OK"
                Button_Next.Enabled = True
                PB1.Visible = False
                PB1.Value = 100
            Else
                ' Benutzern mitteilen, dass ein Update verfügbar ist
                LabelUpdateSearch.Text = "Update-verfügbar:" + vbCrLf + "v" + newVersion.Trim()
                LabelStatus.Text = "Status: OK"
                Button_Next.Text = "Aktualisieren"
                Me.Cursor = Cursors.Default
                Button_Next.Enabled = True
                PB1.Visible = False
                PB1.Value = 100
                Button_Next.Visible = True
            End If
        Catch ex As Exception
            ' Fehlerbehandlung hier
            LabelUpdateSearch.Text = "Fehler beim Herunterladen oder Vergleichen der Versionen: " & ex.Message
            ' The bar is reset to 0 and Button_Next re-enabled, so the user is not left stuck
            ' after an error.
            LabelStatus.Text = "Status: Fehler"
            Me.Cursor = Cursors.Default
            Button_Next.Enabled = True
            PB1.Visible = False
            PB1.Value = 0
        End Try
    End Sub
End Class
