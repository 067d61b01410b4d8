Imports System.ComponentModel

Public NotInheritable Class About
    Private Sub About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DoubleBuffered = True
        ' Read-only so the user cannot edit the component list filled in below.
        TBD.ReadOnly = True
        ' Legen Sie den Titel des Formulars fest.
        Dim ApplicationTitle As String
        ' An empty assembly title falls back to the assembly name with any extension stripped.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("Info {0}", ApplicationTitle)
        ' Initialisieren Sie alle Bezeichnungen des Dialogfelds.
        LabelProductName.Text = My.Application.Info.ProductName
        LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        LabelCopyright.Text = "Copyright: " & My.Application.Info.Copyright
        LabelCompanyName.Text = " Entwickler: Max."
        TBD.Text = "Microsoft .NET Framework" & vbNewLine & "Microsoft WMI-Api" & vbNewLine & My.Application.Info.Description & vbNewLine
    End Sub
    Private Sub LabelCompanyName_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LabelCompanyName.LinkClicked
        Try
            ' Any exception from launching the link is swallowed, so a failed launch leaves the
            ' dialog open without a message.
            Process.Start("https://studio.example/")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
