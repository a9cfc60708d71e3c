''' <summary>
''' Talks to a J2K device over a serial port or TCP and keeps the latest readings as an array of
''' DataStructure records. Connecting first listens for a frame of the old protocol, which arrives
''' without any command being sent. If none comes, it falls back to the command protocol, whose
''' setup answer also sets the Fahrenheit and low-NOx flags. The mode found is kept in OldProtocol
''' and steers GetAllValues. Each command goes through SendCommandGetAnswer, which frames it with
''' start character, length, checksum and CR and checks the reply's checksum. GetValue reads one
''' value by its hex position and FillBy labels it, while GetAllValues and GetAllOldValues refill
''' the shared array with names, units, visibility and Deci.
''' </summary>
Public Class J2KProtocol
    ''' <summary>
    ''' One port object serves both transports; SwitchToComPort or SwitchToTcpPort picks which, and
    ''' every read and write in this class goes through it.
    ''' </summary>
    Private Port As New ComTcpPort
    Const STARTCHAR = "$"
    ''' <summary>
    ''' The carriage return ends each outgoing frame, and ReadTo waits for it to mark the end of
    ''' each answer.
    ''' </summary>
    Const ENDCHAR = vbCr
    Private internSerialnumber As Integer = 0
    Private internRFChannel As Byte = 0
    ''' <summary>
    ''' Setup byte from the command 00 answer; GetSetup takes the Fahrenheit and low-NOx flags from
    ''' its bits.
    ''' </summary>
    Private internSetup As Byte = 0
    Private internBaudrate As Byte = 0
    ''' <summary>
    ''' One reading: Index is the device's value position and Value the decoded 16-bit word without
    ''' scaling; Name, Unit, Deci and Shown come from the fixed tables in this class.
    ''' </summary>
    Structure DataStructure
        Dim Index As Byte
        Dim Value As Integer
        Dim Shown As Boolean
        Dim Deci As Byte
        Dim Name As String
        Dim Unit As String
    End Structure
    ''' <summary>
    ''' Nineteen slots (upper bound 18). The command protocol stores each value in the slot equal to
    ''' its index, while the old protocol fills fixed slots by word position.
    ''' </summary>
    Private internalLastReadValues(18) As DataStructure
    Private internFahrenheit As Boolean = False
    ''' <summary>
    ''' Set by the connect methods; when True, GetAllValues reads a streamed frame instead of
    ''' sending command 02.
    ''' </summary>
    Private OldProtocol As Boolean = False
    Private internLowNOx As Boolean = False
    ''' <summary>
    ''' Attempt limit for SendCommandGetAnswer; GetOldProtocol compares its error score against it
    ''' instead.
    ''' </summary>
    Const MAXRETRY As Integer = 20

    ''' <summary>
    ''' Returns False without touching the port if it is already open. Otherwise it opens the port
    ''' with 8 data bits, no parity and one stop bit, then probes. A streamed old-protocol frame
    ''' wins; failing that, a valid answer to command 00 is accepted. If both fail or anything
    ''' throws, the port is closed again.
    ''' </summary>
    Public Function ConnectToJ2KNOn(ByVal PortName As String, Optional ByVal BaudRate As Integer = 38400) As Boolean
        Port.SwitchToComPort()

        If Not Port.IsOpen Then
            Port.Portname = PortName
            Port.Parity = IO.Ports.Parity.None
            Port.DataBits = 8
            Port.StopBits = IO.Ports.StopBits.One
            ' ISO-8859-1 maps each byte 0-255 to the character with the same code, so Write and
            ' ReadTo pass bytes through unchanged and the checksum sums byte values.
            Port.Encoding = System.Text.Encoding.GetEncoding("ISO-8859-1")
            Port.BaudRate = BaudRate
            Port.ReadTimeout = 500

            Try
                Port.Open()
                ' The old protocol is tried first because it needs no command; a successful probe
                ' already fills LastReadValues as a side effect.
                If GetAllOldValues() IsNot Nothing Then
                    OldProtocol = True
                    Return True
                End If
                'Technically we are connected, but we have no connection to the J2K so use the com port
                If GetSetup() Then
                    OldProtocol = False
                    Return True
                End If
                ' Neither protocol answered. The port is closed so a later call can configure it
                ' again, since configuration is skipped while the port is open.
                Port.Close()
            Catch
                Port.Close()
            End Try
        End If
        Return False
    End Function

    ''' <summary>
    ''' Only the command protocol is probed over TCP, so a successful TCP connection always leaves
    ''' OldProtocol False.
    ''' </summary>
    Public Function ConnectToJ2KNOnTcp(ByVal IP As String, ByVal IPPort As Int16) As Boolean
        Try
            Port.SwitchToTcpPort(IP, IPPort)
            Port.Open()
            ' Here the timeout is set after Open; if Open or GetSetup fails, the port is closed
            ' and False is returned.
            Port.ReadTimeout = 500
            If GetSetup() Then
                OldProtocol = False
                Return True
            End If
            Port.Close()
        Catch ex As Exception
            Port.Close()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns the array itself, not a copy, so a caller's edits change the stored records.
    ''' Array.Resize replaces the array, so a reference taken earlier does not follow later reads.
    ''' </summary>
    Public ReadOnly Property LastReadValues() As DataStructure()
        Get
            Return internalLastReadValues
        End Get
    End Property

    Public Sub ResetLastReadValue()
        ' Leaves an empty array, so lookups return the default record until values are added
        ' again.
        Array.Resize(internalLastReadValues, 0)
    End Sub

    Public Sub AddLastReadValue(ByVal Value As DataStructure)
        ' Each call copies the whole array into a new one that is one element longer.
        Array.Resize(internalLastReadValues, internalLastReadValues.Length + 1)
        internalLastReadValues(internalLastReadValues.Length - 1) = Value
    End Sub

    ''' <summary>
    ''' Index is plain hex without a prefix, e.g. "0A" gives 10; non-hex text or a value above FF
    ''' makes Byte.Parse throw.
    ''' </summary>
    Public Function GetValueByIndex(ByVal Index As String) As DataStructure
        Return GetValueByIndex(Byte.Parse(Index, Globalization.NumberStyles.AllowHexSpecifier))
    End Function

    ''' <summary>
    ''' Replaces the unit of every record whose Index matches, not only the first; with no match
    ''' nothing changes.
    ''' </summary>
    Public Sub SetLastReadValueBy(ByVal Index As String, ByVal ReplaceUnit As String)
        For i As Int16 = 0 To internalLastReadValues.Length - 1
            If (Byte.Parse(Index, Globalization.NumberStyles.AllowHexSpecifier) = internalLastReadValues(i).Index) Then
                internalLastReadValues(i).Unit = ReplaceUnit
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns the first record with that Index. When none matches it returns a default record,
    ''' which looks like a zero entry except that Name and Unit are Nothing.
    ''' </summary>
    Public Function GetValueByIndex(ByVal Index As Integer) As DataStructure
        Dim retDataStructure As DataStructure
        For i As Integer = 0 To internalLastReadValues.Length - 1
            If internalLastReadValues(i).Index = Index Then
                Return internalLastReadValues(i)
            End If
        Next
        Return retDataStructure
    End Function

    ''' <summary>
    ''' Case-insensitive substring match where the first hit wins, so "co" also matches any name
    ''' that merely contains those letters. A record whose Name is Nothing makes ToLower throw.
    ''' </summary>
    Public Function GetValueByName(ByVal Name As String) As DataStructure
        Dim retDataStructure As DataStructure
        For i As Integer = 0 To internalLastReadValues.Length - 1
            If internalLastReadValues(i).Name.ToLower.Contains(Name.ToLower) Then
                Return internalLastReadValues(i)
            End If
        Next
        Return retDataStructure
    End Function

    Public ReadOnly Property Serialnumber() As Integer
        Get
            Return internSerialnumber
        End Get
    End Property

    Public ReadOnly Property RFChannel() As Byte
        Get
            Return internRFChannel
        End Get
    End Property

    ''' <summary>
    ''' Returns True whenever Port.Close returns.
    ''' </summary>
    Public Function CloseConnection() As Boolean
        Dim ret As Boolean = False
        Port.Close()
        ret = True
        Return ret
    End Function

    Public Function IsOld() As Boolean
        Return OldProtocol
    End Function

    Public Function IsOpen() As Boolean
        Return Port.IsOpen
    End Function

    ''' <summary>
    ''' The frame sent is "$", two hex digits of the frame length, the command, the parameter, two
    ''' checksum digits and CR. The length, Parameter.Length + 8, counts all of these: command "05"
    ''' with parameter "0A" gives 10, sent as "0A". Returns the answer when its checksum matches,
    ''' otherwise an empty string.
    ''' </summary>
    Public Function SendCommandGetAnswer(ByVal Command As String, Optional ByVal Parameter As String = "") As String
        Dim Pruef As String
        Dim Dum As Integer = 0
        Dim re As String = ""
        Dim Size As Int16 = Parameter.Length + 8
        Dim SizeHex As String = String.Format("{0:X2}", Size)
        Dim msg As String = STARTCHAR & SizeHex & Command & Parameter
        'Calculate Pruef
        For i As Int16 = 0 To msg.Length - 1
            Dum += Asc((msg.Substring(i, 1)).ToCharArray()(0))
        Next
        Pruef = String.Format("{0:X2}", Dum)
        'SendMessage
        msg &= Pruef.Substring(Pruef.Length - 2, 2) & ENDCHAR
        re = ""
        Dim cpt As Int16 = 0
        ' Repeats while no answer has arrived and attempts remain. A successful read leaves the
        ' loop with cpt below MAXRETRY, and the check after the loop depends on that.
        Do While cpt < MAXRETRY And re = ""
            Try
                Port.Write(msg)
                re = Port.ReadTo(ENDCHAR)
            Catch ex As TimeoutException
                Debug.Print("SendCommandGetAnswer:" & ex.Message)
                cpt += 1
                ' On a serial port one failure ends the loop; only TCP gets up to MAXRETRY
                ' attempts.
                If Port.ConnectedAsComport Then
                    cpt = MAXRETRY
                End If
                ' Closing and reopening resets the connection before the frame is written again. A
                ' failed reopen is ignored and shows up as the next attempt's exception.
                Port.Close()
                Try
                    Port.Open()
                Catch ex2 As Exception
                End Try
            Catch ex As Exception
                Debug.Print("SendCommandGetAnswer:" & ex.Message)
                cpt += 1
                If Port.ConnectedAsComport Then
                    cpt = MAXRETRY
                End If
                Port.Close()
                Try
                    Port.Open()
                Catch ex2 As Exception
                End Try
            End Try
        Loop
        'Calculate Pruef from answer
        If cpt >= MAXRETRY Then
            ' Every attempt failed, so the caller gets an empty string.
            re = ""
        Else
            Dum = 0
            ' The sum covers everything except the last two characters, which hold the checksum
            ' sent by the device. Over TCP the answer still ends with the CR, which is left out.
            Dim Frame As String = re.TrimEnd(CChar(ENDCHAR))
            For i As Int16 = 0 To Frame.Length - 3
                Dum += Asc((Frame.Substring(i, 1)).ToCharArray()(0))
            Next
            Pruef = String.Format("{0:X2}", Dum)
            ' The comparison is case-sensitive against uppercase digits, so a device checksum in
            ' lowercase hex counts as a mismatch.
            If Not (Pruef.Substring(Pruef.Length - 2, 2) = Frame.Substring(Frame.Length - 2, 2)) Then
                re = ""
            End If
        End If
        'Return answer
        Return re
    End Function

    ''' <summary>
    ''' Collects streamed bytes without sending anything and returns one 30-byte frame that starts
    ''' with the sync bytes 255, 255, or Nothing. Each timeout or other exception adds 10 to
    ''' ReadError, and attempts go on while it is at most MAXRETRY (20). Three failures therefore
    ''' end it: 0, 10, 20, then 30.
    ''' </summary>
    Public Function GetOldProtocol() As ArrayList
        Dim ReadError As Integer = 0
        Dim IsRead As Boolean = False
        Dim table As New ArrayList
        Do While Not IsRead And ReadError <= MAXRETRY
            Try
                ' At least 60 bytes are gathered so that, with 30-byte frames, a frame start falls
                ' in the first half and all 30 of its bytes are present.
                Do
                    Dim antw As Integer = Port.BytesToRead
                    ' The array is one byte longer than BytesToRead, so with nothing buffered Read
                    ' still asks for one byte and waits up to ReadTimeout.
                    Dim b() As Byte = New Byte(antw) {}
                    Dim n As Integer = Port.Read(b, 0, b.Length)
                    For k As Integer = 0 To n - 1
                        table.Add(b(k))
                    Next
                Loop While table.Count < 60

                'Start with start word
                Do While table(0) <> 255 OrElse table(1) <> 255
                    ' If no two adjacent 255 bytes remain, the list shrinks until table(1) throws,
                    ' and the general handler below counts that as an error.
                    table.RemoveAt(0)
                Loop

                'We need exactly 30 bytes not more
                Do While table.Count > 30
                    ' Bytes after the first 30 belong to the next frame and are dropped.
                    table.RemoveAt(30)
                Loop

                ' Reached only when fewer than 30 bytes follow the sync word; this returns Nothing
                ' at once instead of retrying.
                If table.Count < 30 Then
                    Return Nothing
                End If
                IsRead = True
            Catch ex As TimeoutException
                ReadError += 10
            Catch ex As System.Exception
                ' Flushes what is buffered on the port; bytes already in table stay there for the
                ' next attempt.
                Do While Port.BytesToRead > 0
                    Port.DiscardInBuffer()
                Loop
                ReadError += 10
            End Try
            ' After a successful read table holds exactly 30 bytes, so this only fires after an
            ' exception that left extra bytes. They are discarded and 1 is added to ReadError.
            If table.Count > 30 Then
                table.Clear()
                ReadError += 1
            End If
        Loop
        ' The result is Nothing unless one of the attempts read a complete frame.
        If Not IsRead Then
            Return Nothing
        Else
            Return table
        End If
    End Function

    ''' <summary>
    ''' Sends command 00 and reads fixed zero-based character positions of the answer as hex: 5-8
    ''' serial number, 9-10 RF channel, 11-12 setup byte, 13-14 baud rate byte. An answer shorter
    ''' than 15 characters makes Substring throw out of this method.
    ''' </summary>
    Public Function GetSetup() As Boolean
        Dim re As Boolean = False
        Dim answer As String = SendCommandGetAnswer("00")
        If answer = "" Or answer = "False" Then
            re = False
        Else
            ' E.g. the characters "04D2" give serial number 1234.
            internSerialnumber = CInt("&H" & answer.Substring(5, 4))
            ' The hex text becomes an Integer, which turns back into decimal text for Byte.Parse;
            ' two hex digits cannot exceed 255.
            internRFChannel = Byte.Parse(CInt("&H" & answer.Substring(9, 2)))
            internSetup = Byte.Parse(CInt("&H" & answer.Substring(11, 2)))
            internBaudrate = Byte.Parse(CInt("&H" & answer.Substring(13, 2)))
            Dim sb As Byte = Byte.Parse(internSetup)
            ' Bit value 64 sets the Fahrenheit flag and bit value 8 the low-NOx flag, so a setup
            ' byte of 48 hex (72) sets both. FillBy reads these flags for units and Deci.
            internFahrenheit = (sb And 64) <> 0
            internLowNOx = (sb And 8) <> 0
            re = True
        End If
        Return re
    End Function

    ''' <summary>
    ''' Reads one streamed frame and writes its 16-bit words into fixed slots of LastReadValues,
    ''' then sets names, units, Shown and Deci for all 19 slots. Returns that same array, or Nothing
    ''' when no frame could be read, leaving the array untouched. Index fields are not assigned
    ''' here, so slots keep whatever Index they had before.
    ''' </summary>
    Public Function GetAllOldValues() As DataStructure()
        Dim re() As DataStructure = Nothing
        Dim answer As ArrayList = GetOldProtocol()
        If answer Is Nothing Then
            Return Nothing
        End If
        ' One byte longer than the frame; after the swap below, the last three bytes stay zero.
        Dim dum(answer.Count) As Byte
        Dim Dum2 As Integer
        ' Resizing keeps existing entries, so slots without a new value keep their old content.
        Array.Resize(internalLastReadValues, 19)

        ' Skips the two sync bytes and swaps each byte pair so that BitConverter, on a
        ' little-endian machine, reads each word high byte first. Frame bytes 00 D2 at positions 2
        ' and 3 become dum 0 = D2 and dum 1 = 00, read as 210.
        For i As Int32 = 2 To answer.Count - 1 Step 2
            dum(i - 2) = answer(i + 1)
            dum(i - 1) = answer(i)
        Next

        ' From here on any runtime error is skipped and execution continues with the next
        ' statement, so the method still returns the array.
        On Error Resume Next
        Dum2 = 0
        ' Word offsets 0 to 22 map to slots 3, 4, 11, 13, 14, 15, 0, 10, 5, 7, 6, 8 in that order;
        ' later words are not stored. A zero word leaves the slot's previous Value in place.
        For i As Int32 = 0 To dum.Length - 2 Step 2
            Dum2 = BitConverter.ToUInt16(dum, i)
            If i = 0 And Dum2 <> 0 Then
                internalLastReadValues(3).Value = Dum2
            End If
            If i = 2 And Dum2 <> 0 Then
                internalLastReadValues(4).Value = Dum2
            End If
            If i = 4 And Dum2 <> 0 Then
                internalLastReadValues(11).Value = Dum2
            End If
            If i = 6 And Dum2 <> 0 Then
                internalLastReadValues(13).Value = Dum2
            End If
            If i = 8 And Dum2 <> 0 Then
                internalLastReadValues(14).Value = Dum2
            End If
            If i = 10 And Dum2 <> 0 Then
                internalLastReadValues(15).Value = Dum2
            End If
            If i = 12 And Dum2 <> 0 Then
                internalLastReadValues(0).Value = Dum2
            End If
            If i = 14 And Dum2 <> 0 Then
                internalLastReadValues(10).Value = Dum2
            End If
            If i = 16 And Dum2 <> 0 Then
                internalLastReadValues(5).Value = Dum2
            End If
            If i = 18 And Dum2 <> 0 Then
                internalLastReadValues(7).Value = Dum2
            End If
            If i = 20 And Dum2 <> 0 Then
                internalLastReadValues(6).Value = Dum2
            End If
            If i = 22 And Dum2 <> 0 Then
                internalLastReadValues(8).Value = Dum2
            End If
        Next

        internalLastReadValues(0).Name = "Answer J2K"
        internalLastReadValues(1).Name = "Status 1 analyzer"
        internalLastReadValues(2).Name = My.Resources.Errorstatus
        internalLastReadValues(3).Name = My.Resources.O2
        internalLastReadValues(4).Name = My.Resources.CO
        internalLastReadValues(5).Name = My.Resources.NO
        internalLastReadValues(6).Name = My.Resources.NO2
        internalLastReadValues(7).Name = My.Resources.SO2
        internalLastReadValues(8).Name = My.Resources.CxHy
        internalLastReadValues(9).Name = My.Resources.Zug
        internalLastReadValues(10).Name = My.Resources.TempAir
        internalLastReadValues(11).Name = My.Resources.TempGas
        internalLastReadValues(12).Name = My.Resources.TempSensor
        internalLastReadValues(13).Name = My.Resources.Lambda
        internalLastReadValues(14).Name = My.Resources.Eta
        internalLastReadValues(15).Name = My.Resources.CO2
        internalLastReadValues(16).Name = My.Resources.Accu
        internalLastReadValues(17).Name = "RSSI remote unit"
        internalLastReadValues(18).Name = "RSSI basic unit"

        internalLastReadValues(0).Unit = ""
        internalLastReadValues(1).Unit = ""
        internalLastReadValues(2).Unit = ""
        internalLastReadValues(3).Unit = "%"
        internalLastReadValues(4).Unit = My.Resources.Ppm
        internalLastReadValues(5).Unit = My.Resources.Ppm
        internalLastReadValues(6).Unit = My.Resources.Ppm
        internalLastReadValues(7).Unit = My.Resources.Ppm
        internalLastReadValues(8).Unit = My.Resources.Ppm
        ' Slot 9 has no unit here, while GetAllValues gives it hPa.
        internalLastReadValues(9).Unit = ""
        internalLastReadValues(10).Unit = My.Resources.DegreesC
        internalLastReadValues(11).Unit = My.Resources.DegreesC
        internalLastReadValues(12).Unit = My.Resources.DegreesC
        internalLastReadValues(13).Unit = ""
        internalLastReadValues(14).Unit = "%"
        internalLastReadValues(15).Unit = "%"
        internalLastReadValues(16).Unit = My.Resources.V
        internalLastReadValues(17).Unit = ""
        internalLastReadValues(18).Unit = ""

        internalLastReadValues(0).Shown = False
        internalLastReadValues(1).Shown = False
        internalLastReadValues(2).Shown = False
        internalLastReadValues(3).Shown = True
        internalLastReadValues(4).Shown = True
        internalLastReadValues(5).Shown = True
        internalLastReadValues(6).Shown = True
        internalLastReadValues(7).Shown = True
        internalLastReadValues(8).Shown = True
        ' Slot 9 is hidden here but shown in the command-protocol table.
        internalLastReadValues(9).Shown = False
        internalLastReadValues(10).Shown = True
        internalLastReadValues(11).Shown = True
        internalLastReadValues(12).Shown = False
        internalLastReadValues(13).Shown = True
        internalLastReadValues(14).Shown = True
        internalLastReadValues(15).Shown = True
        internalLastReadValues(16).Shown = False
        internalLastReadValues(17).Shown = False
        internalLastReadValues(18).Shown = False

        internalLastReadValues(0).Deci = 0
        internalLastReadValues(1).Deci = 0
        internalLastReadValues(2).Deci = 0
        internalLastReadValues(3).Deci = 1
        internalLastReadValues(4).Deci = 0
        internalLastReadValues(5).Deci = 0
        internalLastReadValues(6).Deci = 0
        internalLastReadValues(7).Deci = 0
        internalLastReadValues(8).Deci = 0
        internalLastReadValues(9).Deci = 2
        internalLastReadValues(10).Deci = 1
        ' Slot 11 gets 0 here against 1 in GetAllValues.
        internalLastReadValues(11).Deci = 0
        internalLastReadValues(12).Deci = 1
        internalLastReadValues(13).Deci = 2
        internalLastReadValues(14).Deci = 1
        internalLastReadValues(15).Deci = 1
        internalLastReadValues(16).Deci = 2
        internalLastReadValues(17).Deci = 0
        internalLastReadValues(18).Deci = 0

        re = internalLastReadValues
        Return re
    End Function


    ''' <summary>
    ''' In old-protocol mode this only delegates. Otherwise command 02 returns fields separated by
    ''' ";". Each parsed field is two hex digits of index followed by hex digits of the value, and
    ''' it is stored in the slot equal to its index. The array is then cut to 19 slots and given the
    ''' fixed labels.
    ''' </summary>
    Public Function GetAllValues() As DataStructure()
        Dim Re() As DataStructure = Nothing
        If OldProtocol Then
            Return GetAllOldValues()
        Else
            Dim answer As String = SendCommandGetAnswer("02")
            ' The array is resized before the answer is checked, so a failed read leaves
            ' LastReadValues 100 slots long, with earlier entries kept and default records as
            ' padding.
            Array.Resize(internalLastReadValues, 100)
            ' An empty answer (a failed send) also returns Nothing.
            If answer = "" Or answer = "False" Then 'Something is wrong (!)
                Return Nothing
            Else
                Dim value() As String = answer.Split(CChar(";"))
                ' The first field and the last two are not parsed as values.
                For i As Int32 = 1 To value.Length - 3
                    ' The sign rule goes by the field's position in the answer, not by its index.
                    ' Positions 9 to 11 are read as signed 16-bit, the others as unsigned, so the
                    ' value FF38 gives -200 signed and 65336 unsigned.
                    If i < 9 Or i > 11 Then
                        ' The whole slot is replaced, clearing Name, Unit, Shown and Deci until
                        ' the labels below are written. An index of 100 or more falls outside the
                        ' array and throws out of the method; indexes 19 to 99 are stored and then
                        ' lost in the resize to 19.
                        internalLastReadValues(1 * Byte.Parse(CInt("&H" & value(i).Substring(0, 2)))) = New DataStructure With {.Index = Byte.Parse(CInt("&H" & value(i).Substring(0, 2))), .Value = BitConverter.ToUInt16(BitConverter.GetBytes(CInt("&H" & value(i).Substring(2))), 0)} ' Eigentlich Index*255 aber J2K Bug da 025C erstes byte 02
                    Else
                        internalLastReadValues(1 * Byte.Parse(CInt("&H" & value(i).Substring(0, 2)))) = New DataStructure With {.Index = Byte.Parse(CInt("&H" & value(i).Substring(0, 2))), .Value = BitConverter.ToInt16(BitConverter.GetBytes(CInt("&H" & value(i).Substring(2))), 0)} ' Eigentlich Index*255 aber J2K Bug da 025C erstes byte 02
                    End If
                Next
                ' Slots the answer did not mention keep their earlier Value and Index.
                Array.Resize(internalLastReadValues, 19)
                internalLastReadValues(0).Name = "Answer J2K"
                internalLastReadValues(1).Name = "Status 1 analyzer"
                internalLastReadValues(2).Name = My.Resources.Errorstatus
                internalLastReadValues(3).Name = My.Resources.O2
                internalLastReadValues(4).Name = My.Resources.CO
                internalLastReadValues(5).Name = My.Resources.NO
                internalLastReadValues(6).Name = My.Resources.NO2
                internalLastReadValues(7).Name = My.Resources.SO2
                internalLastReadValues(8).Name = My.Resources.CxHy
                internalLastReadValues(9).Name = My.Resources.Zug
                internalLastReadValues(10).Name = My.Resources.TempAir
                internalLastReadValues(11).Name = My.Resources.TempGas
                internalLastReadValues(12).Name = My.Resources.TempSensor
                internalLastReadValues(13).Name = My.Resources.Lambda
                internalLastReadValues(14).Name = My.Resources.Eta
                internalLastReadValues(15).Name = My.Resources.CO2
                internalLastReadValues(16).Name = My.Resources.Accu
                internalLastReadValues(17).Name = "RSSI remote unit"
                internalLastReadValues(18).Name = "RSSI basic unit"

                internalLastReadValues(0).Unit = ""
                internalLastReadValues(1).Unit = ""
                internalLastReadValues(2).Unit = ""
                internalLastReadValues(3).Unit = "%"
                internalLastReadValues(4).Unit = My.Resources.Ppm
                internalLastReadValues(5).Unit = My.Resources.Ppm
                internalLastReadValues(6).Unit = My.Resources.Ppm
                internalLastReadValues(7).Unit = My.Resources.Ppm
                internalLastReadValues(8).Unit = My.Resources.Ppm
                internalLastReadValues(9).Unit = My.Resources.HPa
                ' Unlike FillBy, these temperature units do not follow the Fahrenheit flag.
                internalLastReadValues(10).Unit = My.Resources.DegreesC
                internalLastReadValues(11).Unit = My.Resources.DegreesC
                internalLastReadValues(12).Unit = My.Resources.DegreesC
                internalLastReadValues(13).Unit = ""
                internalLastReadValues(14).Unit = "%"
                internalLastReadValues(15).Unit = "%"
                internalLastReadValues(16).Unit = My.Resources.V
                internalLastReadValues(17).Unit = ""
                internalLastReadValues(18).Unit = ""

                internalLastReadValues(0).Shown = False
                internalLastReadValues(1).Shown = False
                internalLastReadValues(2).Shown = False
                internalLastReadValues(3).Shown = True
                internalLastReadValues(4).Shown = True
                internalLastReadValues(5).Shown = True
                internalLastReadValues(6).Shown = True
                internalLastReadValues(7).Shown = True
                internalLastReadValues(8).Shown = True
                internalLastReadValues(9).Shown = True
                internalLastReadValues(10).Shown = True
                internalLastReadValues(11).Shown = True
                internalLastReadValues(12).Shown = False
                internalLastReadValues(13).Shown = True
                internalLastReadValues(14).Shown = True
                internalLastReadValues(15).Shown = True
                internalLastReadValues(16).Shown = False
                internalLastReadValues(17).Shown = False
                internalLastReadValues(18).Shown = False

                internalLastReadValues(0).Deci = 0
                internalLastReadValues(1).Deci = 0
                internalLastReadValues(2).Deci = 0
                internalLastReadValues(3).Deci = 1
                internalLastReadValues(4).Deci = 0
                internalLastReadValues(5).Deci = 0
                internalLastReadValues(6).Deci = 0
                internalLastReadValues(7).Deci = 0
                internalLastReadValues(8).Deci = 0
                internalLastReadValues(9).Deci = 2
                internalLastReadValues(10).Deci = 1
                internalLastReadValues(11).Deci = 1
                internalLastReadValues(12).Deci = 1
                internalLastReadValues(13).Deci = 2
                internalLastReadValues(14).Deci = 1
                internalLastReadValues(15).Deci = 1
                internalLastReadValues(16).Deci = 2
                internalLastReadValues(17).Deci = 0
                internalLastReadValues(18).Deci = 0

                Re = internalLastReadValues
            End If
        End If
        Return Re
    End Function

    ''' <summary>
    ''' Sends command 05 with the hex position and decodes the second ";" field, skipping its first
    ''' two characters and reading the rest as hex. Any exception is printed and swallowed. FillBy
    ''' labels the result in every case, so an empty answer still returns a name and unit, with
    ''' Value 0, Index 0 and Shown False.
    ''' </summary>
    Public Function GetValue(ByVal ValuePosition As String) As DataStructure
        Dim re As New DataStructure
        Try
            Dim answer As String = SendCommandGetAnswer("05", ValuePosition)
            If Not answer = "" Then
                Dim value() As String = answer.Split(CChar(";"))
                Dim IV As Integer = 0
                ' A field of two characters or fewer leaves the raw value at 0, and hex text that
                ' fails to convert is also taken as 0.
                If value(1).Length > 2 Then
                    Try
                        IV = Integer.Parse(CInt("&H" & value(1).Substring(2)))
                    Catch ex As Exception
                        IV = 0
                    End Try
                End If
                ' The position is hex text, e.g. "0A" is 10.
                Dim vp As Integer = Integer.Parse(CInt("&H" & ValuePosition))
                re.Index = vp
                re.Shown = True
                ' Positions 9 to 12, 51 to 56 and 200 to 216 (decimal) are read as signed 16-bit,
                ' so FF38 gives -200; all others are unsigned and give 65336. These ranges go by
                ' position number, unlike the field-order rule in GetAllValues.
                If vp <> 9 And vp <> 10 And vp <> 11 And vp <> 12 And (vp < 51 Or vp > 56) And (vp < 200 Or vp > 216) Then
                    re.Value = BitConverter.ToUInt16(BitConverter.GetBytes(IV), 0)
                Else
                    re.Value = BitConverter.ToInt16(BitConverter.GetBytes(IV), 0)
                End If

            End If
        Catch ex As Exception
            Debug.Print("GetValue: " & ex.Message)
        End Try
        re = FillBy(ValuePosition, re)
        Return re
    End Function

    ''' <summary>
    ''' Uses the same command as GetValue but returns the text after the first two characters of the
    ''' second field, undecoded. It returns an empty string when the answer is empty or that field
    ''' is too short.
    ''' </summary>
    Public Function GetStringValue(ByVal ValuePosition As String) As String
        Dim answer As String = SendCommandGetAnswer("05", ValuePosition)
        Dim ValueAsString As String = ""
        If Not answer = "" Then
            Dim value() As String = answer.Split(CChar(";"))
            If value.Length > 1 AndAlso value(1).Length > 2 Then
                ValueAsString = value(1).Substring(2)
            End If
        End If
        Return ValueAsString
    End Function


    ''' <summary>
    ''' Overwrites the caller's variable with a record built by the function overload.
    ''' </summary>
    Public Sub SetValues(ByRef Value As DataStructure, ByVal ValueIndex As Integer, ByVal ValueName As String, ByVal ValueValue As String, ByVal ValueUnit As String, ByVal ValueDecimal As Integer, ByVal ValueShown As Boolean)
        Value = SetValues(ValueIndex, ValueName, ValueValue, ValueUnit, ValueDecimal, ValueShown)
    End Sub

    ''' <summary>
    ''' ValueValue is converted from text to Integer and ValueDecimal to Byte by implicit
    ''' conversion, so non-numeric text or a decimal count outside 0-255 throws.
    ''' </summary>
    Public Function SetValues(ByVal ValueIndex As Integer, ByVal ValueName As String, ByVal ValueValue As String, ByVal ValueUnit As String, _
                               ByVal ValueDecimal As Integer, ByVal ValueShown As Boolean) As DataStructure
        Dim re As DataStructure
        re.Index = ValueIndex
        re.Name = ValueName
        re.Value = ValueValue
        re.Unit = ValueUnit
        re.Deci = ValueDecimal
        re.Shown = ValueShown
        Return re
    End Function

    ''' <summary>
    ''' Declared without a return type, so the Boolean comes back boxed as Object. 32768 is what an
    ''' unsigned read of 8000 hex yields; a signed read yields -32768, which counts as invalid here
    ''' only for indexes 0A and 0B.
    ''' </summary>
    Public Function NotValidValue(ByVal Value As Integer, ByVal Index As Integer)
        If Value = 32768 Then 'Empty value
            Return True
        ElseIf Index = CInt("&H0A") AndAlso Value = -32768 Then 'Temperature is outside -50 to +50.0 °C
            Return True
        ElseIf Index = CInt("&H0B") AndAlso Value = -32768 Then 'Temperature is outside -50 to +50.0 °C
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Matches the index text exactly, so it must be two uppercase hex digits; "0a" or "A" match
    ''' nothing and data comes back unchanged. Each match sets Deci, Name and Unit, while Shown is
    ''' only ever set to False. The Fahrenheit and low-NOx flags come from GetSetup and stay False
    ''' if it never succeeded.
    ''' </summary>
    Public Function FillBy(ByVal Index As String, ByVal data As DataStructure) As DataStructure
        If Index = "00" Then
            data.Deci = 0
            data.Name = My.Resources.Value00
            data.Unit = ""
        End If
        If Index = "01" Then
            data.Deci = 0
            data.Name = My.Resources.Value01
            data.Unit = ""
        End If
        If Index = "02" Then
            data.Deci = 0
            data.Name = My.Resources.Value02
            data.Unit = ""
        End If
        If Index = "03" Then
            data.Deci = 1
            data.Name = My.Resources.Value03
            data.Unit = "%"
        End If
        If Index = "04" Then
            data.Deci = 0
            data.Name = My.Resources.Value04
            data.Unit = "ppm"
        End If
        If Index = "05" Then
            data.Deci = 0
            ' Low-NOx mode adds one to Deci here, as it does for 06, 28, 29 and 4E.
            If internLowNOx Then
                data.Deci = 1
            End If
            data.Name = My.Resources.Value05
            data.Unit = "ppm"
        End If
        If Index = "06" Then
            data.Deci = 0
            If internLowNOx Then
                data.Deci = 1
            End If
            data.Name = My.Resources.Value06
            data.Unit = "ppm"
        End If
        If Index = "07" Then
            data.Deci = 0
            data.Name = My.Resources.Value07
            data.Unit = "ppm"
        End If
        If Index = "08" Then
            data.Deci = 0
            data.Name = My.Resources.Value08
            data.Unit = "ppm"
        End If
        If Index = "09" Then
            data.Deci = 2
            data.Name = My.Resources.Value09
            data.Unit = "hPa"
        End If
        If Index = "0A" Then
            data.Deci = 1
            data.Name = My.Resources.Value0A
            ' The unit follows the Fahrenheit flag here, as it does for 0B, 0C and 4C.
            If internFahrenheit Then
                data.Unit = "°F"
            Else
                data.Unit = "°C"
            End If
        End If
        If Index = "0B" Then
            data.Deci = 1
            data.Name = My.Resources.Value0B
            If internFahrenheit Then
                data.Unit = "°F"
            Else
                data.Unit = "°C"
            End If
        End If
        If Index = "0C" Then
            data.Deci = 1
            data.Name = My.Resources.Value0C
            If internFahrenheit Then
                data.Unit = "°F"
            Else
                data.Unit = "°C"
            End If
            ' Labelled but marked hidden, like 10, 24, 27, C3 and C4.
            data.Shown = False
        End If
        If Index = "0D" Then
            data.Deci = 2
            data.Name = My.Resources.Value0D
            data.Unit = ""
        End If
        If Index = "0E" Then
            data.Deci = 1
            data.Name = My.Resources.Value0E
            data.Unit = "%"
        End If
        If Index = "0F" Then
            data.Deci = 1
            data.Name = My.Resources.Value0F
            data.Unit = "%"
        End If
        If Index = "10" Then
            data.Deci = 2
            data.Name = My.Resources.Value10
            data.Unit = "V"
            data.Shown = False
        End If
        If Index = "11" Then
            data.Deci = 0
            data.Name = My.Resources.Value11
            data.Unit = "db"
        End If
        If Index = "12" Then
            data.Deci = 0
            data.Name = My.Resources.Value12
            data.Unit = "db"
        End If
        If Index = "3D" Then
            data.Deci = 1
            data.Name = My.Resources.Value3D
            data.Unit = "%"
        End If
        If Index = "21" Then
            data.Deci = 0
            data.Name = My.Resources.Value21
            data.Unit = "ppm"
        End If
        If Index = "24" Then
            data.Deci = 0
            data.Name = My.Resources.Value24
            data.Unit = "ppm"
            data.Shown = False
        End If
        If Index = "28" Then
            data.Deci = 0
            If internLowNOx Then
                data.Deci = 1
            End If
            data.Name = My.Resources.Value28
            data.Unit = "ppm"
        End If
        If Index = "29" Then
            data.Deci = 0
            If internLowNOx Then
                data.Deci = 1
            End If
            data.Name = My.Resources.Value29
            data.Unit = "ppm"
        End If
        If Index = "4E" Then
            data.Deci = 0
            If internLowNOx Then
                data.Deci = 1
            End If
            data.Name = My.Resources.Value4E
            data.Unit = "ppm"
        End If
        If Index = "2A" Then
            data.Deci = 0
            data.Name = My.Resources.Value2A
            data.Unit = "ppm"
        End If
        If Index = "27" Then
            data.Deci = 0
            data.Name = My.Resources.Value27
            data.Unit = "ppm"
            data.Shown = False
        End If
        If Index = "4D" Then
            data.Deci = 0
            data.Name = My.Resources.Value4D
            data.Unit = "hPa"
        End If
        If Index = "4C" Then
            data.Deci = 0
            data.Name = My.Resources.Value4C
            If internFahrenheit Then
                data.Unit = "°F"
            Else
                data.Unit = "°C"
            End If
        End If
        If Index = "2F" Then
            data.Deci = 0
            data.Name = My.Resources.Value2F
            data.Unit = "ppm"
        End If
        If Index = "4F" Then
            data.Deci = 0
            data.Name = My.Resources.Value4F
            data.Unit = "ppm"
        End If
        If Index = "30" Then
            data.Deci = 0
            data.Name = My.Resources.Value30
            data.Unit = "ppm"
        End If
        If Index = "2E" Then
            data.Deci = 2
            data.Name = My.Resources.Value2E
            data.Unit = "m/sec"
        End If
        If Index = "C3" Then
            data.Deci = 1
            data.Name = My.Resources.BezugsO2
            data.Unit = ""
            data.Shown = False
        End If
        If Index = "C4" Then
            data.Deci = 1
            ' The name joins two resource texts with a space.
            data.Name = My.Resources.BezugsO2 & " " & My.Resources.ValueUnit
            data.Unit = ""
            data.Shown = False
        End If
        If Index = "50" Then
            data.Deci = 0
            data.Name = My.Resources.Value50
            data.Unit = "ppm"
        End If
        If Index = "49" Then
            data.Deci = 2
            data.Name = My.Resources.AnalogValue1
            data.Unit = ""
        End If
        If Index = "4A" Then
            data.Deci = 1
            data.Name = My.Resources.AnalogValue2
            data.Unit = ""
        End If
        Return data
    End Function

End Class
