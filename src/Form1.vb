' Builds a read-only hardware report: WMI queries for the BIOS and the baseboard run while the
' form is constructed, and Load turns their results into name/value rows in ListView1. For each
' BIOS instance, Load first shows BiosRead modally, then reads about thirty properties with "-" as
' the fallback. It then adds the rows for every baseboard, followed by the BIOS rows, and reports
' the outcome in TSSL2. The menu handlers open modal dialogs, switch to New_UI, start the support
' address or exit. Most of them save My.Settings, and every handler discards its own exceptions.
Imports System.Management

Public Class Form1
    ''' <summary>
    ''' The BIOS query names the root\CIMV2 namespace explicitly, while the baseboard searcher below
    ''' uses the searcher's default scope.
    ''' </summary>
    Dim searcher As New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_BIOS")
    ''' <summary>
    ''' This declaration must stay above baseBoardSearcher, because field initializers run in
    ''' textual order; moved below, the query string would still be Nothing when the searcher is
    ''' constructed.
    ''' </summary>
    Dim baseBoardQuery As String = "SELECT * FROM Win32_BaseBoard"
    Dim baseBoardSearcher As New ManagementObjectSearcher(baseBoardQuery)
    ''' <summary>
    ''' Get runs here in a field initializer, so the baseboard query executes during construction,
    ''' before Load, and outside any Try in this class.
    ''' </summary>
    Dim baseBoardCollection As ManagementObjectCollection = baseBoardSearcher.Get()
    ''' <summary>
    ''' The BIOS query also executes at construction. Load enumerates this collection once and
    ''' re-enumerates baseBoardCollection inside that loop.
    ''' </summary>
    Dim collection As ManagementObjectCollection = searcher.Get()
    Dim query As String = "SELECT * FROM Win32_BIOS"
    Private Sub BeendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeendenToolStripMenuItem.Click
        Try
            ' Settings are saved before Exit, so changes reach storage even though the form is
            ' torn down immediately after.
            My.Settings.Save()
            Application.Exit()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Double buffering is switched on before any rows are added.
            Me.DoubleBuffered = True
            ' Each Win32_BIOS instance produces one full block of columns and rows. If the query
            ' returns nothing, no columns are created and TSSL2 is never set.
            For Each obj As ManagementObject In collection
                ' ShowDialog blocks, so nothing below runs for this instance until BiosRead is
                ' closed, and the dialog reappears for every BIOS instance.
                BiosRead.ShowDialog()
                ' Each property uses the same pattern: a null WMI value becomes "-", and any other
                ' value is converted with ToString. For example, a missing OtherTargetOS is shown
                ' as "-".
                Dim EmbeddedControllerMajorVersion As String = If(obj("EmbeddedControllerMajorVersion") IsNot Nothing, obj("EmbeddedControllerMajorVersion").ToString(), "-")
                Dim EmbeddedControllerMinorVersion As String = If(obj("EmbeddedControllerMinorVersion") IsNot Nothing, obj("EmbeddedControllerMinorVersion").ToString(), "-")
                Dim SystemBiosMajorVersion As String = If(obj("SystemBiosMajorVersion") IsNot Nothing, obj("SystemBiosMajorVersion").ToString(), "-")
                Dim SystemBiosMinorVersion As String = If(obj("SystemBiosMinorVersion") IsNot Nothing, obj("SystemBiosMinorVersion").ToString(), "-")
                Dim TargetOperatingSystem As String = If(obj("TargetOperatingSystem") IsNot Nothing, obj("TargetOperatingSystem").ToString(), "-")
                Dim InstallableLanguages As String = If(obj("InstallableLanguages") IsNot Nothing, obj("InstallableLanguages").ToString(), "-")
                Dim SoftwareElementState As String = If(obj("SoftwareElementState") IsNot Nothing, obj("SoftwareElementState").ToString(), "-")
                Dim BiosCharacteristics As String = If(obj("BiosCharacteristics") IsNot Nothing, obj("BiosCharacteristics").ToString(), "-")
                Dim IdentificationCode As String = If(obj("IdentificationCode") IsNot Nothing, obj("IdentificationCode").ToString(), "-")
                Dim SMBIOSMajorVersion As String = If(obj("SMBIOSMajorVersion") IsNot Nothing, obj("SMBIOSMajorVersion").ToString(), "-")
                Dim SMBIOSMinorVersion As String = If(obj("SMBIOSMinorVersion") IsNot Nothing, obj("SMBIOSMinorVersion").ToString(), "-")
                Dim SMBIOSBIOSVersion As String = If(obj("SMBIOSBIOSVersion") IsNot Nothing, obj("SMBIOSBIOSVersion").ToString(), "-")
                Dim SoftwareElementID As String = If(obj("SoftwareElementID") IsNot Nothing, obj("SoftwareElementID").ToString(), "-")
                Dim CurrentLanguage As String = If(obj("CurrentLanguage") IsNot Nothing, obj("CurrentLanguage").ToString(), "-")
                Dim LanguageEdition As String = If(obj("LanguageEdition") IsNot Nothing, obj("LanguageEdition").ToString(), "-")
                Dim SMBIOSPresent As String = If(obj("SMBIOSPresent") IsNot Nothing, obj("SMBIOSPresent").ToString(), "-")
                Dim OtherTargetOS As String = If(obj("OtherTargetOS") IsNot Nothing, obj("OtherTargetOS").ToString(), "-")
                Dim Manufacturer As String = If(obj("Manufacturer") IsNot Nothing, obj("Manufacturer").ToString(), "-")
                Dim SerialNumber As String = If(obj("SerialNumber") IsNot Nothing, obj("SerialNumber").ToString(), "-")
                Dim Description As String = If(obj("Description") IsNot Nothing, obj("Description").ToString(), "-")
                Dim BIOSVersion As String = If(obj("BIOSVersion") IsNot Nothing, obj("BIOSVersion").ToString(), "-")
                Dim PrimaryBIOS As String = If(obj("PrimaryBIOS") IsNot Nothing, obj("PrimaryBIOS").ToString(), "-")
                ' ReleaseDate and InstallDate are shown in WMI's raw datetime string form, without
                ' conversion to a Date.
                Dim ReleaseDate As String = If(obj("ReleaseDate") IsNot Nothing, obj("ReleaseDate").ToString(), "-")
                Dim BuildNumber As String = If(obj("BuildNumber") IsNot Nothing, obj("BuildNumber").ToString(), "-")
                Dim InstallDate As String = If(obj("InstallDate") IsNot Nothing, obj("InstallDate").ToString(), "-")
                Dim CodeSet As String = If(obj("CodeSet") IsNot Nothing, obj("CodeSet").ToString(), "-")
                Dim Version As String = If(obj("Version") IsNot Nothing, obj("Version").ToString(), "-")
                Dim Caption As String = If(obj("Caption") IsNot Nothing, obj("Caption").ToString(), "-")
                Dim Status As String = If(obj("Status") IsNot Nothing, obj("Status").ToString(), "-")
                Dim Name As String = If(obj("Name") IsNot Nothing, obj("Name").ToString(), "-")
                ' The columns are added inside the outer loop, so each further BIOS instance
                ' appends another three headers.
                ListView1.Columns.Add("Eigenschaft / Funktion", 250)
                ListView1.Columns.Add("Eintrag / Wert", 250)
                ' The third column gets a header and width, but every row below fills only the
                ' first two subitems.
                ListView1.Columns.Add("DEV-Info", 295)
                ' The baseboard rows are written before the BIOS rows, so they appear at the top
                ' of the list.
                For Each obj2 As ManagementObject In baseBoardCollection
                    ' Each of these strings is reset for every board and then set to either the
                    ' property text or "-".
                    Dim Mainboard_Manufacturer As String = ""
                    Dim Mainboard_Product As String = ""
                    Dim Mainboard_Version As String = ""
                    Dim Mainboard_Serien_Nummer As String = ""
                    Dim Mainboard_SKU As String = ""
                    If obj2("Manufacturer") IsNot Nothing Then
                        Mainboard_Manufacturer = obj2("Manufacturer").ToString()
                    Else
                        Mainboard_Manufacturer = "-"
                    End If
                    If obj2("Product") IsNot Nothing Then
                        Mainboard_Product = obj2("Product").ToString()
                    Else
                        Mainboard_Product = "-"
                    End If
                    If obj2("Version") IsNot Nothing Then
                        Mainboard_Version = obj2("Version").ToString()
                    Else
                        Mainboard_Version = "-"
                    End If
                    If obj2("SerialNumber") IsNot Nothing Then
                        Mainboard_Serien_Nummer = obj2("SerialNumber").ToString()
                    Else
                        Mainboard_Serien_Nummer = "-"
                    End If
                    If obj2("SKU") IsNot Nothing Then
                        Mainboard_SKU = obj2("SKU").ToString()
                    Else
                        Mainboard_SKU = "-"
                    End If
                    ' For each board, three rows are added: manufacturer, product and SKU.
                    ListView1.Items.Add(New ListViewItem({"Mainboard-Hersteller", Mainboard_Manufacturer}))
                    ListView1.Items.Add(New ListViewItem({"Mainboard-Produkt", Mainboard_Product}))
                    ListView1.Items.Add(New ListViewItem({"Mainboard-SKU", Mainboard_SKU}))
                    ' The empty row separates one board's block from the next and from the BIOS
                    ' rows that follow.
                    ListView1.Items.Add(New ListViewItem({"", ""}))
                Next
                ' The BIOS rows follow a fixed display order that differs from the order in which
                ' the values were read above.
                ListView1.Items.Add(New ListViewItem({"BiosCharacteristics", BiosCharacteristics}))
                ListView1.Items.Add(New ListViewItem({"BIOS Version", BIOSVersion}))
                ListView1.Items.Add(New ListViewItem({"Build Number", BuildNumber}))
                ListView1.Items.Add(New ListViewItem({"Caption", Caption}))
                ListView1.Items.Add(New ListViewItem({"Code Set", CodeSet}))
                ListView1.Items.Add(New ListViewItem({"Current Language", CurrentLanguage}))
                ListView1.Items.Add(New ListViewItem({"Description", Description}))
                ListView1.Items.Add(New ListViewItem({"Einbettungs-Controller Hauptversion", EmbeddedControllerMajorVersion}))
                ListView1.Items.Add(New ListViewItem({"Einbettungs-Controller Nebenversion", EmbeddedControllerMinorVersion}))
                ListView1.Items.Add(New ListViewItem({"Identifikationscode", IdentificationCode}))
                ListView1.Items.Add(New ListViewItem({"Installierbare Sprachen", InstallableLanguages}))
                ListView1.Items.Add(New ListViewItem({"Installationsdatum", InstallDate}))
                ListView1.Items.Add(New ListViewItem({"Sprachedition", LanguageEdition}))
                ListView1.Items.Add(New ListViewItem({"Hersteller", Manufacturer}))
                ListView1.Items.Add(New ListViewItem({"Name", Name}))
                ListView1.Items.Add(New ListViewItem({"Andere Zielbetriebssysteme", OtherTargetOS}))
                ListView1.Items.Add(New ListViewItem({"Primary BIOS", PrimaryBIOS}))
                ListView1.Items.Add(New ListViewItem({"Veröffentlichungsdatum", ReleaseDate}))
                ListView1.Items.Add(New ListViewItem({"Seriennummer", SerialNumber}))
                ListView1.Items.Add(New ListViewItem({"SMBIOS BIOS Version", SMBIOSBIOSVersion}))
                ListView1.Items.Add(New ListViewItem({"SMBIOS Major Version", SMBIOSMajorVersion}))
                ListView1.Items.Add(New ListViewItem({"SMBIOS Minor Version", SMBIOSMinorVersion}))
                ListView1.Items.Add(New ListViewItem({"SMBIOS Present", SMBIOSPresent}))
                ListView1.Items.Add(New ListViewItem({"Software Element ID", SoftwareElementID}))
                ListView1.Items.Add(New ListViewItem({"Software Element State", SoftwareElementState}))
                ListView1.Items.Add(New ListViewItem({"Status", Status}))
                ListView1.Items.Add(New ListViewItem({"System BIOS Major Version", SystemBiosMajorVersion}))
                ListView1.Items.Add(New ListViewItem({"System BIOS Minor Version", SystemBiosMinorVersion}))
                ListView1.Items.Add(New ListViewItem({"Target Operating System", TargetOperatingSystem}))
                ListView1.Items.Add(New ListViewItem({"Version", Version}))
                ' OK is set only after a BIOS instance has been fully written. Any exception
                ' earlier jumps to the Catch and leaves the rows already added in place.
                TSSL2.Text = "OK"
            Next
        Catch ex As Exception
            ' A failure in reading a property, in BiosRead or in filling the list is reported here
            ' as a status text only, and the remaining BIOS instances are skipped.
            TSSL2.Text = "ERROR"
        End Try
    End Sub
    Private Sub ÜberToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÜberToolStripMenuItem.Click
        Try
            About.ShowDialog()
            ' The save happens only after the modal About dialog is closed, so it captures
            ' whatever settings changed while the dialog was open.
            My.Settings.Save()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SupportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SupportToolStripMenuItem.Click
        Try
            ' The address is handed to Process.Start, and if starting it fails, the exception is
            ' discarded silently.
            Process.Start("https://support.example/support-kontakt")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ComappnewuiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ComappnewuiToolStripMenuItem.Click
        Try
            ' New_UI is shown non-modally before this form closes, so the new window already
            ' exists when Form1 goes away.
            New_UI.Show()
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateToolStripMenuItem.Click
        Try
            ' The modal Updater dialog must close before the settings are saved.
            Updater.ShowDialog()
            My.Settings.Save()
        Catch ex As Exception
        End Try
    End Sub

End Class
