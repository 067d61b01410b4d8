' Reads BIOS and baseboard details from WMI and shows them on this form. Both WMI queries run in
' field initializers when the form object is created, so their result collections already exist
' before Load fires. The Load handler walks each Win32_BIOS object and turns each property into a
' string, using "-" when the value is null. It fills four item lists from these values, then goes
' through every baseboard object for each BIOS object to set the OEM, model and version labels.
' MB1 saves settings and closes the application, and MB2 is disabled at load.
Imports System.Management

''' <summary>
''' The fields hold two searchers and their fetched collections, one for Win32_BIOS in root\CIMV2
''' and one for Win32_BaseBoard in the searcher's default scope; the Load handler reads only the two
''' collections.
''' </summary>
Public Class New_UI
    ' ----------------------------------------------- '
    '    Bios-Informationen abrufen
    ' ----------------------------------------------- '
    Dim searcher As New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_BIOS")
    ' ----------------------------------------------- '
    '    WMI-Abfrage für Win32_BaseBoard Klasse
    ' ----------------------------------------------- '
    Dim baseBoardQuery As String = "SELECT * FROM Win32_BaseBoard"
    ' ----------------------------------------------- '
    '    WMI-Suche für Win32_BaseBoard
    ' ----------------------------------------------- '
    Dim baseBoardSearcher As New ManagementObjectSearcher(baseBoardQuery)
    ' ----------------------------------------------- '
    '    Win32_BaseBoard-Objekte abrufen
    ' ----------------------------------------------- '
    Dim baseBoardCollection As ManagementObjectCollection = baseBoardSearcher.Get()
    ' ----------------------------------------------- '
    '    Win32_BIOS-Objekte abrufen
    ' ----------------------------------------------- '
    Dim collection As ManagementObjectCollection = searcher.Get()
    ' ----------------------------------------------- '
    '    Quellabfrage
    ' ----------------------------------------------- '
    Dim query As String = "SELECT * FROM Win32_BIOS"


    Private Sub New_UI_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' ----------------------------------------------- '
        '    Stamm-ui und Fenstereinstellungen
        ' ----------------------------------------------- '
        Try
            ' Double buffering reduces flicker while the form repaints the many controls filled
            ' below.
            Me.DoubleBuffered = True
            ' MB2 stays disabled from load onward, so its Click handler can only run after other
            ' code enables it.
            MB2.Enabled = False
        Catch ex As Exception
        End Try
        ' ----------------------------------------------- '
        '    ausgabevariable deklarieren
        ' ----------------------------------------------- '
        Try
            ' Most machines return a single BIOS object, but with two objects each list would get
            ' two entries and its Text would show the second.
            For Each obj As ManagementObject In collection
                ' Every property below follows this pattern: a null WMI value becomes "-" and
                ' anything else goes through ToString, so a BIOS with no embedded controller
                ' version shows "-". A property name that the class does not define makes the
                ' indexer throw, and the outer Catch then stops all further filling.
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
                Dim ReleaseDate As String = If(obj("ReleaseDate") IsNot Nothing, obj("ReleaseDate").ToString(), "-")
                Dim BuildNumber As String = If(obj("BuildNumber") IsNot Nothing, obj("BuildNumber").ToString(), "-")
                Dim InstallDate As String = If(obj("InstallDate") IsNot Nothing, obj("InstallDate").ToString(), "-")
                Dim CodeSet As String = If(obj("CodeSet") IsNot Nothing, obj("CodeSet").ToString(), "-")
                Dim Version As String = If(obj("Version") IsNot Nothing, obj("Version").ToString(), "-")
                Dim Caption As String = If(obj("Caption") IsNot Nothing, obj("Caption").ToString(), "-")
                Dim Status As String = If(obj("Status") IsNot Nothing, obj("Status").ToString(), "-")
                Dim Name As String = If(obj("Name") IsNot Nothing, obj("Name").ToString(), "-")


                ' Each Bios_Item control receives the value both as a new list entry and as its
                ' displayed Text, so the current value is visible without any selection.
                Bios_Item_01.Items.Add(Manufacturer)
                Bios_Item_01.Text = Manufacturer

                Bios_Item_02.Items.Add(SMBIOSBIOSVersion)
                Bios_Item_02.Text = SMBIOSBIOSVersion

                Bios_Item_03.Items.Add(EmbeddedControllerMajorVersion)
                Bios_Item_03.Text = EmbeddedControllerMajorVersion

                Bios_Item_04.Items.Add(CurrentLanguage)
                Bios_Item_04.Text = CurrentLanguage

                ' The baseboard collection is walked again for every BIOS object, and the labels
                ' are rewritten each time with the same board data.
                For Each baseBoardObj As ManagementObject In baseBoardCollection
                    ' These empty initial values are always replaced, either by the WMI value or
                    ' by "-", in the checks that follow.
                    Dim boardManufacturer As String = ""
                    Dim product As String = ""
                    Dim boardVersion As String = ""
                    Dim boardSerialNumber As String = ""
                    Dim sku As String = ""

                    ' The checks below apply the same null-to-"-" rule as the BIOS properties,
                    ' written out as If blocks instead of inline If expressions.
                    If baseBoardObj("Manufacturer") IsNot Nothing Then
                        boardManufacturer = baseBoardObj("Manufacturer").ToString()
                    Else
                        boardManufacturer = "-"
                    End If

                    If baseBoardObj("Product") IsNot Nothing Then
                        product = baseBoardObj("Product").ToString()
                    Else
                        product = "-"
                    End If

                    If baseBoardObj("Version") IsNot Nothing Then
                        boardVersion = baseBoardObj("Version").ToString()
                    Else
                        boardVersion = "-"
                    End If

                    If baseBoardObj("SerialNumber") IsNot Nothing Then
                        boardSerialNumber = baseBoardObj("SerialNumber").ToString()
                    Else
                        boardSerialNumber = "-"
                    End If

                    If baseBoardObj("SKU") IsNot Nothing Then
                        sku = baseBoardObj("SKU").ToString()
                    Else
                        sku = "-"
                    End If

                    ' With several baseboard objects, each pass overwrites these labels, so the
                    ' last board enumerated decides what is shown.
                    Bios_OEM.Text = boardManufacturer
                    Bios_Board_Model.Text = product
                    ' The version text comes from the BIOS object of the outer loop rather than
                    ' from the board, so an SMBIOSBIOSVersion of null produces "Version: -".
                    Bios_Board_Version.Text = "Version: " & SMBIOSBIOSVersion
                Next

            Next
        Catch ex As Exception
        End Try

        Try
        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Acts as the form's close button, saving user settings first and then ending the application.
    ''' </summary>
    Private Sub MB1_Click(sender As Object, e As EventArgs) Handles MB1.Click
        Try
            ' Save runs before Exit so that settings changed during the session are written before
            ' the message loops stop. If Save throws, the Catch skips Exit and the application
            ' keeps running.
            My.Settings.Save()
            Application.Exit()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Any click here does nothing, because the Try block is empty and the button is disabled in
    ''' the Load handler.
    ''' </summary>
    Private Sub MB2_Click(sender As Object, e As EventArgs) Handles MB2.Click
        Try
        Catch ex As Exception
        End Try
    End Sub

End Class
