''' <summary>
''' Exports the customers selected in MainFrm's grid to a CSV file in the configured IO folder.
''' Übertragen builds the path, asks before overwriting an existing file, and then passes control to
''' MessorteAlsCSVSchreiben. That method asks for a measurement name and writes one line for each
''' measuring location of each selected customer, once per measurement number. Each line starts with
''' 36 commas from Dup and is padded with trailing commas to 510 characters. All data comes from
''' MainFrm's grid and dataset, so that form must be loaded first.
''' </summary>
Public Class KundenZumGerätFrm
    Public Sub Übertragen(Optional VorbelegteMessungen As Integer = 0)
        ' The path is joined by plain concatenation, so the folder setting must end with a path
        ' separator.
        Dim CompleteFilename As String = My.Settings.CSVIOFolder + My.Resources.J2KDVTXT

        If System.IO.File.Exists(CompleteFilename) Then
            Dim Result As DialogResult = MessageBox.Show(My.Resources.TheFile + CompleteFilename + My.Resources.Exists & vbLf & My.Resources.OverwriteFileQuestion,
                                                    My.Resources.TransferCustomer, MessageBoxButtons.YesNoCancel,
                                                    MessageBoxIcon.Question)

            ' Only Yes continues; No and Cancel both leave the existing file untouched.
            If Result <> DialogResult.Yes Then
                Return
            End If
        End If

        MessorteAlsCSVSchreiben(CompleteFilename, VorbelegteMessungen)
    End Sub

    ''' <summary>
    ''' Repeats the character anzahl times, for example Dup(","c, 3) gives ",,,"; zero or a negative
    ''' count gives an empty string.
    ''' </summary>
    Public Function Dup(zeichen As Char, anzahl As Integer) As String
        Dim AktZeichen As String = ""
        For i As Integer = 1 To anzahl
            AktZeichen = AktZeichen & zeichen
        Next

        Return AktZeichen
    End Function

    Private Sub MessorteAlsCSVSchreiben(sFilename As String, Optional MessungenAnzahl As Integer = 0)
        Dim Kundennummer As String = My.Resources.NULL
        Dim Anlagennummer As String = My.Resources.NULL
        Dim Messort As String = My.Resources.NULL
        Dim Description As String = My.Resources.Measurement

        Dim sLine As String
        Dim sw As System.IO.StreamWriter = Nothing
        Dim KundenDaten As DataGridView = MainFrm.KundenDataGridView
        Dim Messort_TA As DAS5DatabaseDataSetTableAdapters.MessorteTableAdapter = MainFrm.MessorteTableAdapter
        Dim Kunden_TA As DAS5DatabaseDataSetTableAdapters.KundenTableAdapter = MainFrm.KundenTableAdapter
        Dim KundenGeschrieben As Integer = 0

        If KundenDaten.SelectedRows.Count > 0 Then
            Try
                Dim Eingabe As String = InputBox(My.Resources.NameOfMeasurementQuestion, My.Resources.Naming, My.Resources.Measurement)
                ' InputBox returns an empty string on Cancel, so cancelling returns before any
                ' StreamWriter is opened.
                If Eingabe = "" Then
                    Return
                End If

                ' Opening with append False truncates the file here, after the name is asked for.
                sw = New System.IO.StreamWriter(sFilename, False, System.Text.Encoding.Default)

                ' Walks the selected rows by index from the last to the first.
                For CustomerIndex As Integer = KundenDaten.SelectedRows.Count - 1 To 0 Step -1

                    Dim Kunde As DataGridViewRow = KundenDaten.SelectedRows(CustomerIndex)

                    ' The first grid cell is taken as the customer number used for the lookup
                    ' below.
                    Kundennummer = CType(Kunde.Cells(0).Value, String)

                    'Get all Messorte for this customer, give each Messort a name and output it
                    Dim kunden_dt As DAS5DatabaseDataSet.KundenDataTable = MainFrm.DAS5DatabaseDataSet.Kunden
                    Dim messorte_dt As DAS5DatabaseDataSet.MessorteDataTable = MainFrm.DAS5DatabaseDataSet.Messorte

                    ' Single quotes are doubled to escape them in the Select filter; if no row
                    ' matches, index 0 throws and the Catch below shows the message.
                    Dim HauptKundenZeilen() As DataRow = kunden_dt.Select("Kundennummer = '" & Replace(Kundennummer, "'", "''") & "'")
                    ' KUNDENID is inserted unquoted, so it is compared as a number.
                    Dim KundenMessorteDRC() As DataRow = messorte_dt.Select("KUNDENID = " & HauptKundenZeilen(0)("KUNDENID"))

                    For i = 0 To KundenMessorteDRC.Length - 1 Step 1
                        ' With the default count of 0 this loop never runs, so the file is
                        ' truncated but left empty.
                        For MessungsZähler As Integer = 1 To MessungenAnzahl
                            Messort = Eingabe
                            Anlagennummer = KundenMessorteDRC(i).Item("Anlagennummer")
                            ' Commas become semicolons so a value cannot shift the following CSV
                            ' fields.
                            Messort = Messort.Replace(",", ";")
                            Anlagennummer = Anlagennummer.Replace(",", ";")
                            Kundennummer = Kundennummer.Replace(",", ";")

                            ' For the name "Test" and a count of 2, this yields "Test 1" and then
                            ' "Test 2".
                            Description = Messort + " " + MessungsZähler.ToString()

                            'output one Messort as CSV
                            'Win 8 ListenName (<16ByteName,)+AnlagenNr+Kundennr+crlf
                            sLine = Dup(","c, 36) & Description & "," & Anlagennummer & "," & Kundennummer

                            ' For example, "Test 1,A1,K1" is 12 characters, so the line is 48 long
                            ' and gets 462 commas; a line already 510 or longer is left as is.
                            While sLine.Length < 510 'Das PC Programm baut mit String mitte 0,0m und 999999p17316054 
                                sLine = sLine + ","
                            End While

                            sw.WriteLine(sLine)
                            ' Counts written lines, one per location per measurement, not distinct
                            ' customers.
                            KundenGeschrieben += 1
                            ' Flushing after each line keeps already written lines on disk if a
                            ' later row throws.
                            sw.Flush()
                        Next
                    Next
                Next

                MessageBox.Show(KundenGeschrieben.ToString() & " " & My.Resources.CustomersSuccessfullyTransfered, My.Resources.TransferSuccesfull, MessageBoxButtons.OK)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            ' Runs after both success and a caught exception, so the file is closed either way.
            If Not sw Is Nothing Then
                sw.Close()
            End If
        End If
    End Sub

    Private Sub KundenAlsCSVSchreiben(sFilename As String)
        'Write all customers of DAS5 Kunden to disk.
        Dim sLine As String
        Dim sw As System.IO.StreamWriter = Nothing
        Dim KundenDaten As DataGridView = MainFrm.KundenDataGridView
        Dim KundenGeschrieben As Integer = 0

        If KundenDaten.SelectedRows.Count > 0 Then
            Try
                ' No encoding is given here, so the StreamWriter default (UTF-8) is used instead
                ' of Encoding.Default.
                sw = New System.IO.StreamWriter(sFilename, False)
                For Each Kunde As DataGridViewRow In KundenDaten.SelectedRows
                    ' Cells 2, 4 and 0 are used as is, without comma replacement.
                    Dim Kundennummer As String = CType(Kunde.Cells(2).Value, String)
                    Dim Anlagennummer As String = CType(Kunde.Cells(4).Value, String)
                    Dim Messort As String = CType(Kunde.Cells(0).Value, String)

                    'output one customer as CSV
                    'Win 8 ListenName (<16ByteName,)+AnlagenNr+Kundennr+crlf
                    sLine = Dup(","c, 36) & Kundennummer & "," & Anlagennummer & "," & Messort
                    While sLine.Length < 510 'Das PC Programm baut mit String mitte 0,0m und 999999p17316054 
                        sLine = sLine + ","
                    End While

                    sw.WriteLine(sLine)
                    KundenGeschrieben += 1
                Next
                ' A single flush after all rows, unlike the per-line flush above.
                sw.Flush()

                MessageBox.Show(KundenGeschrieben.ToString() & My.Resources.CustomersSuccessfullyTransfered, My.Resources.TransferSuccesfull, MessageBoxButtons.OK)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            If Not sw Is Nothing Then
                sw.Close()
            End If
        End If
    End Sub

    Private Sub KundenZumGerätFrm_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Disposing on close means this form instance cannot be shown again.
        Me.Dispose()
    End Sub
End Class
