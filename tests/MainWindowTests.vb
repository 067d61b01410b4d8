Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Job 1: the main window lists the firmware's board and BIOS values.</summary>
Public Class MainWindowTests
    <Fact>
    Public Sub ListsBoardAndBiosRowsFromTheFirmware()
        Dim dmi As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        File.WriteAllText(Path.Combine(dmi, "board_vendor"), "Test Board Co." & vbLf)
        File.WriteAllText(Path.Combine(dmi, "board_name"), "TB-1" & vbLf)
        File.WriteAllText(Path.Combine(dmi, "bios_vendor"), "Test BIOS Inc." & vbLf)
        File.WriteAllText(Path.Combine(dmi, "bios_version"), "2.3.4" & vbLf)
        File.WriteAllText(Path.Combine(dmi, "bios_release"), "5.19" & vbLf)
        Environment.SetEnvironmentVariable("BIOSVIEW_DMI_DIR", dmi)

        Dim main As Form1 = BiosView.My.MyProject.Forms.Form1
        main.Show()
        Dim rows = main.ListView1.Items.Cast(Of ListViewItem)().Select(Function(item) item.Text & "=" & item.SubItems(1).Text).ToList()
        main.Close()

        Assert.Equal({"Mainboard-Hersteller=Test Board Co.", "Mainboard-Produkt=TB-1", "Mainboard-SKU=-", "="}, rows.Take(4))
        Assert.Equal(34, rows.Count)
        Assert.Equal("BiosCharacteristics=-", rows(4))
        Assert.Contains("Hersteller=Test BIOS Inc.", rows)
        Assert.Contains("SMBIOS BIOS Version=2.3.4", rows)
        Assert.Contains("System BIOS Major Version=5", rows)
        Assert.Contains("System BIOS Minor Version=19", rows)
        Assert.Contains("Veröffentlichungsdatum=-", rows)
        Assert.Equal("Version=-", rows.Last())
        Assert.Equal("OK", main.TSSL2.Text)
    End Sub
End Class
