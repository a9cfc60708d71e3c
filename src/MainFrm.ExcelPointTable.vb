' Builds the DataTables and report parameters that turn the measurements selected in
' MessdatenDataGridView into report data, in two layouts. PrepareExcelTable makes one table row
' per selected measurement, with generic columns Messung1 to Messung50. It also builds one-row
' tables for the current customer and the current measuring location, read from
' KundenBindingSource and MessorteBindingSource. PrepareExportPunktMessungTabelle transposes the
' same fields, so each measurement (at most ten) gets its own column and each value its own row.
' It also extends the caller's ReportParameter array with column headers, the computed unit and
' the temperature unit. Both methods return new tables through ByRef arguments, replacing whatever
' the caller passed in.
Imports System.Management

Imports Microsoft.Reporting.WinForms

Imports DAS5.DBDataSet
Imports DAS5.DBDataSetTableAdapters

Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the three ByRef tables from scratch; Parameter is passed in but not used here. Both
    ''' binding sources need a current record, because each field is read directly from Current and
    ''' converted with ToString.
    ''' </summary>
    Private Sub PrepareExcelTable(ByRef Parameter() As ReportParameter, ByRef Messungen As DataTable, ByRef Kunde As DataTable, ByRef Messort As DataTable, ByVal Bemerkung As String)

        ' Tabelle mit Kundendaten bauen
        Kunde = New DataTable("Daten")

        ' These columns are added without a type, so they default to String and every value below
        ' is stored as text.
        Kunde.Columns.Add("KundenNummer")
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

        Kunde.Rows.Add()

        ' Names on the left are the report's columns and names inside Current are the record's
        ' fields, for example Telefax goes into KundenFax and PLZ into KundenPlz.
        Kunde.Rows(0)("KundenNummer") = KundenBindingSource.Current("Kundennummer").ToString()
        Kunde.Rows(0)("KundenAnrede") = KundenBindingSource.Current("Anrede").ToString()
        Kunde.Rows(0)("KundenName") = KundenBindingSource.Current("Name").ToString()
        Kunde.Rows(0)("KundenAnsprechpartner") = KundenBindingSource.Current("Ansprechpartner").ToString()
        Kunde.Rows(0)("KundenStrasse") = KundenBindingSource.Current("Strasse").ToString()
        Kunde.Rows(0)("KundenPlz") = KundenBindingSource.Current("PLZ").ToString()
        Kunde.Rows(0)("KundenOrt") = KundenBindingSource.Current("Ort").ToString()
        Kunde.Rows(0)("KundenTelefon") = KundenBindingSource.Current("Telefon").ToString()
        Kunde.Rows(0)("KundenFax") = KundenBindingSource.Current("Telefax").ToString()
        Kunde.Rows(0)("KundenEmail") = KundenBindingSource.Current("Email").ToString()
        Kunde.Rows(0)("KundenMobiltelefon") = KundenBindingSource.Current("Mobiltelefon").ToString()

        ' The remark comes from the caller, not from the customer record; it is stored on the same
        ' row so the report reads it with the customer data.
        Kunde.Rows(0)("Bemerkung") = Bemerkung

        ' Two blank rows follow the data row, so the table has three rows and only row 0 is
        ' filled.
        Kunde.Rows.Add()
        Kunde.Rows.Add()

        ' Tabelle mit Messortdaten bauen
        Messort = New DataTable("Messorte")

        Messort.Columns.Add("MessortNummer")
        Messort.Columns.Add("MessortStrasse")
        Messort.Columns.Add("MessortPlz")
        Messort.Columns.Add("MessortOrt")
        Messort.Columns.Add("MessortAnsprechpartner")
        Messort.Columns.Add("MessortTelefon")
        Messort.Columns.Add("MessortFax")
        Messort.Columns.Add("MessortEmail")
        Messort.Columns.Add("MessortMobiltelefon")

        ' Same pattern as the customer table: row 0 is filled from MessorteBindingSource.Current
        ' (Anlagennummer becomes MessortNummer), then two empty rows follow.
        Messort.Rows.Add()
        Messort.Rows(0)("MessortNummer") = MessorteBindingSource.Current("Anlagennummer").ToString()
        Messort.Rows(0)("MessortStrasse") = MessorteBindingSource.Current("Strasse").ToString()
        Messort.Rows(0)("MessortPlz") = MessorteBindingSource.Current("PLZ").ToString()
        Messort.Rows(0)("MessortOrt") = MessorteBindingSource.Current("Ort").ToString()
        Messort.Rows(0)("MessortAnsprechpartner") = MessorteBindingSource.Current("Ansprechpartner").ToString()
        Messort.Rows(0)("MessortTelefon") = MessorteBindingSource.Current("Telefon").ToString()
        Messort.Rows(0)("MessortFax") = MessorteBindingSource.Current("Telefax").ToString()
        Messort.Rows(0)("MessortEmail") = MessorteBindingSource.Current("Email").ToString()
        Messort.Rows(0)("MessortMobiltelefon") = MessorteBindingSource.Current("Mobiltelefon").ToString()

        Messort.Rows.Add()
        Messort.Rows.Add()

        ' Tabelle mit Messdaten bauen
        Messungen = New DataTable("Messungen")

        ' Only Messung1 to Messung40 are written below, so Messung41 to Messung50 stay DBNull in
        ' every row.
        For i = 1 To 50
            Messungen.Columns.Add("Messung" & i.ToString)
        Next

        Messungen.Columns.Add("BerEinheit")

        ' One row is created per selected grid row before the loop, so the loop can write the rows
        ' by index in reverse order.
        For i = 1 To MessdatenDataGridView.SelectedRows.Count
            Dim dr As DataRow
            dr = Messungen.NewRow()
            Messungen.Rows.Add(dr)
        Next

        Dim index As Integer
        ' index starts at the selection count and is decremented before use, so the first row
        ' enumerated from SelectedRows lands in the last table row. With three rows selected, the
        ' enumeration fills table rows 2, 1 and 0 in that order.
        index = MessdatenDataGridView.SelectedRows.Count
        For Each row As DataGridViewRow In MessdatenDataGridView.SelectedRows
            index -= 1
            If index < 0 Then
                Exit Sub
            End If

            Dim datetimeValue As DateTime

            ' If the cell text is not a valid date, TryParse leaves datetimeValue at
            ' DateTime.MinValue, so the row shows 01.01.01 and midnight instead of raising an
            ' error.
            DateTime.TryParse(row.Cells("DatumUhrzeitDataGridViewTextBoxColumn").Value.ToString(), datetimeValue)
            ' Messung35 takes the first grid cell by position, not by name, so reordering the
            ' grid's columns changes what ends up here.
            Messungen.Rows(index)("Messung35") = row.Cells(0).Value.ToString()
            Messungen.Rows(index)("Messung30") = datetimeValue.ToString("dd.MM.yy")
            ' "T" is the current culture's long time pattern, so the time text follows the
            ' machine's settings, while the date uses the fixed dd.MM.yy format.
            Messungen.Rows(index)("Messung31") = datetimeValue.ToString("T")
            Messungen.Rows(index)("Messung32") = row.Cells("DataGridViewTextBoxColumn52").Value.ToString()
            Messungen.Rows(index)("Messung33") = row.Cells("O2DataGridViewTextBoxColumn").Value.ToString()
            ' "-" stays as the unit when Einheit1_Index is empty or holds a value outside 0 to 5.
            Messungen.Rows(index)("BerEinheit") = "-"
            ' An empty unit index leaves Messung34 empty and skips the numeric comparisons in the
            ' Else branch.
            If row.Cells("Einheit1_Index").Value.ToString() = "" Then
                Messungen.Rows(index)("Messung34") = ""
            Else
                ' Messung34 is written only for unit indices 4 and 5; for other indices it stays
                ' DBNull rather than an empty string.
                If row.Cells("Einheit1_Index").Value = 4 Or row.Cells("Einheit1_Index").Value = 5 Then
                    Messungen.Rows(index)("Messung34") = row.Cells("DataGridViewTextBoxColumn51").Value.ToString()
                End If
                ' These checks pick the unit text by index, reading the column whose name is the
                ' resource string Einheit1Index. Indices 1 and 5 both give MgM3, so index 4 gives
                ' PpmN while 5 gives MgM3.
                If row.Cells(My.Resources.Resources.Einheit1Index).Value = 0 Then Messungen.Rows(index)("BerEinheit") = My.Resources.Resources.Ppm
                If row.Cells(My.Resources.Resources.Einheit1Index).Value = 1 Then Messungen.Rows(index)("BerEinheit") = My.Resources.Resources.MgM3
                If row.Cells(My.Resources.Resources.Einheit1Index).Value = 2 Then Messungen.Rows(index)("BerEinheit") = My.Resources.Resources.MgKwh0
                If row.Cells(My.Resources.Resources.Einheit1Index).Value = 3 Then Messungen.Rows(index)("BerEinheit") = My.Resources.Resources.MgMJ
                If row.Cells(My.Resources.Resources.Einheit1Index).Value = 4 Then Messungen.Rows(index)("BerEinheit") = My.Resources.Resources.PpmN
                If row.Cells(My.Resources.Resources.Einheit1Index).Value = 5 Then Messungen.Rows(index)("BerEinheit") = My.Resources.Resources.MgM3
            End If
            ' Messung1 to Messung29 use the same field order as rows 5 to 33 of the point table,
            ' so Messung n here corresponds to row n + 4 there.
            Messungen.Rows(index)("Messung1") = row.Cells("CODataGridViewTextBoxColumn").Value.ToString()
            Messungen.Rows(index)("Messung2") = row.Cells("CO_Einheit1").Value.ToString()
            Messungen.Rows(index)("Messung3") = row.Cells("NODataGridViewTextBoxColumn").Value.ToString()
            Messungen.Rows(index)("Messung4") = row.Cells("NO_Einheit1").Value.ToString()
            Messungen.Rows(index)("Messung5") = row.Cells("NO2DataGridViewTextBoxColumn").Value.ToString()
            Messungen.Rows(index)("Messung6") = row.Cells("NO2_Einheit1").Value.ToString()
            Messungen.Rows(index)("Messung7") = row.Cells("NOx_Einheit1").Value.ToString()
            Messungen.Rows(index)("Messung8") = row.Cells("SO2DataGridViewTextBoxColumn").Value.ToString()
            Messungen.Rows(index)("Messung9") = row.Cells("SO2_Einheit1").Value.ToString()
            Messungen.Rows(index)("Messung10") = row.Cells("H2").Value.ToString()
            Messungen.Rows(index)("Messung11") = row.Cells("H2_Einheit1").Value.ToString()
            Messungen.Rows(index)("Messung12") = row.Cells("S6").Value.ToString()
            Messungen.Rows(index)("Messung13") = row.Cells("S6_Einheit1").Value.ToString()
            Messungen.Rows(index)("Messung14") = row.Cells("CxHyDataGridViewTextBoxColumn").Value.ToString()
            Messungen.Rows(index)("Messung15") = row.Cells("DGV_Temp_Gas").Value.ToString()
            Messungen.Rows(index)("Messung16") = row.Cells("DGV_Temp_Luft").Value.ToString()
            Messungen.Rows(index)("Messung17") = row.Cells("DGV_Temp_Kessel").Value.ToString()
            Messungen.Rows(index)("Messung18") = row.Cells("Luftdruck").Value.ToString()
            Messungen.Rows(index)("Messung19") = row.Cells("CO2DataGridViewTextBoxColumn").Value.ToString()
            Messungen.Rows(index)("Messung20") = row.Cells("LambdaDataGridViewTextBoxColumn").Value.ToString()
            Messungen.Rows(index)("Messung21") = row.Cells("VerlusteDataGridViewTextBoxColumn").Value.ToString()
            Messungen.Rows(index)("Messung22") = row.Cells("EtaDataGridViewTextBoxColumn").Value.ToString()
            Messungen.Rows(index)("Messung23") = row.Cells("DGV_Taupunkt").Value.ToString()
            Messungen.Rows(index)("Messung24") = row.Cells("ZugDataGridViewTextBoxColumn").Value.ToString()
            Messungen.Rows(index)("Messung25") = row.Cells("DGV_CO_U").Value.ToString()
            Messungen.Rows(index)("Messung26") = row.Cells("DataGridViewTextBoxColumn58").Value.ToString()
            Messungen.Rows(index)("Messung27") = row.Cells("Flow").Value.ToString()
            Messungen.Rows(index)("Messung28") = row.Cells("DGV_Temp1_DeltaT").Value.ToString()
            Messungen.Rows(index)("Messung29") = row.Cells("DGV_Temp2_DeltaT").Value.ToString()

            ' The two reserved values go into Messung36 and Messung37 and the serial number into
            ' Messung38; the point table stores these three as serial, reserved, reserved.
            Messungen.Rows(index)("Messung36") = row.Cells("Reserved_N1").Value.ToString()
            Messungen.Rows(index)("Messung37") = row.Cells("Reserved_N2").Value.ToString()

            Messungen.Rows(index)("Messung38") = row.Cells("SeriennummerDataGridViewTextBoxColumn").Value.ToString()
            ' The raw oil-derivative index text is converted to display text by
            ' GlobalModule.OilDerivateToString.
            Messungen.Rows(index)("Messung39") = GlobalModule.OilDerivateToString(row.Cells("Ölderivat_Index").Value.ToString())

            Dim russkn As String
            russkn = ""

            ' The three soot-number cells are combined into one string by
            ' GlobalModule.RussZahlToString, which always replaces the empty initial value.
            russkn = GlobalModule.RussZahlToString(row.Cells("DGV_Russzahl_1").Value.ToString(), row.Cells("DGV_Russzahl_2").Value.ToString(), row.Cells("DGV_Russzahl_3").Value.ToString())

            Messungen.Rows(index)("Messung40") = russkn

        Next row

    End Sub

    ''' <summary>
    ''' Parameter must already have at least 29 elements, because index 28 is written before ReDim
    ''' Preserve grows the array to 44 elements (0 to 43) and keeps the existing entries. Slots 33
    ''' to 43 are always written; slot 32 is set only when at least one row is selected.
    ''' </summary>
    Private Sub PrepareExportPunktMessungTabelle(ByRef Parameter() As ReportParameter, ByRef Messungen As DataTable)

        Dim Messungcount As Integer

        Parameter(28) = New ReportParameter("txtReportTitle", My.Resources.Resources.MeasurementResult)

        ' Parameter variable vergrößern
        ReDim Preserve Parameter(43)
        ' The ten column headers are fixed labels, Mess. 1 to Mess. 10, whatever the number of
        ' selected measurements.
        Parameter(33) = New ReportParameter("Messung1Name", "Mess. 1")
        Parameter(34) = New ReportParameter("Messung2Name", "Mess. 2")
        Parameter(35) = New ReportParameter("Messung3Name", "Mess. 3")
        Parameter(36) = New ReportParameter("Messung4Name", "Mess. 4")
        Parameter(37) = New ReportParameter("Messung5Name", "Mess. 5")
        Parameter(38) = New ReportParameter("Messung6Name", "Mess. 6")
        Parameter(39) = New ReportParameter("Messung7Name", "Mess. 7")
        Parameter(40) = New ReportParameter("Messung8Name", "Mess. 8")
        Parameter(41) = New ReportParameter("Messung9Name", "Mess. 9")
        Parameter(42) = New ReportParameter("Messung10Name", "Mess. 10")

        ' A degree sign is added in front of the TemperatureUnit setting value.
        Parameter(43) = New ReportParameter("txtTempEinheit", "°" & My.MySettings.Default.TemperatureUnit)

        ' neue Tabelle mit Messdaten bauen
        Messungen = New DataTable("Messungen")

        ' Spalten anlegen
        For spalte = 1 To 10
            ' The String type is set explicitly; column spalte - 1 later receives measurement
            ' number spalte.
            Messungen.Columns.Add("Messung" & spalte.ToString, System.Type.GetType("System.String"))
        Next

        ' Zeilen anlegen
        For z = 1 To 39
            Dim dr As DataRow
            dr = Messungen.NewRow()
            Messungen.Rows.Add(dr)
        Next

        ' Tabelle mit Null-Daten füllen 
        For spalte = 1 To 10
            ' Every cell starts as an empty string, so columns and rows that are not filled show
            ' blank instead of DBNull.
            For zeile = 1 To 39
                Messungen.Rows(zeile - 1)(spalte - 1) = ""
            Next
        Next

        Dim ZeitBereitsUebertragen As Boolean
        ZeitBereitsUebertragen = False

        ' für jede markierte Zeile soll eine Spalte angelegt werden
        Messungcount = MessdatenDataGridView.SelectedRows.Count
        ' The cap matches the ten columns, and the counter doubles as the column index,
        ' decremented before use. With 12 rows selected it starts at 10, the first ten enumerated
        ' rows fill columns 9 down to 0, and the eleventh takes it to -1, so the method exits and
        ' drops the remaining rows.
        If Messungcount > 10 Then Messungcount = 10

        For Each row As DataGridViewRow In MessdatenDataGridView.SelectedRows
            Messungcount -= 1
            If Messungcount < 0 Then
                Exit Sub
            End If

            Dim EinheitString As String
            ' Unlike the Excel table, which falls back to "-", an empty or unknown unit index
            ' gives "ppm" here.
            EinheitString = "ppm"

            ' The index is compared as text; indices 1 and 5 both map to MgM3.
            If row.Cells("Einheit1_Index").Value.ToString() = "0" Then EinheitString = My.Resources.Ppm
            If row.Cells("Einheit1_Index").Value.ToString() = "1" Then EinheitString = My.Resources.MgM3
            If row.Cells("Einheit1_Index").Value.ToString() = "2" Then EinheitString = My.Resources.MgKwh0
            If row.Cells("Einheit1_Index").Value.ToString() = "3" Then EinheitString = My.Resources.MgMJ
            If row.Cells("Einheit1_Index").Value.ToString() = "4" Then EinheitString = My.Resources.PpmN
            If row.Cells("Einheit1_Index").Value.ToString() = "5" Then EinheitString = My.Resources.MgM3

            ' Parameter(32) is reassigned for each processed row, so the report shows the unit of
            ' the last row written, which is the one placed in column 0. The third argument marks
            ' the parameter as visible.
            Parameter(32) = New ReportParameter("BerechneteEinheit", EinheitString, True)
            ZeitBereitsUebertragen = True

            Dim datetimeValue As DateTime
            ' A failed parse leaves DateTime.MinValue, as in PrepareExcelTable.
            DateTime.TryParse(row.Cells("DatumUhrzeitDataGridViewTextBoxColumn").Value.ToString(), datetimeValue)

            Messungen.Rows(0)(Messungcount) = datetimeValue.ToString("dd.MM.yy")
            Messungen.Rows(1)(Messungcount) = datetimeValue.ToString("T")

            ' An absent value gives an empty cell; longer text is cut to its first nine
            ' characters, so "ABCDEFGHIJK" becomes "ABCDEFGHI".
            If row.Cells("DataGridViewTextBoxColumn52").Value = Nothing Then
                Messungen.Rows(2)(Messungcount) = ""
            Else
                Messungen.Rows(2)(Messungcount) = row.Cells("DataGridViewTextBoxColumn52").Value.ToString()
                If row.Cells("DataGridViewTextBoxColumn52").Value.ToString().Length > 9 Then
                    Messungen.Rows(2)(Messungcount) = row.Cells("DataGridViewTextBoxColumn52").Value.ToString().Substring(0, 9)
                End If
            End If

            Messungen.Rows(3)(Messungcount) = row.Cells("O2DataGridViewTextBoxColumn").Value.ToString()

            ' AndAlso checks for empty text first, so the comparison with 4 and 5 runs only on a
            ' non-empty value; any other index leaves row 4 empty.
            If Not row.Cells("Einheit1_Index").Value.ToString() = "" AndAlso (row.Cells("Einheit1_Index").Value = 4 OrElse row.Cells("Einheit1_Index").Value = 5) Then
                Messungen.Rows(4)(Messungcount) = row.Cells("DataGridViewTextBoxColumn51").Value.ToString()
            Else
                Messungen.Rows(4)(Messungcount) = ""
            End If

            ' Rows 5 to 33 hold the same fields in the same order as Messung1 to Messung29 of the
            ' Excel table, so row r here corresponds to Messung(r - 4) there.
            Messungen.Rows(5)(Messungcount) = row.Cells("CODataGridViewTextBoxColumn").Value.ToString()
            Messungen.Rows(6)(Messungcount) = row.Cells("CO_Einheit1").Value.ToString()
            Messungen.Rows(7)(Messungcount) = row.Cells("NODataGridViewTextBoxColumn").Value.ToString()
            Messungen.Rows(8)(Messungcount) = row.Cells("NO_Einheit1").Value.ToString()
            Messungen.Rows(9)(Messungcount) = row.Cells("NO2DataGridViewTextBoxColumn").Value.ToString()
            Messungen.Rows(10)(Messungcount) = row.Cells("NO2_Einheit1").Value.ToString()
            Messungen.Rows(11)(Messungcount) = row.Cells("NOx_Einheit1").Value.ToString()
            Messungen.Rows(12)(Messungcount) = row.Cells("SO2DataGridViewTextBoxColumn").Value.ToString()
            Messungen.Rows(13)(Messungcount) = row.Cells("SO2_Einheit1").Value.ToString()
            Messungen.Rows(14)(Messungcount) = row.Cells("H2").Value.ToString()
            Messungen.Rows(15)(Messungcount) = row.Cells("H2_Einheit1").Value.ToString()
            Messungen.Rows(16)(Messungcount) = row.Cells("S6").Value.ToString()
            Messungen.Rows(17)(Messungcount) = row.Cells("S6_Einheit1").Value.ToString()
            Messungen.Rows(18)(Messungcount) = row.Cells("CxHyDataGridViewTextBoxColumn").Value.ToString()
            Messungen.Rows(19)(Messungcount) = row.Cells("DGV_Temp_Gas").Value.ToString()
            Messungen.Rows(20)(Messungcount) = row.Cells("DGV_Temp_Luft").Value.ToString()
            Messungen.Rows(21)(Messungcount) = row.Cells("DGV_Temp_Kessel").Value.ToString()
            Messungen.Rows(22)(Messungcount) = row.Cells("Luftdruck").Value.ToString()
            Messungen.Rows(23)(Messungcount) = row.Cells("CO2DataGridViewTextBoxColumn").Value.ToString()
            Messungen.Rows(24)(Messungcount) = row.Cells("LambdaDataGridViewTextBoxColumn").Value.ToString()
            Messungen.Rows(25)(Messungcount) = row.Cells("VerlusteDataGridViewTextBoxColumn").Value.ToString()
            Messungen.Rows(26)(Messungcount) = row.Cells("EtaDataGridViewTextBoxColumn").Value.ToString()
            Messungen.Rows(27)(Messungcount) = row.Cells("DGV_Taupunkt").Value.ToString()
            Messungen.Rows(28)(Messungcount) = row.Cells("ZugDataGridViewTextBoxColumn").Value.ToString()
            Messungen.Rows(29)(Messungcount) = row.Cells("DGV_CO_U").Value.ToString()
            Messungen.Rows(30)(Messungcount) = row.Cells("DataGridViewTextBoxColumn58").Value.ToString()
            Messungen.Rows(31)(Messungcount) = row.Cells("Flow").Value.ToString()
            Messungen.Rows(32)(Messungcount) = row.Cells("DGV_Temp1_DeltaT").Value.ToString()
            Messungen.Rows(33)(Messungcount) = row.Cells("DGV_Temp2_DeltaT").Value.ToString()

            ' Row 34 holds the serial number and rows 35 and 36 the two reserved values; the Excel
            ' table puts the serial after them, in Messung38.
            Messungen.Rows(34)(Messungcount) = row.Cells("SeriennummerDataGridViewTextBoxColumn").Value.ToString()
            Messungen.Rows(35)(Messungcount) = row.Cells("Reserved_N1").Value.ToString()
            Messungen.Rows(36)(Messungcount) = row.Cells("Reserved_N2").Value.ToString()

            ' The oil-derivative text and the combined soot numbers fill the last two rows, 37 and
            ' 38, matching Messung39 and Messung40 of the Excel table.
            Messungen.Rows(37)(Messungcount) = GlobalModule.OilDerivateToString(row.Cells("Ölderivat_Index").Value.ToString())

            Dim russkn As String
            russkn = ""

            russkn = GlobalModule.RussZahlToString(row.Cells("DGV_Russzahl_1").Value.ToString(), row.Cells("DGV_Russzahl_2").Value.ToString(), row.Cells("DGV_Russzahl_3").Value.ToString())

            Messungen.Rows(38)(Messungcount) = russkn


        Next 'row

    End Sub

End Class
