' Shows a timed progress dialog. Loading creates a "Data" folder in the current directory,
' ignoring any failure such as it already existing, and starts timer T1. Each tick moves PB1
' forward one step until the bar can go no further, and then the form saves settings and closes
' itself.
Imports Microsoft.VisualBasic.FileSystem

Public Class BiosRead
    Private Sub BiosRead_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.DoubleBuffered = True
            Me.ControlBox = False
        Catch ex As Exception
        End Try
        Try
            MkDir("Data")
        Catch ex As Exception
        End Try
        Try
            T1.Start()
            Setup_Status.Visible = True
            Setup_Status.ForeColor = Color.Black
        Catch ex As Exception
        End Try
    End Sub
    Private Sub T1_Tick(sender As Object, e As EventArgs) Handles T1.Tick
        Try
            T1.Stop()
            ' Once Value would pass PB1.Maximum, this assignment throws, and the Catch block ends
            ' the run.
            PB1.Value += 1
            Setup_Status.Text = "Bitte warte ... " & PB1.Value & "%"
            T1.Start()
        Catch ex As Exception
            T1.Stop()
            My.Settings.Save()
            Me.Close()
        End Try
    End Sub
    Private Sub BiosRead_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            T1.Stop()
            ' Resetting the bar to its minimum lets a later showing start from zero.
            PB1.Value = PB1.Minimum
            Setup_Status.Text = "Bitte warte ..."
        Catch ex As Exception
        End Try
    End Sub
End Class
