' Stands in for the .NET Framework's System.Management (WMI queries), whose
' ManagementObjectSearcher.Get throws NotImplementedException under Mono.
' Devices are read from what Linux exposes in /sys/bus/usb/devices.
Namespace System.Management

    ''' <summary>
    ''' Unlike System.Management, which runs the query through WMI, this stub only reads the class
    ''' after FROM.
    ''' </summary>
    Public Class ManagementObjectSearcher
        Private ReadOnly query As String

        Public Sub New(queryString As String)
            query = queryString
        End Sub

        ' Win32_PnPEntity and Win32_PnPSignedDriver: one object per USB device, with its Manufacturer and Name.
        Public Function [Get]() As ManagementObjectCollection
            Dim result As New ManagementObjectCollection()
            Dim words = query.Split({" "c, vbTab(0)}, StringSplitOptions.RemoveEmptyEntries)
            Dim at = Array.FindIndex(words, Function(w) w.Equals("from", StringComparison.OrdinalIgnoreCase))
            ' A WHERE clause is ignored here, so every USB device comes back, and any other class
            ' gives an empty collection.
            If at < 0 OrElse at + 1 >= words.Length Then Return result
            Dim wmiClass = words(at + 1)
            If Not (wmiClass.Equals("Win32_PnPEntity", StringComparison.OrdinalIgnoreCase) OrElse
                    wmiClass.Equals("Win32_PnPSignedDriver", StringComparison.OrdinalIgnoreCase)) Then Return result

            Const usb = "/sys/bus/usb/devices"
            If Not Directory.Exists(usb) Then Return result
            For Each dev In Directory.GetDirectories(usb)
                ' interfaces (1-1:1.0) have no idVendor; devices do
                If Not File.Exists(Path.Combine(dev, "idVendor")) Then Continue For
                Dim item As New ManagementBaseObject()
                Dim m = Path.Combine(dev, "manufacturer")
                item.properties("Manufacturer") = If(File.Exists(m), File.ReadAllText(m).Trim(), Nothing)
                ' As on Windows ("... (COM3)"), the name ends in the serial port the device gives, if any.
                Dim product = Path.Combine(dev, "product")
                item.properties("Name") = If(File.Exists(product), File.ReadAllText(product).Trim(), "")
                For Each iface In Directory.GetDirectories(dev, Path.GetFileName(dev) & ":*")
                    Dim ttys As New List(Of String)(Directory.GetDirectories(iface, "tty?*"))
                    If Directory.Exists(Path.Combine(iface, "tty")) Then ttys.AddRange(Directory.GetDirectories(Path.Combine(iface, "tty")))
                    For Each tty In ttys
                        item.properties("Name") &= " (/dev/" & Path.GetFileName(tty) & ")"
                    Next
                Next
                result.items.Add(item)
            Next
            Return result
        End Function
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable
        Friend ReadOnly items As New List(Of ManagementBaseObject)

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return items.GetEnumerator()
        End Function
    End Class

    Public Class ManagementBaseObject
        Friend ReadOnly properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                ' A missing property throws KeyNotFoundException here, where System.Management
                ' throws ManagementException.
                Return properties(propertyName)
            End Get
        End Property
    End Class

End Namespace
