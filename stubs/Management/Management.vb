' Stand-in for WMI (System.Management), a Windows service that isn't here; Mono's own
' System.Management throws NotImplementedException. It answers the queries the program makes,
' "SELECT * FROM <class> [WHERE <property> = '<value>']", from what this machine can tell:
' Win32_PnPEntity lists the serial ports (SerialPort.GetPortNames) as "<description> (<port>)"
' in the class of ports; any other class has no instances here.
Imports System
Imports System.Collections
Imports System.Collections.Generic
Imports System.IO.Ports
Imports System.Text.RegularExpressions

Namespace System.Management

    Public Class ManagementObjectSearcher
        Implements IDisposable
        ' The device class of serial and parallel ports.
        Private Const PortsClassGuid As String = "{4D36E978-E325-11CE-BFC1-08002BE10318}"

        Private ReadOnly _query As String

        Public Sub New(queryString As String)
            _query = queryString
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim m As Match = Regex.Match(_query, "^\s*select\s+\*\s+from\s+(\w+)(?:\s+where\s+(\w+)\s*=\s*'([^']*)')?\s*$", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New NotSupportedException("Query not supported: " & _query)
            Dim found As New List(Of ManagementObject)
            For Each o As ManagementObject In Instances(m.Groups(1).Value)
                If Not m.Groups(2).Success OrElse String.Equals(CStr(o(m.Groups(2).Value)), m.Groups(3).Value, StringComparison.OrdinalIgnoreCase) Then found.Add(o)
            Next
            Return New ManagementObjectCollection(found)
        End Function

        Private Shared Function Instances(className As String) As List(Of ManagementObject)
            Dim list As New List(Of ManagementObject)
            If String.Equals(className, "Win32_PnPEntity", StringComparison.OrdinalIgnoreCase) Then
                For Each port As String In SerialPort.GetPortNames()
                    Dim o As New ManagementObject()
                    o.Properties("Description") = PortDescription(port)
                    o.Properties("Name") = PortDescription(port) & " (" & port & ")"
                    o.Properties("DeviceID") = port
                    o.Properties("ClassGuid") = PortsClassGuid
                    list.Add(o)
                Next
            End If
            Return list
        End Function

        ' What the device name tells of the port's kind.
        Private Shared Function PortDescription(port As String) As String
            If port.Contains("rfcomm") Then Return "Bluetooth Serial Port"
            If port.Contains("ttyUSB") Then Return "USB Serial Port"
            If port.Contains("ttyACM") Then Return "USB Serial Device"
            Return "Communications Port"
        End Function

        ''' <summary>Nothing is held, so there is nothing to release.</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable(Of ManagementObject), IDisposable

        Private ReadOnly _items As List(Of ManagementObject)

        Friend Sub New(items As List(Of ManagementObject))
            _items = items
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of ManagementObject) Implements IEnumerable(Of ManagementObject).GetEnumerator
            Return _items.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function

        ''' <summary>Nothing is held, so there is nothing to release.</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class ManagementObject
        Implements IDisposable
        Friend ReadOnly Properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New()
        End Sub

        ''' <summary>The value of the named property; a name the object lacks is an error.</summary>
        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                If Not Properties.ContainsKey(propertyName) Then Throw New KeyNotFoundException("Not found: " & propertyName)
                Return Properties(propertyName)
            End Get
        End Property

        ''' <summary>Nothing is held, so there is nothing to release.</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
