' Stand-in for the flue-gas analyser that DAS5 reads through J2KProtocol, which isn't here. It
' answers the frames the program sends ("$" + 2-hex size + command + parameter + 2-hex byte-sum
' checksum + CR) on TCP 127.0.0.1, port 4000 or "--port N", and, given a serial device path, on
' that line too: 00 setup, 05 one value (05B5 the fuel name), 02 all values. Its readings come
' from a plain rule of its own, in the units and decimals that J2KProtocol.FillBy gives each
' index, and change over time. It never closes a connection first.
' Start: mono J2KDevice.exe [--port N] [--baud N] [serial device path]
Imports System
Imports System.Collections.Generic
Imports System.Diagnostics
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module J2KDevice
    Const SERIALNUMBER As Integer = &H1234
    Const RFCHANNEL As Integer = 5
    Const SETUP As Integer = 0              'bit 6 would mean °F, bit 3 low-NOx decimals: both off
    Const FUEL As String = "Heizöl EL"
    Const REFO2 As Integer = 30             'reference O2 in tenths of a percent (C3)
    Const UNITINDEX As Integer = 5          'mg/m³ at the reference O2 (C4)
    Const NOVALUE As Integer = &H8000
    Private ReadOnly Latin1 As Encoding = Encoding.GetEncoding("ISO-8859-1")
    Private ReadOnly Clock As Stopwatch = Stopwatch.StartNew()
    Private Baud As Integer = 38400

    Sub Main(ByVal args() As String)
        Dim Port As Integer = 4000
        Dim Line As String = Nothing
        Dim i As Integer = 0
        While i < args.Length
            If args(i) = "--port" Then
                i += 1
                Port = CInt(args(i))
            ElseIf args(i) = "--baud" Then
                i += 1
                Baud = CInt(args(i))
            Else
                Line = args(i)
            End If
            i += 1
        End While

        If Line IsNot Nothing Then
            Dim LineThread As New Thread(Sub() ServeLine(Line))
            LineThread.IsBackground = True
            LineThread.Start()
        End If

        Dim Listener As New TcpListener(IPAddress.Loopback, Port)
        Listener.Start()
        Console.WriteLine("J2KDevice: listening on 127.0.0.1:" & Port)
        Do
            Dim Client As TcpClient = Listener.AcceptTcpClient()
            Client.NoDelay = True
            Dim ClientThread As New Thread(Sub() Serve(Client.GetStream(), Client.Client.RemoteEndPoint.ToString))
            ClientThread.IsBackground = True
            ClientThread.Start()
        Loop
    End Sub

    ''' <summary>
    ''' The line is set raw with stty and opened as a file, because Mono's SerialPort can't open a
    ''' pty (its modem-line ioctls fail); a real line gets its speed the same way.
    ''' </summary>
    Sub ServeLine(ByVal Path As String)
        Try
            Dim Stty As New ProcessStartInfo("stty", "-F " & Path & " " & Baud & " raw -echo")
            Stty.UseShellExecute = False
            Process.Start(Stty).WaitForExit()
            Serve(New FileStream(Path, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1), Path)
        Catch ex As Exception
            Console.WriteLine("J2KDevice: " & Path & ": " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads frames up to CR and answers each one, until the other side closes or the line fails.
    ''' </summary>
    Sub Serve(ByVal s As Stream, ByVal Peer As String)
        Console.WriteLine("J2KDevice: serving " & Peer)
        Dim Frame As New StringBuilder
        Try
            Do
                Dim b As Integer = s.ReadByte()
                If b < 0 Then Exit Do
                If b = AscW("$"c) Then Frame.Clear()
                Frame.Append(ChrW(b))
                If b = 13 Then
                    Dim Reply As String = Answer(Frame.ToString)
                    If Reply IsNot Nothing Then
                        Dim Bytes() As Byte = Latin1.GetBytes(Reply)
                        s.Write(Bytes, 0, Bytes.Length)
                        s.Flush()
                    End If
                    Frame.Clear()
                End If
            Loop
        Catch ex As Exception
            Console.WriteLine("J2KDevice: " & Peer & ": " & ex.Message)
        End Try
        s.Close()
        Console.WriteLine("J2KDevice: " & Peer & " closed")
    End Sub

    ''' <summary>
    ''' The reply to one frame, in the same form: data after the command, the size counting the
    ''' whole frame. Nothing for a frame whose size or checksum is wrong, or an unknown command.
    ''' </summary>
    Function Answer(ByVal Frame As String) As String
        If Frame.Length < 8 OrElse Frame(0) <> "$"c Then Return Nothing
        If Frame.Substring(1, 2) <> Frame.Length.ToString("X2") Then Return Nothing
        If Frame.Substring(Frame.Length - 3, 2).ToUpper <> Checksum(Frame.Substring(0, Frame.Length - 3)) Then Return Nothing
        Dim Command As String = Frame.Substring(3, 2)
        Dim Parameter As String = Frame.Substring(5, Frame.Length - 8)
        Dim Index As Integer
        Dim Data As String
        If Command = "00" Then
            Data = SERIALNUMBER.ToString("X4") & RFCHANNEL.ToString("X2") & SETUP.ToString("X2") & (Baud \ 1200).ToString("X2")
        ElseIf Command = "05" AndAlso Integer.TryParse(Parameter, NumberStyles.HexNumber, Nothing, Index) Then
            If Index = &HB5 Then
                Data = ";B5" & FUEL & ";"
            Else
                Data = ";" & Field(Index, Readings()) & ";"
            End If
        ElseIf Command = "02" Then
            ' Indices 01 to 12 in order, so that the program's signed positions 9 to 11 are the
            ' draught and the two temperatures.
            Dim Values As Dictionary(Of Integer, Integer) = Readings()
            Data = ";"
            For Index = 1 To &H12
                Data &= Field(Index, Values) & ";"
            Next
        Else
            Return Nothing
        End If
        Dim Reply As String = "$" & (Data.Length + 8).ToString("X2") & Command & Data
        Return Reply & Checksum(Reply) & vbCr
    End Function

    Function Checksum(ByVal Text As String) As String
        Dim Sum As Integer = 0
        For Each c As Char In Text
            Sum += AscW(c)
        Next
        Return (Sum And &HFF).ToString("X2")
    End Function

    ''' <summary>
    ''' "IIVVVV": the index and its value as 16 bits, negative ones in two's complement, 0x8000
    ''' where the device has no value.
    ''' </summary>
    Function Field(ByVal Index As Integer, ByVal Values As Dictionary(Of Integer, Integer)) As String
        Dim Value As Integer
        If Not Values.TryGetValue(Index, Value) Then Value = NOVALUE
        Return Index.ToString("X2") & (Value And &HFFFF).ToString("X4")
    End Function

    ''' <summary>
    ''' The readings now, as integers in the decimals that J2KProtocol.FillBy gives each index. The
    ''' burner's O2 swings slowly and lambda, CO2, CO, NO, the losses and the dew point follow it;
    ''' the temperatures swing on periods of their own. No CxHy, S6 or ring-gap sensor and no
    ''' analog inputs: those send 0x8000.
    ''' </summary>
    Function Readings() As Dictionary(Of Integer, Integer)
        Dim t As Double = Clock.Elapsed.TotalSeconds * 2 * Math.PI
        Dim O2 As Double = 4 + 1.5 * Math.Sin(t / 120) + 0.3 * Math.Sin(t / 17)
        Dim Lambda As Double = 21 / (21 - O2)
        Dim CO2 As Double = 15.4 * (21 - O2) / 21                           'CO2max of heating oil EL
        Dim TAir As Double = 20 + 1.5 * Math.Sin(t / 600)
        Dim TGas As Double = 160 + 25 * Math.Sin(t / 90)
        Dim Losses As Double = (TGas - TAir) * (0.68 / (21 - O2) + 0.007)   'Siegert, heating oil
        Dim CO As Double = 10 + 80 / (O2 + 1)
        Dim NO As Double = 45 + 4 * (O2 - 4) + 0.05 * (TGas - 160)
        Dim NO2 As Double = 0.05 * NO
        Dim SO2 As Double = 8 + 2 * Math.Sin(t / 45)
        Dim H2 As Double = 0.3 * CO
        Dim Pressure As Double = 1013 + 2 * Math.Sin(t / 3600)
        ' Dew point (Magnus) of the water vapour: heating oil gives 0.95 mol water per mol carbon.
        Dim Vapour As Double = Math.Log(Pressure * 0.95 / (0.475 + 7.021 * Lambda) / 6.112)
        Dim DewPoint As Double = 243.12 * Vapour / (17.62 - Vapour)
        ' ppm to mg/m³ (CO 1.25, NO 1.34, NO2 and NOx 2.05, SO2 2.86, H2 0.09) at the reference O2.
        Dim Ref As Double = (21 - REFO2 / 10) / (21 - O2)
        Return New Dictionary(Of Integer, Integer) From {
            {&H1, 0}, {&H2, 0}, {&H3, O2 * 10}, {&H4, CO}, {&H5, NO}, {&H6, NO2}, {&H7, SO2},
            {&H8, NOVALUE}, {&H9, (0.1 + 0.04 * Math.Sin(t / 13)) * 100}, {&HA, TAir * 10},
            {&HB, TGas * 10}, {&HC, (28 + Math.Sin(t / 900)) * 10}, {&HD, Lambda * 100},
            {&HE, (100 - Losses) * 10}, {&HF, CO2 * 10}, {&H10, 640 + 5 * Math.Sin(t / 1800)},
            {&H11, 60}, {&H12, 58}, {&H21, CO * 1.25 * Ref}, {&H24, NOVALUE}, {&H27, NOVALUE},
            {&H28, NO * 1.34 * Ref}, {&H29, NO2 * 2.05 * Ref}, {&H2A, SO2 * 2.86 * Ref},
            {&H2E, (3 + 0.5 * Math.Sin(t / 30)) * 100}, {&H2F, H2}, {&H30, NOVALUE},
            {&H3D, Losses * 10}, {&H49, NOVALUE}, {&H4A, NOVALUE}, {&H4C, DewPoint},
            {&H4D, Pressure}, {&H4E, (NO + NO2) * 2.05 * Ref}, {&H4F, H2 * 0.09 * Ref},
            {&H50, NOVALUE}, {&HC3, REFO2}, {&HC4, UNITINDEX}}
    End Function

End Module
