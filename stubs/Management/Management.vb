' Stand-in for System.Management (WMI), whose ManagementObjectSearcher.Get throws under Mono.
' It holds only the members the program calls. A query of Win32_PnPEntity answers with the serial
' devices present in the current folder: each COM<n> there (the board stand-in links its
' pseudo-terminal so) is one device. A COM<n>.pnp file beside it gives the device's DeviceID on its
' first line and Name on its second; without it the port shows as a plain communications port.
Namespace System.Management

    Public Class ManagementObjectSearcher
        Implements IDisposable

        Private ReadOnly query As String

        Public Sub New(ByVal queryString As String)
            query = queryString
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim found As New List(Of ManagementObject)
            If Regex.IsMatch(query, "\bfrom\s+Win32_PnPEntity\b", RegexOptions.IgnoreCase) Then
                For Each path As String In Directory.GetFileSystemEntries(Directory.GetCurrentDirectory(), "COM*")
                    Dim port As String = System.IO.Path.GetFileName(path)
                    If Not Regex.IsMatch(port, "^COM[0-9]+$") Then Continue For
                    Dim deviceId As String = "ACPI\PNP0501\" & port.Substring(3)
                    Dim name As String = "Communications Port (" & port & ")"
                    If File.Exists(path & ".pnp") Then
                        Dim lines As String() = File.ReadAllLines(path & ".pnp")
                        If lines.Length > 0 Then deviceId = lines(0)
                        If lines.Length > 1 Then name = lines(1)
                    End If
                    found.Add(New ManagementObject(deviceId, name))
                Next
            End If
            Return New ManagementObjectCollection(found)
        End Function

        ' Holds no handle, so there is nothing to release.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable, IDisposable

        Private ReadOnly items As List(Of ManagementObject)

        Friend Sub New(ByVal found As List(Of ManagementObject))
            items = found
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return items.GetEnumerator()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class ManagementObject
        Public ReadOnly Property Properties As New PropertyDataCollection

        Friend Sub New(ByVal deviceId As String, ByVal name As String)
            Properties.Add("DeviceID", deviceId)
            Properties.Add("Name", name)
        End Sub
    End Class

    Public Class PropertyDataCollection
        Private ReadOnly values As New Dictionary(Of String, PropertyData)(StringComparer.OrdinalIgnoreCase)

        Friend Sub Add(ByVal name As String, ByVal value As Object)
            values(name) = New PropertyData(value)
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As PropertyData
            Get
                Return values(propertyName)
            End Get
        End Property
    End Class

    Public Class PropertyData
        Public ReadOnly Property Value As Object

        Friend Sub New(ByVal propertyValue As Object)
            Value = propertyValue
        End Sub
    End Class
End Namespace
