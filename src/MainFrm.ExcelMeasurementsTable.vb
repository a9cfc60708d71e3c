' Builds the three DataTables a measurement report is fed from and hands them back through the
' ByRef arguments. The customer table gets one row from the current customer plus the remark, and
' the site table one row from the current measuring site. The measurement table has the fixed
' columns Messung1 to Messung55 plus BerEinheit. For each grid row the user selected, the outer
' binding source is moved to that row so the dependent measurement binding source lists that
' series, and its measurements are copied into consecutive rows. Both customer and site binding
' sources need a current item, since their Current is read directly.
Imports Microsoft.Reporting.WinForms

Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

#Region "Reports"
    'Excel Berichte vorbereiten
    Private Sub PrepareExcelTableMessungen(ByRef Parameter() As ReportParameter, ByRef Messungen As DataTable,
                                           ByRef Kunde As DataTable, ByRef Messort As DataTable,
                                           ByRef Bemerkung As String)

        ' New tables are assigned to the ByRef arguments, so whatever the caller passed in is
        ' replaced rather than extended.
        Messungen = New DataTable("Messungen")
        Kunde = New DataTable("Daten")
        Messort = New DataTable("Messorte")

        ' Index of the measurement row being written; it also carries the start row from one
        ' series to the next.
        Dim maxRows As Integer

        Dim loop_counter As Integer = 1
        ' Creates the columns Messung1 to Messung55; the report reaches values only through these
        ' generic names, so the mapping below decides what each column means.
        Do While (loop_counter <= 55)
            Messungen.Columns.Add("Messung" + loop_counter.ToString())
            loop_counter += 1
        Loop
        Messungen.Columns.Add("BerEinheit")

        Dim zeile As DataRow
        Dim Loop1 As Integer
        ' Runs from 0 to SelectedRows.Count + 1 inclusive, so 3 selected rows give 5 empty rows.
        ' These cover the series that fill a single row; longer series append their own rows
        ' further down.
        For Loop1 = 0 To MessungenDataGridView.SelectedRows.Count + 1 Step 1
            zeile = Messungen.NewRow
            Messungen.Rows.Add(zeile)
        Next Loop1

        'Kunden
        Kunde.Columns.Add("Kundennummer")
        Kunde.Columns.Add("KundenAnrede")
        Kunde.Columns.Add("KundenName")
        Kunde.Columns.Add("KundenAnsprechpartner")
        Kunde.Columns.Add("KundenStrasse")
        Kunde.Columns.Add("KundenPlz")
        Kunde.Columns.Add("KundenOrt")
        Kunde.Columns.Add("KundenTelefon")
        Kunde.Columns.Add("KundenFax")
        Kunde.Columns.Add("KundenEmail")
        Kunde.Columns.Add("KundenMobiltelefon")
        Kunde.Columns.Add("Bemerkung")

        ' Only one customer row exists, so every field below goes into row 0.
        Kunde.Rows.Add()
        Kunde.Rows(0).Item("Kundennummer") = KundenBindingSource.Current("Kundennummer").ToString
        Kunde.Rows(0).Item("KundenAnrede") = KundenBindingSource.Current("Anrede").ToString
        Kunde.Rows(0).Item("KundenName") = KundenBindingSource.Current("Name").ToString
        Kunde.Rows(0).Item("KundenAnsprechpartner") = KundenBindingSource.Current("Ansprechpartner").ToString
        Kunde.Rows(0).Item("KundenStrasse") = KundenBindingSource.Current("Strasse").ToString
        Kunde.Rows(0).Item("KundenPlz") = KundenBindingSource.Current("PLZ").ToString
        Kunde.Rows(0).Item("KundenOrt") = KundenBindingSource.Current("Ort").ToString
        Kunde.Rows(0).Item("KundenTelefon") = KundenBindingSource.Current("Telefon").ToString
        Kunde.Rows(0).Item("KundenFax") = KundenBindingSource.Current("Telefax").ToString
        Kunde.Rows(0).Item("KundenEmail") = KundenBindingSource.Current("Email").ToString
        Kunde.Rows(0).Item("KundenMobiltelefon") = KundenBindingSource.Current("Mobiltelefon").ToString
        ' The remark passed in is stored with the customer data so the report can show it with the
        ' customer fields.
        Kunde.Rows(0).Item("Bemerkung") = Bemerkung

        'Messorte
        Messort.Columns.Add("MessortNummer")
        Messort.Columns.Add("MessortStrasse")
        Messort.Columns.Add("MessortPlz")
        Messort.Columns.Add("MessortOrt")
        Messort.Columns.Add("MessortAnsprechpartner")
        Messort.Columns.Add("MessortTelefon")
        Messort.Columns.Add("MessortFax")
        Messort.Columns.Add("MessortEmail")
        Messort.Columns.Add("MessortMobiltelefon")
        Messort.Columns.Add("MessortEinheit")

        ' The MessortEinheit column is created above but not filled here, so it stays null in this
        ' row.
        Messort.Rows.Add()
        Messort.Rows(0).Item("MessortNummer") = MessorteBindingSource.Current("Anlagennummer").ToString
        Messort.Rows(0).Item("MessortStrasse") = MessorteBindingSource.Current("Strasse").ToString
        Messort.Rows(0).Item("MessortPlz") = MessorteBindingSource.Current("PLZ").ToString
        Messort.Rows(0).Item("MessortOrt") = MessorteBindingSource.Current("Ort").ToString
        Messort.Rows(0).Item("MessortAnsprechpartner") = MessorteBindingSource.Current("Ansprechpartner").ToString
        Messort.Rows(0).Item("MessortTelefon") = MessorteBindingSource.Current("Telefon").ToString
        Messort.Rows(0).Item("MessortFax") = MessorteBindingSource.Current("Telefax").ToString
        Messort.Rows(0).Item("MessortEmail") = MessorteBindingSource.Current("Email").ToString
        Messort.Rows(0).Item("MessortMobiltelefon") = MessorteBindingSource.Current("Mobiltelefon").ToString


        ' Starts at 1 because the loop decrements before writing, so the first series begins at
        ' row 0.
        maxRows = 1

        ' The series are taken from the end of SelectedRows, so the last one there fills the first
        ' rows.
        For Each item As DataGridViewRow In MessungenDataGridView.SelectedRows.Cast(Of DataGridViewRow)().Reverse()
            ' This moves the outer binding source to the selected grid row so that
            ' MessdatenBindingSource, which draws from it, follows that row. Count and the loop
            ' below depend on this position.
            MessungenBindingSource.Position = item.Index

            ' The first series taken starts at row 0, and each further series starts on the
            ' first row after the rows used by the previous series.
            maxRows -= 1
            ' Leaves the method with the tables as filled so far if the start row would be
            ' negative.
            If (maxRows < 0) Then
                Exit Sub
            End If

            'Platz für die Mittelwerte anlegen
            If (MessdatenBindingSource.Count > 1) Then
                ' Adds Count + 1 rows for a series with several measurements, so 5 measurements
                ' append 6 rows, with the loop counter capped at 32760.
                For Loop1 = 0 To MessdatenBindingSource.Count Step 1
                    'Maximal 32760 Messungen
                    If (Loop1 >= 32760) Then
                        Exit For
                    End If
                    zeile = Messungen.NewRow
                    Messungen.Rows.Add(zeile)
                Next Loop1
            End If

            ' Iterates the measurements of the series selected by the position set above, in
            ' binding source order.
            For Each line As DataRowView In MessdatenBindingSource

                'Maximal 32760 Messungen
                If (maxRows >= 32760) Then
                    ' The cap is checked against the target row index, so no row at or beyond
                    ' 32760 is written; reaching it stops copying the current series.
                    Exit For
                End If


                ' Messung36 and Messung37 are overwritten further down with the reserved fields,
                ' so only Messung35 keeps the first cell of the selected grid row.
                Messungen.Rows(maxRows).Item("Messung35") = item.Cells(0).Value.ToString
                Messungen.Rows(maxRows).Item("Messung36") = item.Cells(0).Value.ToString
                Messungen.Rows(maxRows).Item("Messung37") = item.Cells(0).Value.ToString


                Dim datumzeit As Date
                ' If parsing fails, datumzeit keeps the default Date value, and the date and time
                ' columns then show that value instead of an error.
                Date.TryParse(line.Row.Item("DatumUhrzeit").ToString, datumzeit)

                ' Date as two-digit day, month and year separated by dots; the time uses the
                ' current culture's long time pattern "T".
                Messungen.Rows(maxRows).Item("Messung30") = datumzeit.ToString("dd.MM.yy")
                Messungen.Rows(maxRows).Item("Messung31") = datumzeit.ToString("T")
                Messungen.Rows(maxRows).Item("Messung32") = line.Row.Item("Brennstoff_Text")
                Messungen.Rows(maxRows).Item("Messung33") = line.Row.Item("O2")


                ' "-" stays as the unit when the unit index is null or outside 0 to 5.
                Messungen.Rows(maxRows).Item("BerEinheit") = "-"
                ' A null unit index leaves Messung34 empty; for a non-null index other than 4 or
                ' 5, Messung34 is not set and stays null in the new row.
                If (IsDBNull(line.Row.Item("Einheit1_Index"))) Then
                    Messungen.Rows(maxRows).Item("Messung34") = ""
                Else
                    ' The values are late-bound objects, so these comparisons with integer
                    ' literals are resolved at run time; each index from 0 to 5 is tested
                    ' separately rather than with ElseIf.
                    If (line.Row.Item("Einheit1_Index") = 4) Or (line.Row.Item("Einheit1_Index") = 5) Then
                        'Bei allen anderen Einheiten ist die Berechnung auf 0% O2 immer erfolgt!
                        Messungen.Rows(maxRows).Item("Messung34") = line.Row.Item("O2_Bezug")
                    End If
                    ' Maps the unit index to the resource label: 0 and 4 give ppm variants, 1 and
                    ' 5 both give the mg/m3 label, 2 and 3 give the energy-related labels.
                    If (line.Row.Item("Einheit1_Index") = 0) Then
                        Messungen.Rows(maxRows).Item("BerEinheit") = My.Resources.Ppm
                    End If
                    If (line.Row.Item("Einheit1_Index") = 1) Then
                        Messungen.Rows(maxRows).Item("BerEinheit") = My.Resources.MgM3
                    End If
                    If (line.Row.Item("Einheit1_Index") = 2) Then
                        Messungen.Rows(maxRows).Item("BerEinheit") = My.Resources.MgKwh0
                    End If
                    If (line.Row.Item("Einheit1_Index") = 3) Then
                        Messungen.Rows(maxRows).Item("BerEinheit") = My.Resources.MgMJ
                    End If
                    If (line.Row.Item("Einheit1_Index") = 4) Then
                        Messungen.Rows(maxRows).Item("BerEinheit") = My.Resources.PpmN

                    End If

                    If (line.Row.Item("Einheit1_Index") = 5) Then
                        Messungen.Rows(maxRows).Item("BerEinheit") = My.Resources.MgM3

                    End If
                End If

                ' Gas values and their converted counterparts fill Messung1 to Messung13 in pairs,
                ' and NOx appears only in its converted form in Messung7.
                Messungen.Rows(maxRows).Item("Messung1") = line.Row.Item("CO")
                Messungen.Rows(maxRows).Item("Messung2") = line.Row.Item("CO_Einheit1")
                Messungen.Rows(maxRows).Item("Messung3") = line.Row.Item("NO")
                Messungen.Rows(maxRows).Item("Messung4") = line.Row.Item("NO_Einheit1")
                Messungen.Rows(maxRows).Item("Messung5") = line.Row.Item("NO2")
                Messungen.Rows(maxRows).Item("Messung6") = line.Row.Item("NO2_Einheit1")
                Messungen.Rows(maxRows).Item("Messung7") = line.Row.Item("NOx_Einheit1")
                Messungen.Rows(maxRows).Item("Messung8") = line.Row.Item("SO2")
                Messungen.Rows(maxRows).Item("Messung9") = line.Row.Item("SO2_Einheit1")
                Messungen.Rows(maxRows).Item("Messung10") = line.Row.Item("H2")
                Messungen.Rows(maxRows).Item("Messung11") = line.Row.Item("H2_Einheit1")
                Messungen.Rows(maxRows).Item("Messung12") = line.Row.Item("S6")
                Messungen.Rows(maxRows).Item("Messung13") = line.Row.Item("S6_Einheit1")
                Messungen.Rows(maxRows).Item("Messung14") = line.Row.Item("CxHy")
                Messungen.Rows(maxRows).Item("Messung15") = line.Row.Item("Temp_Gas")
                Messungen.Rows(maxRows).Item("Messung16") = line.Row.Item("Temp_Luft")
                Messungen.Rows(maxRows).Item("Messung17") = line.Row.Item("Temp_Kessel")
                Messungen.Rows(maxRows).Item("Messung18") = line.Row.Item("Luftdruck")
                Messungen.Rows(maxRows).Item("Messung19") = line.Row.Item("CO2")
                Messungen.Rows(maxRows).Item("Messung20") = line.Row.Item("Lambda")
                Messungen.Rows(maxRows).Item("Messung21") = line.Row.Item("Verluste")
                Messungen.Rows(maxRows).Item("Messung22") = line.Row.Item("Eta")
                Messungen.Rows(maxRows).Item("Messung23") = line.Row.Item("Taupunkt")
                Messungen.Rows(maxRows).Item("Messung24") = line.Row.Item("Zug")
                Messungen.Rows(maxRows).Item("Messung25") = line.Row.Item("CO_Umgebung")
                Messungen.Rows(maxRows).Item("Messung26") = line.Row.Item("O2_Ring")
                Messungen.Rows(maxRows).Item("Messung27") = line.Row.Item("Flow")
                Messungen.Rows(maxRows).Item("Messung28") = line.Row.Item("Temp1_DeltaT")
                Messungen.Rows(maxRows).Item("Messung29") = line.Row.Item("Temp2_DeltaT")
                ' These assignments replace the grid cell values written to Messung36 and
                ' Messung37 at the start of this row.
                Messungen.Rows(maxRows).Item("Messung36") = line.Row.Item("Reserved_N1")
                Messungen.Rows(maxRows).Item("Messung37") = line.Row.Item("Reserved_N2")
                Messungen.Rows(maxRows).Item("Messung38") = line.Row.Item("Seriennummer")
                ' The oil derivative index is handed over as its string form, so a null index
                ' reaches the helper as an empty string.
                Messungen.Rows(maxRows).Item("Messung39") = OilDerivateToString(line.Row.Item("Ölderivat_Index").ToString)

                Dim russ_string As String = ""
                ' The three soot values are passed as strings and combined by the helper into the
                ' single text stored in Messung40.
                russ_string = RussZahlToString(line.Row.Item("Russzahl_1").ToString, line.Row.Item("Russzahl_2").ToString, line.Row.Item("Russzahl_3").ToString)
                Messungen.Rows(maxRows).Item("Messung40") = russ_string

                'Platz für die Mittelwerte anlegen
                If (MessdatenBindingSource.Count > 1) Then
                    ' The row index advances per measurement only for multi-measurement series; a
                    ' single measurement stays on its row and the series end adds the step.
                    maxRows += 1
                End If

            Next

            'Platz für die Mittelwerte anlegen
            If (MessdatenBindingSource.Count > 1) Then
                ' maxRows already points to the row after the series' last row. One more step
                ' offsets the decrement at the start of the next series. Example: start row 0 and
                ' 5 measurements fill rows 0 to 4, maxRows reaches 5 and becomes 6.
                maxRows += 1
            Else
                ' A series with one measurement or none adds 2, and the next decrement leaves the
                ' following series one row further on. Example: a series at row 3 ends with
                ' maxRows 5, so the next starts at row 4.
                maxRows += 2
            End If

        Next


    End Sub
#End Region

End Class
