' Wraps either a SerialPort or a TcpClient behind one set of open, close, read and write calls,
' and picks the transport by the IsComport flag. SwitchToComPort or SwitchToTcpPort chooses the
' mode while closed, and Open then connects. Read, ReadTo, Write, BytesToRead and DiscardInBuffer
' each branch on the same flag, going either to the serial port or to the NetworkStream taken from
' the connected TcpClient. Serial settings such as baud rate and parity pass straight to the
' SerialPort, and only ReadTimeout also reaches the TCP side.
Imports System.IO.Ports
Imports System.Threading.Thread
Imports System.Net.Sockets
Imports System.Text


Public Class ComTcpPort
    Private ComPort As New SerialPort
    Private TcpPort As New TcpClient
    Private IsComport As Boolean = True     'True: use Comport
    Private IpHostname As String = ""       'in case of Tcp-Port
    Private IpPort As Integer = 0           'in case of Tcp-Port
    Private Stream As NetworkStream         'in case of Tcp-Port


    Public ReadOnly Property ConnectedAsComport As Boolean
        Get
            Return IsComport
        End Get
    End Property
    ''' <summary>
    ''' These serial settings only forward to the SerialPort, and TCP mode ignores them.
    ''' </summary>
    Public Property Portname As String
        Set(ByVal value As String)
            ComPort.PortName = value
        End Set
        Get
            Return ComPort.PortName
        End Get
    End Property
    Public Property Parity As Parity
        Set(ByVal value As Parity)
            ComPort.Parity = value
        End Set
        Get
            Return ComPort.Parity
        End Get
    End Property
    Public Property DataBits As Integer
        Set(ByVal value As Integer)
            ComPort.DataBits = value
        End Set
        Get
            Return ComPort.DataBits
        End Get
    End Property
    Public Property StopBits As StopBits
        Set(ByVal value As StopBits)
            ComPort.StopBits = value
        End Set
        Get
            Return ComPort.StopBits
        End Get
    End Property
    Public Property Encoding As Encoding
        Set(ByVal value As Encoding)
            ComPort.Encoding = value
        End Set
        Get
            Return ComPort.Encoding
        End Get
    End Property
    Public Property BaudRate As Integer
        Set(ByVal value As Integer)
            ComPort.BaudRate = value
        End Set
        Get
            Return ComPort.BaudRate
        End Get
    End Property
    ''' <summary>
    ''' In TCP mode Open sets new 1000 ms timeouts on a fresh client and stream, so a value set
    ''' before Open does not carry over and has to be set again after Open.
    ''' </summary>
    Public Property ReadTimeout As Integer
        Set(ByVal value As Integer)
            ComPort.ReadTimeout = value
            ' After a TCP session the closed TcpClient throws on any setting, so it is set on TCP only.
            If Not IsComport Then TcpPort.ReceiveTimeout = value
            If Not Stream Is Nothing Then Stream.ReadTimeout = value
        End Set
        Get
            ' The getter reports the serial value even in TCP mode.
            Return ComPort.ReadTimeout
        End Get
    End Property

    ''' <summary>
    ''' Both switch methods do nothing while a connection is open, so the mode and the TCP target
    ''' only change between Close and Open.
    ''' </summary>
    Public Sub SwitchToComPort()
        If IsOpen() Then Exit Sub
        IsComport = True
    End Sub
    Public Sub SwitchToTcpPort(IP As String, IPPort As Integer)
        If IsOpen() Then Exit Sub
        IsComport = False
        IpHostname = IP
        Me.IpPort = IPPort
    End Sub
    Public Function IsOpen() As Boolean
        If IsComport Then
            Return ComPort.IsOpen
        Else
            ' After Close the TcpClient is disposed and reading Connected can throw, which is
            ' reported as not open.
            Try
                ' Connected reflects the state after the last socket operation rather than a live
                ' check, so a dropped peer can still read as open until a read or write fails.
                Return TcpPort.Connected
            Catch ex As Exception
                Return False
            End Try
        End If
    End Function
    Public Sub Open()
        If IsComport Then
            ComPort.Open()
        Else
            ' A new client is built on each open because a closed TcpClient cannot connect again.
            TcpPort = New TcpClient
            TcpPort.SendTimeout = 1000
            TcpPort.ReceiveTimeout = 1000
            TcpPort.NoDelay = True
            ' The connect runs asynchronously and gets at most 1000 ms, and success is judged by
            ' Connected rather than by the result of the wait.
            Dim Result As IAsyncResult = TcpPort.BeginConnect(IpHostname, IpPort, Nothing, Nothing)
            Dim Success As Boolean = Result.AsyncWaitHandle.WaitOne(1000, True)
            If TcpPort.Connected Then
                Stream = TcpPort.GetStream()
                Stream.WriteTimeout = 1000
                Stream.ReadTimeout = 1000
            Else
                TcpPort.Close()
                Throw New Exception("Verbindung konnte nicht hergestellt werden zu: " & IpHostname)
            End If
        End If
    End Sub
    Public Sub Close()
        If IsComport Then
            ComPort.Close()
        Else
            TcpPort.Close()
            Try
                If Not Stream Is Nothing Then Stream.Close()
            Catch
            End Try
        End If
    End Sub
    Public Overloads Sub Write(ByRef Buffer() As Byte, Offset As Integer, Count As Integer)
        If IsComport Then
            ComPort.Write(Buffer, Offset, Count)
        Else
            Stream.Write(Buffer, Offset, Count)
        End If
    End Sub
    Public Overloads Sub Write(Text As String)
        If IsComport Then
            ComPort.Write(Text)
        Else
            ' Each char becomes one byte, the first byte BitConverter gives for it (the low byte
            ' on little-endian machines), so only codes up to 255 pass intact. The array has one
            ' spare slot, so writing Buffer.Length - 1 sends exactly Text.Length bytes.
            Dim Buffer(Text.Length) As Byte
            For i = 0 To Text.Length - 1
                Buffer(i) = System.BitConverter.GetBytes(Text.Chars(i))(0)
            Next
            Stream.Write(Buffer, 0, Buffer.Length - 1)
        End If
    End Sub

    'ReadTo 
    'Return characters from the serialport until specified Value has been found

    Public Function ReadTo(Value As String) As String
        ' SerialPort.ReadTo returns the text before Value, but the TCP branch returns text that
        ' ends with Value.
        If IsComport Then
            Return ComPort.ReadTo(Value)
        Else
            Dim bData(1024) As Byte
            Dim Buffer As String = ""
            Dim code As Short
            Dim Character As Char
            ' Contains is tested before every byte, so an empty Value returns "" without reading.
            ' Each byte becomes the char with the same code, from 0 to 255, and a read timeout
            ' comes out as an exception from ReadByte.
            Do While Not Buffer.Contains(Value)
                code = -2                                       'just to be sure we can compare with < 0
                code = Stream.ReadByte()
                If code > -1 Then
                    Character = ChrW(code)
                    Buffer = Buffer + Character
                Else
                    Debug.Print("ReadTo: ReadByte = EndOfStream")
                    Throw New IO.EndOfStreamException("ReadTo: ReadByte = EndOfStream")
                End If
            Loop
            Return Buffer
        End If
    End Function
    Public Function BytesToRead() As Integer
        If IsComport Then
            Return ComPort.BytesToRead
        Else
            ' A caller that polls this before Read will always go on to Read in TCP mode, and that
            ' Read waits up to the stream read timeout when nothing has arrived.
            Return 1    'TcpClient cannot tell you the number of bytes readable
        End If
    End Function
    Public Function Read(ByRef Buffer() As Byte, Offset As Integer, Count As Integer) As Integer
        If IsComport Then
            Return ComPort.Read(Buffer, Offset, Count)
        Else
            ' Stream.Read may return fewer than Count bytes, and returns 0 once the peer has
            ' closed the connection.
            Return Stream.Read(Buffer, Offset, Count)
        End If
    End Function
    Public Sub DiscardInBuffer()
        If IsComport Then
            ComPort.DiscardInBuffer()
        Else
            Stream.Flush()
            Dim Junk(1023) As Byte
            ' Only bytes that have already arrived are dropped, because the loop stops as soon as
            ' DataAvailable is false.
            Do While Stream.DataAvailable
                Stream.Read(Junk, 0, Junk.Length)
            Loop
        End If
    End Sub
End Class
