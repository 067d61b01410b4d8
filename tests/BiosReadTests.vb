Imports System.IO

''' <summary>Job 1's reading dialog.</summary>
Public Class BiosReadTests
    <Fact>
    Public Sub CountsToHundredMakesDataClosesAndStartsAgainFromZero()
        ' Data is removed first, so the final assertion shows that showing the dialog creates the
        ' folder.
        Dim dataFolder As String = Path.Combine(Environment.CurrentDirectory, "Data")
        If Directory.Exists(dataFolder) Then Directory.Delete(dataFolder, True)
        Dim dialog As BiosRead = BiosView.My.MyProject.Forms.BiosRead
        Dim texts As New List(Of String)
        ' The handler records each status text in order; ShowDialog is modal and returns only once
        ' the dialog has closed, so texts then holds that whole showing.
        AddHandler dialog.Setup_Status.TextChanged, Sub() texts.Add(dialog.Setup_Status.Text)

        ' A second showing of the same default instance must count from 1% again.
        For showing As Integer = 1 To 2
            texts.Clear()
            dialog.ShowDialog()
            Assert.False(dialog.Visible)
            Assert.Equal(Enumerable.Range(1, 100).Select(Function(percent) $"Bitte warte ... {percent}%"), texts.Take(100))
            Assert.Equal("Bitte warte ...", texts.Last())
        Next
        Assert.True(Directory.Exists(dataFolder))
    End Sub
End Class
