Imports System.IO
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Jobs 1 to 5: the main window, its menu items, New_UI and the About box.</summary>
Public Class MainWindowTests
    ''' <summary>
    ''' Points the WMI stand-in at a new DMI folder holding the given "file=text" entries (with none,
    ''' at a folder that does not exist), then shows the main window as the program's start does.
    ''' </summary>
    Private Shared Function ShowMainWindow(ParamArray dmiFiles As String()) As Form1
        ' A new random folder on each call means that no DMI files from an earlier test carry
        ' over. With no entries it is never created, so Get finds no folder and returns no
        ' instance.
        Dim dmi As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        If dmiFiles.Length > 0 Then Directory.CreateDirectory(dmi)
        For Each entry As String In dmiFiles
            Dim parts As String() = entry.Split("="c)
            ' The trailing line feed is like the line end in the firmware files; ReadValue trims
            ' it away.
            File.WriteAllText(Path.Combine(dmi, parts(0)), parts(1) & vbLf)
        Next
        ' The searcher reads this variable on every Get, so each query made after this uses the
        ' new folder.
        Environment.SetEnvironmentVariable("BIOSVIEW_DMI_DIR", dmi)
        Dim main As Form1 = BiosView.My.MyProject.Forms.Form1
        main.Show()
        Return main
    End Function

    <Fact>
    Public Sub ListsBoardAndBiosRowsFromTheFirmware()
        ' bios_release "5.19" is split at its dot: part 0 gives the major version 5 and part 1
        ' gives the minor version 19.
        Dim main As Form1 = ShowMainWindow("board_vendor=Test Board Co.", "board_name=TB-1", "bios_vendor=Test BIOS Inc.", "bios_version=2.3.4", "bios_release=5.19")
        ' Each row becomes "first column=first sub-item".
        Dim rows = main.ListView1.Items.Cast(Of ListViewItem)().Select(Function(item) item.Text & "=" & item.SubItems(1).Text).ToList()
        main.Close()

        ' Win32_BaseBoard has no SKU mapping, so its value is Nothing and the row shows "-". The
        ' fourth row is an empty separator between the board rows and the BIOS rows.
        Assert.Equal({"Mainboard-Hersteller=Test Board Co.", "Mainboard-Produkt=TB-1", "Mainboard-SKU=-", "="}, rows.Take(4))
        ' 34 rows are the four board rows plus thirty BIOS rows, which start at index 4.
        Assert.Equal(34, rows.Count)
        Assert.Equal("BiosCharacteristics=-", rows(4))
        Assert.Contains("Hersteller=Test BIOS Inc.", rows)
        Assert.Contains("SMBIOS BIOS Version=2.3.4", rows)
        Assert.Contains("System BIOS Major Version=5", rows)
        Assert.Contains("System BIOS Minor Version=19", rows)
        ' ReleaseDate comes from bios_date, which is not written here, so it shows "-".
        Assert.Contains("Veröffentlichungsdatum=-", rows)
        Assert.Equal("Version=-", rows.Last())
        ' TSSL2 becomes "OK" once the firmware has been read; the next test shows it staying "//"
        ' when nothing is found.
        Assert.Equal("OK", main.TSSL2.Text)
    End Sub

    <Fact>
    Public Sub WithoutFirmwareListsNothingAndKeepsTheStatus()
        ' With no entries the folder does not exist, so both queries return an empty collection.
        Dim main As Form1 = ShowMainWindow()
        Assert.Equal(0, main.ListView1.Items.Count)
        Assert.Equal("//", main.TSSL2.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub NewUiShowsTheFirmwareAndReplacesTheMainWindow()
        ' ec_firmware_release "7.1" gives embedded controller major version 7, which is expected
        ' as the third combo box's selection.
        Dim main As Form1 = ShowMainWindow("board_vendor=Test Board Co.", "board_name=TB-1", "bios_vendor=Test BIOS Inc.", "bios_version=2.3.4", "ec_firmware_release=7.1")
        main.ComappnewuiToolStripMenuItem.PerformClick()
        Dim newUi As New_UI = BiosView.My.MyProject.Forms.New_UI
        Try
            Assert.False(main.Visible)
            Assert.True(newUi.Visible)
            Assert.Equal("Test Board Co.", newUi.Bios_OEM.Text)
            Assert.Equal("TB-1", newUi.Bios_Board_Model.Text)
            Assert.Equal("Version: 2.3.4", newUi.Bios_Board_Version.Text)
            Assert.Equal({"Test BIOS Inc.", "2.3.4", "7", "-"}, {newUi.Bios_Item_01.SelectedItem, newUi.Bios_Item_02.SelectedItem, newUi.Bios_Item_03.SelectedItem, newUi.Bios_Item_04.SelectedItem})
            Assert.False(newUi.MB2.Enabled)
        Finally
            ' Finally closes New_UI even when an assertion fails, so a later test does not find it
            ' still open.
            newUi.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the window that make returns as the program runs its main window (Application.Run, on a
    ''' thread of its own, so that Application.Exit ends that loop alone), clicks with click once the
    ''' loop runs, and returns the window once the loop has ended, or Nothing after 30 s.
    ''' </summary>
    Private Shared Function RunUntilClosed(make As Func(Of Form), click As Action(Of Form)) As Form
        ' The worker thread writes window; it is read only after Join has returned.
        Dim window As Form = Nothing
        Dim worker As New Thread(Sub()
                                     window = make()
                                     ' A Windows Forms timer created on the worker thread ticks
                                     ' through that thread's message loop. So click runs only once
                                     ' Application.Run is pumping messages, and it runs on the
                                     ' window's own thread.
                                     Using timer As New System.Windows.Forms.Timer With {.Interval = 100}
                                         AddHandler timer.Tick, Sub()
                                                                    ' Stopping first makes the click run only once.
                                                                    timer.Stop()
                                                                    click(window)
                                                                End Sub
                                         timer.Start()
                                         Application.Run(window)
                                     End Using
                                 End Sub) With {.IsBackground = True}
        worker.Start()
        ' Join returns False after 30 s. Nothing is then returned, and the caller's Assert.True on
        ' Nothing fails.
        Return If(worker.Join(30000), window, Nothing)
    End Function

    <Fact>
    Public Sub BeendenAndAppBeendenCloseTheOpenWindows()
        ' Application.Run returns only when its window closes, and closing a window shown this way
        ' disposes it.
        Dim main As Form = RunUntilClosed(Function() ShowMainWindow(), Sub(window) CType(window, Form1).BeendenToolStripMenuItem.PerformClick())
        Assert.True(main?.IsDisposed)
        Dim newUi As Form = RunUntilClosed(Function() BiosView.My.MyProject.Forms.New_UI, Sub(window) CType(window, New_UI).MB1.PerformClick())
        Assert.True(newUi?.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAssemblysTextsAndClosesWithOk()
        Dim main As Form1 = ShowMainWindow()
        Dim about As About = BiosView.My.MyProject.Forms.About
        Dim info = BiosView.My.MyProject.Application.Info
        Dim shown As String() = Nothing
        ' The About box is shown modally inside PerformClick, so this call blocks. The timer,
        ' started beforehand, ticks inside that modal loop, reads the texts and presses OK.
        Using poll As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler poll.Tick, Sub()
                                      poll.Stop()
                                      shown = {about.Text, about.LabelProductName.Text, about.LabelVersion.Text, about.LabelCopyright.Text, about.TBD.Text}
                                      about.OKButton.PerformClick()
                                  End Sub
            poll.Start()
            main.ÜberToolStripMenuItem.PerformClick()
        End Using
        ' The OK button closed the dialog, which let PerformClick return.
        Assert.False(about.Visible)
        main.Close()

        Assert.Equal({"Info " & info.Title, info.ProductName, "Version " & info.Version.ToString(), "Copyright: " & info.Copyright,
                      "Microsoft .NET Framework" & vbNewLine & "Microsoft WMI-Api" & vbNewLine & info.Description & vbNewLine}, shown)
    End Sub
End Class
