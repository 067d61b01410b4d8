' Stand-in for System.Management (WMI) on builds outside Windows, where Mono's own assembly throws
' NotImplementedException. It answers "SELECT * FROM Win32_BIOS" and "SELECT * FROM Win32_BaseBoard"
' from the Linux firmware (DMI) files in /sys/class/dmi/id, or in the folder that the environment
' variable BIOSVIEW_DMI_DIR names. A property with no file gives Nothing; no folder, no instance.

Namespace System.Management

    Public Class ManagementObjectSearcher
        ''' <summary>WMI property = DMI file, with ":n" for the n-th dot-separated part of its text.</summary>
        Private Shared ReadOnly Classes As New Dictionary(Of String, String())(StringComparer.OrdinalIgnoreCase) From {
            {"Win32_BIOS", {"Manufacturer=bios_vendor", "SMBIOSBIOSVersion=bios_version", "ReleaseDate=bios_date",
                            "SystemBiosMajorVersion=bios_release:0", "SystemBiosMinorVersion=bios_release:1",
                            "EmbeddedControllerMajorVersion=ec_firmware_release:0", "EmbeddedControllerMinorVersion=ec_firmware_release:1",
                            "SerialNumber=product_serial"}},
            {"Win32_BaseBoard", {"Manufacturer=board_vendor", "Product=board_name", "Version=board_version", "SerialNumber=board_serial"}}}

        Private ReadOnly queryString As String

        Public Sub New(scope As String, query As String)
            queryString = query
        End Sub

        Public Sub New(query As String)
            queryString = query
        End Sub

        ''' <summary>Reads one instance of the queried class from the DMI folder.</summary>
        Public Function [Get]() As ManagementObjectCollection
            Dim folder As String = If(Environment.GetEnvironmentVariable("BIOSVIEW_DMI_DIR"), "/sys/class/dmi/id")
            Dim mapping As String() = Nothing
            Dim found As New List(Of ManagementObject)
            If Classes.TryGetValue(queryString.Trim().Split(" "c).Last(), mapping) AndAlso IO.Directory.Exists(folder) Then
                Dim obj As New ManagementObject()
                For Each entry As String In mapping
                    Dim parts As String() = entry.Split("="c, ":"c)
                    Dim value As String = ReadValue(IO.Path.Combine(folder, parts(1)))
                    If value IsNot Nothing AndAlso parts.Length > 2 Then
                        Dim pieces As String() = value.Split("."c)
                        value = If(pieces.Length > CInt(parts(2)), pieces(CInt(parts(2))), Nothing)
                    End If
                    obj.values(parts(0)) = value
                Next
                found.Add(obj)
            End If
            Return New ManagementObjectCollection(found)
        End Function

        ''' <summary>The file's text without its line break, or Nothing where it is missing or unreadable.</summary>
        Private Shared Function ReadValue(path As String) As String
            Try
                Return IO.File.ReadAllText(path).Trim()
            Catch ex As Exception
                Return Nothing
            End Try
        End Function
    End Class

    Public Class ManagementObjectCollection
        Inherits ObjectModel.ReadOnlyCollection(Of ManagementObject)

        Friend Sub New(list As IList(Of ManagementObject))
            MyBase.New(list)
        End Sub
    End Class

    Public Class ManagementObject
        Friend ReadOnly values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>A property's value, or Nothing where the firmware does not give it.</summary>
        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                Dim value As Object = Nothing
                values.TryGetValue(propertyName, value)
                Return value
            End Get
        End Property
    End Class
End Namespace
