' Records gas-analyser measurements into MainFrm's Messungen and Messdaten tables, either live, as
' single points or as a timed series, or by importing CSV files. A live measurement opens one
' Messungen row on its first point or timer tick, guarded by NeueMessung. AddPunktDaten and
' AddVerlaufsDaten set MainFrm.WantsToRead, and AddWerte writes one Messdaten row from
' MainFrm.Protocol and clears the flag again. EndeMessung stamps the end time, commits both
' binding sources and closes the form. CSV rows reach the database columns by fixed positions
' through FelderInDatensatz, which demo replay and both imports share. The one StreamReader sr
' serves all three, so each import closes it first.
Imports System.Globalization

Public Class NeueMessungFrm

    ''' <summary>
    ''' True while no Messungen row is open for the current measurement. The first AddPunktDaten or
    ''' AddVerlaufsDaten call sets it to False and EndeMessung sets it back, so FormClosing calls
    ''' EndeMessung only while a row is open.
    ''' </summary>
    Private NeueMessung As Boolean = True
    ''' <summary>
    ''' Set by the stop and end buttons just before EndeMessung closes the form, so that FormClosing
    ''' treats the close as intended and does not ask for confirmation.
    ''' </summary>
    Private CloseDurchMessungBeendenButton As Boolean
    ''' <summary>
    ''' True from a successful start or point click until the measurement ends. Together with the
    ''' flag above it decides whether closing the window must be confirmed.
    ''' </summary>
    Private MessungLäuft As Boolean = False
    ''' <summary>
    ''' One reader shared by demo replay (CSVGetData) and both imports. Whoever opens a file first
    ''' goes through CSVCloseDemoFile, which also resets the reader to Nothing so the next demo read
    ''' reopens the demo file from its start.
    ''' </summary>
    Private sr As System.IO.StreamReader
    ''' <summary>
    ''' Read once when the form is created. NumberDecimalSeparator is a String, and assigning it to
    ''' a Char keeps only its first character.
    ''' </summary>
    Private DecimalSeparator As Char = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator

    ''' <summary>
    ''' Opens the demo CSV that lies next to the executable, using the system's default code page,
    ''' and skips its two header lines so the next ReadLine returns the first data row. If the file
    ''' does not exist, sr is left unchanged.
    ''' </summary>
    Public Sub CSVOpenDemoFile()
        Dim aFilename As String = System.IO.Path.GetDirectoryName(Application.ExecutablePath) & "\" & My.Resources.DEMOCSV

        If System.IO.File.Exists(aFilename) Then
            sr = My.Computer.FileSystem.OpenTextFileReader(aFilename, System.Text.Encoding.Default)
            ' Mirrors the import routine, which also treats the first two lines as meta
            ' information and not as data.
            sr.ReadLine()
            sr.ReadLine()
        End If
    End Sub
    ''' <summary>
    ''' Clears sr even when nothing is open, so callers can call this unconditionally before opening
    ''' another file.
    ''' </summary>
    Public Sub CSVCloseDemoFile()
        If Not sr Is Nothing Then
            sr.Close()
        End If
        sr = Nothing
    End Sub
    ''' <summary>
    ''' Writes one CSV field into the named column of MainFrm's current Messdaten row, so the caller
    ''' must have called AddNew. An index past the end of the array, or a field that is empty after
    ''' trimming, leaves the column as it was. Example: " 1.5 " parses, becomes " 1,5 " under a
    ''' comma culture and is stored as "1,5". "A.B" does not parse, so it keeps its dot.
    ''' </summary>
    Public Sub CSVFeldZuDBFeld(ByVal CSVFelder() As String, ByVal IndexCSVFeld As Integer, ByVal DBFeldname As String)
        'übergibt den Inhalt eines Feldes aus dem CSV-File in das passende Feld mit korrektem Datentyp
        Dim Aktueller_Wert As String = ""
        Try
            If IndexCSVFeld < CSVFelder.Length Then
                ' The analyser writes "." as decimal point, and it is swapped for the current
                ' culture's separator, e.g. "20.9" becomes "20,9" under a comma culture. The swap
                ' applies only to fields that read as numbers.
                Aktueller_Wert = CSVFelder(IndexCSVFeld)
                Dim Zahl As Double
                ' NumberStyles.Float accepts whitespace, a sign, a point and an exponent but no
                ' thousands separator. "1,234" therefore fails under the invariant culture and is
                ' passed on unchanged.
                If Double.TryParse(Aktueller_Wert, NumberStyles.Float, CultureInfo.InvariantCulture, Zahl) Then
                    Aktueller_Wert = Replace(Aktueller_Wert, ".", DecimalSeparator)
                End If
                Aktueller_Wert = Trim(Aktueller_Wert)
            End If
            ' Empty fields do not overwrite, so a value already set earlier (for example by
            ' AddWerte before the demo replay) survives.
            If Aktueller_Wert.Length > 0 Then
                ' Any exception raised by this assignment is caught below and only written to
                ' debug output, so one bad field never stops the rest of the row or the import.
                MainFrm.MessdatenBindingSource.Current(DBFeldname) = Aktueller_Wert
            End If
        Catch ex As Exception
            Debug.WriteLine(">" & Aktueller_Wert & "< " & My.Resources.Length & " s:" & Aktueller_Wert.Length.ToString & " " & DBFeldname & " " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Overwrites positions 1 to 68 of the passed array with fixed column labels and returns the
    ''' same array. It is declared without a return type, so it returns Object. The array must have
    ''' at least 69 elements, or the first assignment past its end throws.
    ''' </summary>
    Private Function EinheitenAusDatensatz(ByRef CSVHeader() As String)
        CSVHeader(1) = "O2 [% ]"
        CSVHeader(2) = "CO [ppm]"
        CSVHeader(3) = "NO [ppm]"
        CSVHeader(4) = "NO2 [ppm]"
        CSVHeader(5) = "SO2 [ppm]"
        CSVHeader(6) = "T Gas [°C]"
        CSVHeader(7) = "T Luft [°C]"
        CSVHeader(8) = "Zug [hPa]"
        CSVHeader(9) = "CO2 [%]"
        CSVHeader(10) = "Eta [%]"
        CSVHeader(11) = "Verluste [%]"
        CSVHeader(12) = "Lambda []"
        CSVHeader(13) = "Taupunkt [°C]"
        CSVHeader(14) = "GI []"
        CSVHeader(15) = "O2 CO [%]"
        CSVHeader(16) = "CO CO 0% [ppm]"
        CSVHeader(17) = "CO CO [?]"
        CSVHeader(18) = "O2 Ring [%]"
        CSVHeader(19) = "T Kessel [°C]"
        CSVHeader(20) = "T Sensor [°C]"
        CSVHeader(21) = "O2 Bezug [%]"
        CSVHeader(22) = "BI []"
        CSVHeader(23) = "Brennstoff []"
        CSVHeader(24) = "Russ 1 []"
        CSVHeader(25) = "Russ 2 []"
        CSVHeader(26) = "Russ 3 []"
        CSVHeader(27) = "Text 1 []"
        CSVHeader(28) = "Text 2 []"
        CSVHeader(29) = "Text 3 []"
        CSVHeader(30) = "Seriennr []"
        CSVHeader(31) = "CO Ring [ppm]"
        CSVHeader(32) = "Zug Ring [hPa]"
        CSVHeader(33) = "CxHy [ppm]"
        CSVHeader(34) = "T1 dT [°C]"
        CSVHeader(35) = "T2 dt [°C]"
        CSVHeader(36) = "Kommentar 1 []"
        CSVHeader(37) = "Kommentar 2 []"
        CSVHeader(38) = "Kommentar 3 []"
        CSVHeader(39) = "Kommentar 4 []"
        CSVHeader(40) = "4 Pascal [Pa]"
        CSVHeader(41) = "Luftdruck [hPa]"

        ' Positions 42 to 47 hold the labels for unit set 1 and its index, and 48 to 53 those for
        ' unit set 2.
        CSVHeader(42) = "CO Einheit 1 []"
        CSVHeader(43) = "NO Einheit 1 []"
        CSVHeader(44) = "NO2 Einheit 1 []"
        CSVHeader(45) = "NOx Einheit 1 []"
        CSVHeader(46) = "SO2 Einheit 1 []"
        CSVHeader(47) = "Einheit 1 Index []"

        CSVHeader(48) = "CO Einheit 2 []"
        CSVHeader(49) = "NO Einheit 2 []"
        CSVHeader(50) = "NO2 Einheit 2 []"
        CSVHeader(51) = "NOx Einheit 2 []"
        CSVHeader(52) = "SO2 Einheit 2 []"
        CSVHeader(53) = "Einheit 2 Index []"

        CSVHeader(54) = "Ölderivat Index []"
        CSVHeader(55) = "H2 []"
        CSVHeader(56) = "H2 Einheit 1 []"
        CSVHeader(57) = "S6 []"
        CSVHeader(58) = "S6 Einheit 2 []"
        CSVHeader(59) = "Flow [m/s]"
        CSVHeader(60) = "CO Umgebung [ppm]"
        CSVHeader(61) = "Reserved N1 []"
        CSVHeader(62) = "Reserved N2 []"
        CSVHeader(63) = "Reserved N3 []"
        CSVHeader(64) = "Reserved N4 []"
        CSVHeader(65) = "Reserved T1 []"
        CSVHeader(66) = "Reserved T2 []"
        CSVHeader(67) = "Reserved T3 []"
        CSVHeader(68) = "Reserved T4 []"

        Return CSVHeader
    End Function
    ''' <summary>
    ''' Maps fixed CSV positions onto Messdaten column names of the current row. The caller opens
    ''' the row with AddNew beforehand and commits it with EndEdit afterwards. Positions not listed,
    ''' such as 0 and 1 (date and time), are not written here. The method also relabels the
    ''' unit-set-1 grid columns from this row, so after an import the headers show the units of the
    ''' last row. It reads positions 28 and 29 directly, so the array needs at least 30 fields.
    ''' </summary>
    Private Sub FelderInDatensatz(ByVal felder() As String)
        CSVFeldZuDBFeld(felder, 2, "O2")
        CSVFeldZuDBFeld(felder, 3, "CO")
        CSVFeldZuDBFeld(felder, 4, "NO")
        CSVFeldZuDBFeld(felder, 5, "NO2")
        CSVFeldZuDBFeld(felder, 6, "SO2")
        CSVFeldZuDBFeld(felder, 12, "Temp_Gas")
        CSVFeldZuDBFeld(felder, 13, "Temp_Luft")
        CSVFeldZuDBFeld(felder, 14, "Zug")
        CSVFeldZuDBFeld(felder, 15, "CO2")
        CSVFeldZuDBFeld(felder, 16, "Eta")
        CSVFeldZuDBFeld(felder, 17, "Verluste")
        CSVFeldZuDBFeld(felder, 18, "Lambda")
        CSVFeldZuDBFeld(felder, 19, "Taupunkt")
        CSVFeldZuDBFeld(felder, 20, "Gift_Index")
        CSVFeldZuDBFeld(felder, 21, "O2_CO")
        CSVFeldZuDBFeld(felder, 22, "CO_CO_0Prozent")
        CSVFeldZuDBFeld(felder, 23, "CO_CO")
        CSVFeldZuDBFeld(felder, 24, "O2_Ring")
        CSVFeldZuDBFeld(felder, 25, "Temp_Kessel")
        CSVFeldZuDBFeld(felder, 26, "Temp_Sensor")
        CSVFeldZuDBFeld(felder, 27, "O2_Bezug")
        ' Position 29 carries the "N" marker, the same text that AddWerte writes to Normiert when
        ' the unit index is 4 or more.
        CSVFeldZuDBFeld(felder, 29, "Normiert")
        CSVFeldZuDBFeld(felder, 30, "Brennstoff_Index")
        CSVFeldZuDBFeld(felder, 31, "Brennstoff_Text")
        CSVFeldZuDBFeld(felder, 32, "Russzahl_1")
        CSVFeldZuDBFeld(felder, 33, "Russzahl_2")
        CSVFeldZuDBFeld(felder, 34, "Russzahl_3")
        CSVFeldZuDBFeld(felder, 36, "Text_1")
        CSVFeldZuDBFeld(felder, 37, "Text_2")
        CSVFeldZuDBFeld(felder, 38, "Text_3_KDNR")
        CSVFeldZuDBFeld(felder, 39, "Seriennummer")
        CSVFeldZuDBFeld(felder, 40, "CO_Ring")
        CSVFeldZuDBFeld(felder, 41, "Zug_Ring")
        CSVFeldZuDBFeld(felder, 42, "CxHy")
        CSVFeldZuDBFeld(felder, 44, "Temp1_DeltaT")
        CSVFeldZuDBFeld(felder, 45, "Temp2_DeltaT")
        CSVFeldZuDBFeld(felder, 49, "Kommentar_1")
        CSVFeldZuDBFeld(felder, 50, "Kommentar_2")
        CSVFeldZuDBFeld(felder, 51, "Kommentar_3")
        CSVFeldZuDBFeld(felder, 52, "Kommentar_4")
        CSVFeldZuDBFeld(felder, 58, "Luftdruck")

        ' The unit-set-1 values at 7 to 11 are written before the index at 28 is remapped below.
        CSVFeldZuDBFeld(felder, 7, "CO_Einheit1")
        CSVFeldZuDBFeld(felder, 8, "NO_Einheit1")
        CSVFeldZuDBFeld(felder, 9, "NO2_Einheit1")
        CSVFeldZuDBFeld(felder, 10, "NOx_Einheit1")
        CSVFeldZuDBFeld(felder, 11, "SO2_Einheit1")

        ' For rows marked "N", index 0 becomes 4 and 1 becomes 5 inside the array itself, so both
        ' the stored Einheit1_Index and the header text below use the new value. The two tests run
        ' one after the other: once 0 has become 4, the second test sees 4 and leaves it. The
        ' comparisons with 0 and 1 convert the text field to a number.
        If felder(29) = "N" And (felder(28) = 0 Or felder(28) = 1) Then
            If felder(28) = 0 Then felder(28) = 4
            If felder(28) = 1 Then felder(28) = 5
        End If
        CSVFeldZuDBFeld(felder, 28, "Einheit1_Index")

        ' Only the exact texts "0" to "5" select a unit text. Any other value leaves it empty and
        ' the headers read like "CO []".
        Dim IndexEinheit1 As String = Trim(felder(28))
        Dim EinheitText As String = ""

        If IndexEinheit1 = "0" Then EinheitText = My.Resources.Ppm
        If IndexEinheit1 = "1" Then EinheitText = My.Resources.MgM3
        If IndexEinheit1 = "2" Then EinheitText = My.Resources.MgKwh0
        If IndexEinheit1 = "3" Then EinheitText = My.Resources.MgMJ
        If IndexEinheit1 = "4" Then EinheitText = My.Resources.PpmN
        If IndexEinheit1 = "5" Then EinheitText = My.Resources.MgN

        ' The plain headers are always set first, so no suffix left over from an earlier row
        ' survives.
        MainFrm.MessdatenDataGridView.Columns("CO_Einheit1").HeaderText = "CO" & " [" & EinheitText & "]"
        MainFrm.MessdatenDataGridView.Columns("NO_Einheit1").HeaderText = "NO" & " [" & EinheitText & "]"
        MainFrm.MessdatenDataGridView.Columns("NO2_Einheit1").HeaderText = "NO2" & " [" & EinheitText & "]"
        MainFrm.MessdatenDataGridView.Columns("NOx_Einheit1").HeaderText = "NOx" & " [" & EinheitText & "]"
        MainFrm.MessdatenDataGridView.Columns("SO2_Einheit1").HeaderText = "SO2" & " [" & EinheitText & "]"

        ' Marked rows append the reference value from position 27 followed by "%". For example,
        ' with "3" the header becomes "CO [<unit>]3%". The array keeps its original text here,
        ' because CSVFeldZuDBFeld swaps the decimal point only in its local copy.
        If felder(29) = "N" Then
            MainFrm.MessdatenDataGridView.Columns("CO_Einheit1").HeaderText = "CO" & " [" & EinheitText & "]" & felder(27) & "%"
            MainFrm.MessdatenDataGridView.Columns("NO_Einheit1").HeaderText = "NO" & " [" & EinheitText & "]" & felder(27) & "%"
            MainFrm.MessdatenDataGridView.Columns("NO2_Einheit1").HeaderText = "NO2" & " [" & EinheitText & "]" & felder(27) & "%"
            MainFrm.MessdatenDataGridView.Columns("NOx_Einheit1").HeaderText = "NOx" & " [" & EinheitText & "]" & felder(27) & "%"
            MainFrm.MessdatenDataGridView.Columns("SO2_Einheit1").HeaderText = "SO2" & " [" & EinheitText & "]" & felder(27) & "%"
        End If

        ' Runs after the "N" step, so index 2 or 3 replaces any suffix with a fixed "0%".
        If IndexEinheit1 = "2" Or IndexEinheit1 = "3" Then
            MainFrm.MessdatenDataGridView.Columns("CO_Einheit1").HeaderText = "CO" & " [" & EinheitText & "]" & "0%"
            MainFrm.MessdatenDataGridView.Columns("NO_Einheit1").HeaderText = "NO" & " [" & EinheitText & "]" & "0%"
            MainFrm.MessdatenDataGridView.Columns("NO2_Einheit1").HeaderText = "NO2" & " [" & EinheitText & "]" & "0%"
            MainFrm.MessdatenDataGridView.Columns("NOx_Einheit1").HeaderText = "NOx" & " [" & EinheitText & "]" & "0%"
            MainFrm.MessdatenDataGridView.Columns("SO2_Einheit1").HeaderText = "SO2" & " [" & EinheitText & "]" & "0%"
        Else
            'einheit2
        End If
        ' The remaining positions go to their own columns, so their order relative to the header
        ' work above does not matter.
        CSVFeldZuDBFeld(felder, 35, "Ölderivat_Index")
        CSVFeldZuDBFeld(felder, 53, "H2")
        CSVFeldZuDBFeld(felder, 54, "H2_Einheit1")
        CSVFeldZuDBFeld(felder, 55, "S6")
        CSVFeldZuDBFeld(felder, 56, "S6_Einheit1")
        CSVFeldZuDBFeld(felder, 46, "Flow")
        CSVFeldZuDBFeld(felder, 47, "CO_Umgebung")
        CSVFeldZuDBFeld(felder, 65, "Reserved_N1")
        CSVFeldZuDBFeld(felder, 66, "Reserved_N2")

    End Sub
    ''' <summary>
    ''' Demo replay: copies the next demo line into the current Messdaten row. At the end of the
    ''' file it closes and reopens the file, which skips the two header lines again, so the demo
    ''' loops forever. Fields are split on every comma with no quoting, so a comma inside a field
    ''' shifts all later positions.
    ''' </summary>
    Private Sub CSVGetData()

        If sr Is Nothing Then CSVOpenDemoFile()
        Dim MessdatenZeile As String

        ' Peek returns -1 at the end of the stream, which triggers the rewind below.
        If sr.Peek > -1 Then
            MessdatenZeile = sr.ReadLine
        Else
            CSVCloseDemoFile()
            CSVOpenDemoFile()
            MessdatenZeile = sr.ReadLine
        End If

        Dim MessdatenFelder() As String
        MessdatenFelder = MessdatenZeile.Split(",")

        FelderInDatensatz(MessdatenFelder)

    End Sub
    ''' <summary>
    ''' Loads the form's own Messungen table, restores the last measurement type, puts the buttons
    ''' in their idle state and restores the tab page from the settings. Setting SelectedIndex fires
    ''' TypComboBox_SelectedIndexChanged when the index actually changes, which shows the matching
    ''' pair of buttons.
    ''' </summary>
    Private Sub NeueMessungFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MessungenTableAdapter.Fill(Me.DAS5DatabaseDataSet.Messungen)

        TypComboBox.SelectedIndex = Messungstyp
        VerlaufOnlineStartButton.Enabled = True
        VerlaufOnlineStopButton.Enabled = False
        PunktOnlineDataAddButton.Enabled = True
        PunktOnlineDataEndButton.Enabled = False

        BemerkungTextBox.Text = ""

        CloseDurchMessungBeendenButton = False
        MessungLäuft = False
        OnlineOfflineTabControl.SelectedIndex = My.Settings.OnlineOfflineTabControlIndex
        ' The timer interval is in milliseconds and the box shows seconds: 5000 is shown as "5",
        ' and 1500 as "1,5" under a comma culture. OkButton_Click converts the text back with the
        ' same culture.
        IntervallMaskedTextBox.Text = DemodatenTimer.Interval / 1000
        SetTooltips()
    End Sub
    ''' <summary>
    ''' All tooltip texts come from resources, so they follow the resource language.
    ''' </summary>
    Private Sub SetTooltips()
        ToolTip.SetToolTip(TypComboBox, My.Resources.TTChooseMeasurementtype)
        ToolTip.SetToolTip(BemerkungTextBox, My.Resources.TTAddComment)
        ToolTip.SetToolTip(VerlaufOnlineStartButton, My.Resources.TTStartContinuous)
        ToolTip.SetToolTip(VerlaufOnlineStopButton, My.Resources.TTStopContinuous)
        ToolTip.SetToolTip(PunktOnlineDataAddButton, My.Resources.TTAddPoint)
        ToolTip.SetToolTip(PunktOnlineDataEndButton, My.Resources.TTEndPoint)
        ToolTip.SetToolTip(IntervallMaskedTextBox, My.Resources.TTMeasurementinterval)
        ToolTip.SetToolTip(OkButton, My.Resources.TTAcknowledgeInterval)
    End Sub
    ''' <summary>
    ''' Releases the shared reader and remembers the selected tab for the next Load before disposing
    ''' the form.
    ''' </summary>
    Private Sub NeueMessungFrm_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        CSVCloseDemoFile()
        My.Settings.OnlineOfflineTabControlIndex = OnlineOfflineTabControl.SelectedIndex

        Me.Dispose()
    End Sub
    ''' <summary>
    ''' If a measurement is still running and the form was not closed by a stop or end button, the
    ''' user is asked, and answering No cancels the close while the measurement goes on. In every
    ''' other case an open Messungen row is ended. The selected type is saved into Messungstyp so
    ''' the next Load can restore it.
    ''' </summary>
    Private Sub NeueMessungFrm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        Dim result As DialogResult
        ' If the user confirms, the measurement is ended and Messungstyp is saved before the form
        ' closes.
        If CloseDurchMessungBeendenButton = False And MessungLäuft = True Then
            result = MessageBox.Show(My.Resources.WindowCloseMeasurementStopQuestion, My.Resources.StopMeasurement, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If result <> DialogResult.Yes Then
                e.Cancel = True
            Else
                ' The timer is stopped first, so no further tick can open a new Messungen row once
                ' EndeMessung resets NeueMessung.
                DemodatenTimer.Enabled = False
                MessungLäuft = False
                If NeueMessung = False Then EndeMessung()
                Messungstyp = TypComboBox.SelectedIndex
            End If
        Else
            ' After a stop or end button, EndeMessung has already set NeueMessung to True, so this
            ' second call is skipped.
            If NeueMessung = False Then EndeMessung()
            Messungstyp = TypComboBox.SelectedIndex
        End If

    End Sub
    ''' <summary>
    ''' Public entry point into the file-selection and import path, for callers outside this form.
    ''' </summary>
    Public Sub ReadContinousCalculation()
        SelectFileButton_Click(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' Without a usable remembered path, it checks the root of every drive for the resource file
    ''' name. The last drive in GetDrives order that has it wins, and only that drive root is kept.
    ''' After the user confirms, the full chosen file name is remembered and imported as a
    ''' continuous measurement.
    ''' </summary>
    Private Sub SelectFileButton_Click(sender As Object, e As EventArgs)
        If ImportMessungPath <> "" AndAlso System.IO.File.Exists(ImportMessungPath) Then
        Else
            Dim DriveList As System.IO.DriveInfo() = System.IO.DriveInfo.GetDrives()
            Dim filename As String = ""

            For Each drive As System.IO.DriveInfo In DriveList
                filename = drive.Name & My.Resources.J2KDL00CSV
                ' drive.Name is a root such as "E:\", so the file is looked for at the top level
                ' only.
                If (System.IO.File.Exists(filename)) Then ImportMessungPath = drive.Name
            Next
        End If

        With CSVFileDialog
            .Filter = My.Resources.CSVFilter
            .AddExtension = True
            .AutoUpgradeEnabled = False
            .Title = My.Resources.OpenMeasurementFile
            ' Removing the resource file name turns a remembered full path into its folder. A
            ' remembered path that ends in a different file name is passed on unchanged.
            .InitialDirectory = ImportMessungPath.Replace(My.Resources.J2KDL00CSV, "")
            .RestoreDirectory = False
        End With

        If CSVFileDialog.ShowDialog() = DialogResult.OK Then
            ImportMessungPath = CSVFileDialog.FileName
            ' CSVDatenImportieren stores TypComboBox.Text as the measurement type, so this line
            ' decides the type of the imported Messungen row.
            TypComboBox.Text = My.Resources.ContinousMeasurement
            CSVDatenImportieren(CSVFileDialog.FileName)
        End If
    End Sub
    ''' <summary>
    ''' Index 0 shows the point buttons and index 1 the series buttons. Any other index, such as -1,
    ''' changes nothing.
    ''' </summary>
    Private Sub TypComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TypComboBox.SelectedIndexChanged
        If TypComboBox.SelectedIndex = 0 Then 'Punktmessungen
            PunktOnlineDataAddButton.Visible = True
            PunktOnlineDataEndButton.Visible = True
            VerlaufOnlineStartButton.Visible = False
            VerlaufOnlineStopButton.Visible = False
        End If

        If TypComboBox.SelectedIndex = 1 Then 'Verlaufsmessung
            PunktOnlineDataAddButton.Visible = False
            PunktOnlineDataEndButton.Visible = False
            VerlaufOnlineStartButton.Visible = True
            VerlaufOnlineStopButton.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Works only with the demo device or an open protocol connection. AddPunktDaten opens the
    ''' Messungen row if needed and requests one reading. The call to VerlaufOnlineStopButton_Click
    ''' at the end then stops the timer and runs EndeMessung. So a single click records the point,
    ''' stamps the row's end time and closes the form.
    ''' </summary>
    Private Sub PunktOnlineDataAddButton_Click(sender As Object, e As EventArgs) Handles PunktOnlineDataAddButton.Click
        If MessgeraetName = My.Resources.DEMO Or MainFrm.Protocol.IsOpen Then
            AddPunktDaten()
            PunktOnlineDataEndButton.Enabled = True
            TypComboBox.Enabled = False
            MainFrm.MainTabControl.SelectedIndex = 3
            MessungLäuft = True
            VerlaufOnlineStopButton_Click(Nothing, Nothing)

        Else
            MessageBox.Show(My.Resources.NoConnectionToDevice, My.Resources.NoConnection, MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
        End If

    End Sub
    ''' <summary>
    ''' Sets the flag first so that the Close inside EndeMessung passes FormClosing without a
    ''' question.
    ''' </summary>
    Private Sub PunktOnlineDataEndButton_Click(sender As Object, e As EventArgs) Handles PunktOnlineDataEndButton.Click
        CloseDurchMessungBeendenButton = True

        EndeMessung()
        TypComboBox.Enabled = True
        MainFrm.MainTabControl.SelectedIndex = 2
        MessungLäuft = False
    End Sub

    ''' <summary>
    ''' Creates the Messungen row once per measurement for the customer currently selected in
    ''' MainFrm. It also sets dtMessungStart, from which StatuszeileAnzeigen computes the running
    ''' time. Every call then requests a reading through WantsToRead; the values are written by
    ''' AddWerte, not here.
    ''' </summary>
    Private Sub AddPunktDaten()
        If NeueMessung Then 'Daten in Tabelle Messungen schreiben, einmal pro Messung
            NeueMessung = False
            With MainFrm.MessungenBindingSource
                .AddNew()

                .Current("StartMessung") = Now
                .Current("KUNDENID") = MainFrm.KundenBindingSource.Current("KUNDENID")
                .Current("Bemerkung") = BemerkungTextBox.Text
                .Current("Techniker") = Techniker
                .Current("Messgerät") = MessgeraetName
                dtMessungStart = Now
                .Current("TypMessung") = My.Resources.PointMeasurement

                .EndEdit()
            End With
        End If

        MainFrm.WantsToRead = True 'Werte im Formular abholen


    End Sub
    ''' <summary>
    ''' Like AddPunktDaten but marks the row as continuous. It is called on every timer tick: the
    ''' first tick creates the row and later ticks only request a new reading.
    ''' </summary>
    Private Sub AddVerlaufsDaten()
        If NeueMessung Then 'Daten in Tabelle Messungen schreiben:Beginn --> also KDNR und Beginn, Rest beim Ende
            NeueMessung = False
            With MainFrm.MessungenBindingSource
                .AddNew()

                .Current("StartMessung") = Now
                .Current("KUNDENID") = MainFrm.KundenBindingSource.Current("KUNDENID")
                .Current("Bemerkung") = BemerkungTextBox.Text
                .Current("Techniker") = Techniker
                .Current("Messgerät") = MessgeraetName
                dtMessungStart = Now
                .Current("TypMessung") = My.Resources.ContinousMeasurement
                .EndEdit()
            End With

        End If

        MainFrm.WantsToRead = True 'Werte im Formular abholen

    End Sub
    ''' <summary>
    ''' Stamps the current time as the end of the current Messungen row and commits both MainFrm
    ''' binding sources. If any step throws, for example when there is no current row, the error is
    ''' swallowed and NeueMessung stays False. The form is closed in every case.
    ''' </summary>
    Private Sub EndeMessung()
        With MainFrm.MessungenBindingSource
            Try
                .Current("EndeMessung") = Now
                .EndEdit()
                MainFrm.MessdatenBindingSource.EndEdit()
                NeueMessung = True
                MainFrm.ToolStripStatusLabel1.Text = My.Resources.MeasurementStopped
            Catch
            End Try


        End With
        Close()
    End Sub
    ''' <summary>
    ''' Adds a Messdaten row stamped with the current time, customer and site, then fills it from
    ''' MainFrm.Protocol. A raw Value is divided by 10^Deci, so 209 with Deci 1 is stored as 20.9. A
    ''' raw value equal to the tested sentinel stores My.Resources.EmptyValue instead. It then
    ''' relabels the unit columns, overlays demo data when the demo device is used, commits the row
    ''' and clears WantsToRead.
    ''' </summary>
    Public Sub AddWerte() 'wird aus MainForm gecallt mit NeueMessungFrm.AddWerte() und übergibt die Werte aus MainFrm
        Dim MDBS As BindingSource = MainFrm.MessdatenBindingSource

        MDBS.AddNew()

        MDBS.Current("DatumUhrzeit") = Now
        MDBS.Current("KUNDENID") = MainFrm.KundenBindingSource.Current("KUNDENID")
        MDBS.Current("MESSORTID") = MainFrm.MessungenBindingSource.Current("MESSORTID")
        Dim EinheitenIndex As Integer
        Dim EinheitenText As String
        Dim Multiplicator As Double

        ' From here on, a statement that fails is skipped and execution goes on with the next one.
        ' A missing channel therefore leaves only its own column unset and does not abort the row.
        On Error Resume Next
        MDBS.Current("O2") = If(MainFrm.Protocol.GetValueByIndex(&H3).Value <> 32768, MainFrm.Protocol.GetValueByIndex(&H3).Value / (10 ^ MainFrm.Protocol.GetValueByIndex(&H3).Deci), My.Resources.EmptyValue)
        MDBS.Current("CO") = If(MainFrm.Protocol.GetValueByIndex(&H4).Value <> 32768, MainFrm.Protocol.GetValueByIndex(&H4).Value / (10 ^ MainFrm.Protocol.GetValueByIndex(&H4).Deci), My.Resources.EmptyValue)
        MDBS.Current("NO") = If(MainFrm.Protocol.GetValueByIndex(&H5).Value <> 32768, MainFrm.Protocol.GetValueByIndex(&H5).Value / (10 ^ MainFrm.Protocol.GetValueByIndex(&H5).Deci), My.Resources.EmptyValue)
        MDBS.Current("NO2") = If(MainFrm.Protocol.GetValueByIndex(&H6).Value <> 32768, MainFrm.Protocol.GetValueByIndex(&H6).Value / (10 ^ MainFrm.Protocol.GetValueByIndex(&H6).Deci), My.Resources.EmptyValue)
        MDBS.Current("SO2") = If(MainFrm.Protocol.GetValueByIndex(&H7).Value <> 32768, MainFrm.Protocol.GetValueByIndex(&H7).Value / (10 ^ MainFrm.Protocol.GetValueByIndex(&H7).Deci), My.Resources.EmptyValue)
        ' The three temperature channels test against -32768, while the other channels test
        ' against 32768.
        MDBS.Current("Temp_Gas") = If(MainFrm.Protocol.GetValueByIndex(&HB).Value <> -32768, MainFrm.Protocol.GetValueByIndex(&HB).Value / (10 ^ MainFrm.Protocol.GetValueByIndex(&HB).Deci), My.Resources.EmptyValue)
        MDBS.Current("Temp_Luft") = If(MainFrm.Protocol.GetValueByIndex(&HA).Value <> -32768, MainFrm.Protocol.GetValueByIndex(&HA).Value / (10 ^ MainFrm.Protocol.GetValueByIndex(&HA).Deci), My.Resources.EmptyValue)
        MDBS.Current("O2_Ring") = If(MainFrm.Protocol.GetValueByIndex(&H27).Value <> 32768, MainFrm.Protocol.GetValueByIndex(&H27).Value / (10 ^ MainFrm.Protocol.GetValueByIndex(&H27).Deci), My.Resources.EmptyValue)
        MDBS.Current("Temp_Sensor") = If(MainFrm.Protocol.GetValueByIndex(&HC).Value <> -32768, MainFrm.Protocol.GetValueByIndex(&HC).Value / (10 ^ MainFrm.Protocol.GetValueByIndex(&HC).Deci), My.Resources.EmptyValue)
        ' This channel is addressed by a text index instead of a number.
        MDBS.Current("O2_Bezug") = If(MainFrm.Protocol.GetValueByIndex("C3").Value <> 32768, MainFrm.Protocol.GetValueByIndex("C3").Value / (10 ^ MainFrm.Protocol.GetValueByIndex("C3").Deci), My.Resources.EmptyValue)

        MDBS.Current("CxHy") = If(MainFrm.Protocol.GetValueByIndex(8).Value <> 32768, MainFrm.Protocol.GetValueByIndex(&H8).Value / (10 ^ MainFrm.Protocol.GetValueByIndex(&H8).Deci), My.Resources.EmptyValue)
        MDBS.Current("Zug") = If(MainFrm.Protocol.GetValueByIndex(&H9).Value <> 32768, MainFrm.Protocol.GetValueByIndex(&H9).Value / (10 ^ MainFrm.Protocol.GetValueByIndex(&H9).Deci), My.Resources.EmptyValue)
        MDBS.Current("CO2") = If(MainFrm.Protocol.GetValueByIndex(&HF).Value <> 32768, MainFrm.Protocol.GetValueByIndex(&HF).Value / (10 ^ MainFrm.Protocol.GetValueByIndex(&HF).Deci), My.Resources.EmptyValue)
        MDBS.Current("Eta") = If(MainFrm.Protocol.GetValueByIndex(&HE).Value <> 32768, MainFrm.Protocol.GetValueByIndex(&HE).Value / (10 ^ MainFrm.Protocol.GetValueByIndex(&HE).Deci), My.Resources.EmptyValue)
        MDBS.Current("Verluste") = If(MainFrm.Protocol.GetValueByIndex(&H3D).Value <> 32768, MainFrm.Protocol.GetValueByIndex(&H3D).Value / (10 ^ MainFrm.Protocol.GetValueByIndex(&H3D).Deci), My.Resources.EmptyValue)
        MDBS.Current("Lambda") = If(MainFrm.Protocol.GetValueByIndex(&HD).Value <> 32768, MainFrm.Protocol.GetValueByIndex(&HD).Value / (10 ^ MainFrm.Protocol.GetValueByIndex(&HD).Deci), My.Resources.EmptyValue)
        ' The dew point is stored as the raw value, without Deci scaling.
        MDBS.Current("Taupunkt") = If(MainFrm.Protocol.GetValueByIndex(&H4C).Value <> 32768, MainFrm.Protocol.GetValueByIndex(&H4C).Value, My.Resources.EmptyValue)
        ' The serial number is stored as text.
        MDBS.Current("Seriennummer") = MainFrm.Protocol.Serialnumber.ToString
        MDBS.Current("Luftdruck") = If(MainFrm.Protocol.GetValueByIndex(&H4D).Value <> 32768, MainFrm.Protocol.GetValueByIndex(&H4D).Value / (10 ^ MainFrm.Protocol.GetValueByIndex(&H4D).Deci), My.Resources.EmptyValue)

        MDBS.Current("S6") = If(MainFrm.Protocol.GetValueByIndex(48).Value <> 32768, MainFrm.Protocol.GetValueByIndex(48).Value / (10 ^ MainFrm.Protocol.GetValueByIndex(48).Deci), My.Resources.EmptyValue)
        MDBS.Current("Flow") = If(MainFrm.Protocol.GetValueByIndex(46).Value <> 32768, MainFrm.Protocol.GetValueByIndex(46).Value / (10 ^ MainFrm.Protocol.GetValueByIndex(46).Deci), My.Resources.EmptyValue)
        MDBS.Current("Brennstoff_Text") = MainFrm.OnlineBrennstoff
        ' Channel 196 decides the "N" marker: an index of 4 or 5 gives "N" and 0 to 3 give "".
        ' This matches FelderInDatensatz, which treats "N" rows as indices 4 and 5.
        EinheitenIndex = If(MainFrm.Protocol.GetValueByIndex(196).Value <> 32768, MainFrm.Protocol.GetValueByIndex(196).Value, My.Resources.EmptyValue)

        MDBS.Current("Normiert") = If(EinheitenIndex >= 4, "N", "")

        ' The unit-set-1 values through S6_Einheit1 are stored raw, without Deci scaling.
        MDBS.Current("CO_Einheit1") = If(MainFrm.Protocol.GetValueByIndex(33).Value <> 32768, MainFrm.Protocol.GetValueByIndex(33).Value, My.Resources.EmptyValue)
        MDBS.Current("NO_Einheit1") = If(MainFrm.Protocol.GetValueByIndex(40).Value <> 32768, MainFrm.Protocol.GetValueByIndex(40).Value, My.Resources.EmptyValue)
        MDBS.Current("NO2_Einheit1") = If(MainFrm.Protocol.GetValueByIndex(41).Value <> 32768, MainFrm.Protocol.GetValueByIndex(41).Value, My.Resources.EmptyValue)
        MDBS.Current("NOx_Einheit1") = If(MainFrm.Protocol.GetValueByIndex(&H4E).Value <> 32768, MainFrm.Protocol.GetValueByIndex(&H4E).Value, My.Resources.EmptyValue)
        MDBS.Current("SO2_Einheit1") = If(MainFrm.Protocol.GetValueByIndex(&H2A).Value <> 32768, MainFrm.Protocol.GetValueByIndex(&H2A).Value, My.Resources.EmptyValue)
        MDBS.Current("H2_Einheit1") = If(MainFrm.Protocol.GetValueByIndex("4F").Value <> 32768, MainFrm.Protocol.GetValueByIndex("4F").Value, My.Resources.EmptyValue)
        MDBS.Current("S6_Einheit1") = If(MainFrm.Protocol.GetValueByIndex("50").Value <> 32768, MainFrm.Protocol.GetValueByIndex("50").Value, My.Resources.EmptyValue)
        MDBS.Current("Reserved_N1") = If(MainFrm.Protocol.GetValueByIndex("49").Value <> 32768, MainFrm.Protocol.GetValueByIndex("49").Value / (10 ^ MainFrm.Protocol.GetValueByIndex("49").Deci), My.Resources.EmptyValue)
        MDBS.Current("Reserved_N2") = If(MainFrm.Protocol.GetValueByIndex("4A").Value <> 32768, MainFrm.Protocol.GetValueByIndex("4A").Value / (10 ^ MainFrm.Protocol.GetValueByIndex("4A").Deci), My.Resources.EmptyValue)

        ' The same channel 196 is stored as the unit index.
        MDBS.Current("Einheit1_Index") = If(MainFrm.Protocol.GetValueByIndex(196).Value <> 32768, MainFrm.Protocol.GetValueByIndex(196).Value, My.Resources.EmptyValue)

        ' The header unit is chosen from channel "C4", not 196, and indices outside 0 to 5 leave
        ' it empty. The suffix is the raw "C3" value divided by 10: for example, 30 with index 4
        ' gives "CO [ppm/N] 3%". Unlike FelderInDatensatz, the suffix is always added, preceded by
        ' a space.
        EinheitenIndex = MainFrm.Protocol.GetValueByIndex("C4").Value
        EinheitenText = ""
        If EinheitenIndex = 0 Then EinheitenText = "ppm"
        If EinheitenIndex = 1 Then EinheitenText = My.Resources.MgM3
        If EinheitenIndex = 2 Then EinheitenText = My.Resources.MgKwh0
        If EinheitenIndex = 3 Then EinheitenText = "mg/MJ 0%"
        If EinheitenIndex = 4 Then EinheitenText = "ppm/N"
        If EinheitenIndex = 5 Then EinheitenText = My.Resources.MgM3String
        ' ToString uses the current culture, so 20.5 appears as "20,5" under a comma culture.
        Multiplicator = MainFrm.Protocol.GetValueByIndex("C3").Value / (10 ^ 1)

        MainFrm.MessdatenDataGridView.Columns("CO_Einheit1").HeaderText = "CO" & " [" & EinheitenText & "] " & Multiplicator.ToString & "%"
        MainFrm.MessdatenDataGridView.Columns("NO_Einheit1").HeaderText = "NO" & " [" & EinheitenText & "] " & Multiplicator.ToString & "%"
        MainFrm.MessdatenDataGridView.Columns("NO2_Einheit1").HeaderText = "NO2" & " [" & EinheitenText & "] " & Multiplicator.ToString & "%"
        MainFrm.MessdatenDataGridView.Columns("NOx_Einheit1").HeaderText = "NOx" & " [" & EinheitenText & "] " & Multiplicator.ToString & "%"
        MainFrm.MessdatenDataGridView.Columns("SO2_Einheit1").HeaderText = "SO2" & " [" & EinheitenText & "] " & Multiplicator.ToString & "%"
        MainFrm.MessdatenDataGridView.Columns("H2_Einheit1").HeaderText = "H2" & " [" & EinheitenText & "] " & Multiplicator.ToString & "%"
        MainFrm.MessdatenDataGridView.Columns("S6_Einheit1").HeaderText = "S6" & " [" & EinheitenText & "] " & Multiplicator.ToString & "%"

        ' With the demo device, the next demo line is copied over the row after the Protocol
        ' values. Its non-empty fields therefore win, and FelderInDatensatz also replaces the
        ' headers set just above.
        If MessgeraetName = My.Resources.DEMO Then CSVGetData()

        ' The row is committed before the status line counts the grid rows.
        MDBS.EndEdit()

        StatuszeileAnzeigen()

        ' Clears the request set by AddPunktDaten or AddVerlaufsDaten, so one request yields one
        ' row.
        MainFrm.WantsToRead = False
    End Sub
    ''' <summary>
    ''' Same connection check as a point measurement. Enabling the timer starts periodic ticks, and
    ''' each tick adds one reading.
    ''' </summary>
    Private Sub VerlaufOnlineStartButton_Click(sender As Object, e As EventArgs) Handles VerlaufOnlineStartButton.Click
        If MessgeraetName = My.Resources.DEMO Or MainFrm.Protocol.IsOpen Then

            VerlaufOnlineStartButton.Enabled = False
            VerlaufOnlineStopButton.Enabled = True
            TypComboBox.Enabled = False
            DemodatenTimer.Enabled = True
            MainFrm.MainTabControl.SelectedIndex = 4
            MessungLäuft = True

        Else
            MessageBox.Show(My.Resources.NoConnectionToDevice, My.Resources.NoConnection, MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
        End If


    End Sub
    ''' <summary>
    ''' Public and also called after each point. The timer is stopped before EndeMessung resets
    ''' NeueMessung, so a later tick cannot open a second Messungen row.
    ''' </summary>
    Public Sub VerlaufOnlineStopButton_Click(sender As Object, e As EventArgs) Handles VerlaufOnlineStopButton.Click
        DemodatenTimer.Enabled = False
        CloseDurchMessungBeendenButton = True
        EndeMessung()
        VerlaufOnlineStartButton.Enabled = True
        VerlaufOnlineStopButton.Enabled = False
        TypComboBox.Enabled = True
        MessungLäuft = False
    End Sub
    ''' <summary>
    ''' Each tick requests a reading; the Messungen row is created only on the first tick of a
    ''' measurement.
    ''' </summary>
    Private Sub DemodatenTimer_Tick(sender As Object, e As EventArgs) Handles DemodatenTimer.Tick
        AddVerlaufsDaten()
        MainFrm.RefreshEinheit1()

    End Sub
    ''' <summary>
    ''' Validates the form and commits the pending edit of the form's own Messungen binding source,
    ''' not MainFrm's.
    ''' </summary>
    Private Sub MessungenBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.MessungenBindingSource.EndEdit()

    End Sub
    ''' <summary>
    ''' Builds the status text from the grid row count and the time since dtMessungStart. The
    ''' elapsed time is added to DateTime.MinValue and formatted "H:mm:ss": 1 h 2 min 3 s gives
    ''' "1:02:03". Whole days fall away, so 25 hours shows "1:00:00". The continuous text is used
    ''' only when the selected item equals the continuous resource text.
    ''' </summary>
    Private Sub StatuszeileAnzeigen()
        Dim ts As TimeSpan = Now.Subtract(dtMessungStart)
        Dim dt As DateTime = DateTime.MinValue.Add(ts)
        Dim VerlaufAktivText As String = My.Resources.ContinuousMeasurementActive
        Dim StartzeitText As String = " " & My.Resources.MeasurementsStarttime & " "
        Dim DauerText As String = ", " & My.Resources.MeasurementLength & " "
        Dim MesspunkteText As String = My.Resources.MeasurementPoints
        Dim PunktAktivText As String = My.Resources.PointMeasurementActive

        If TypComboBox.SelectedItem = My.Resources.ContinousMeasurement Then
            MainFrm.ToolStripStatusLabel1.Text = VerlaufAktivText & MainFrm.MessdatenDataGridView.RowCount.ToString & StartzeitText &
             dtMessungStart.ToString & DauerText & dt.ToString("H:mm:ss")
        Else
            MainFrm.ToolStripStatusLabel1.Text = PunktAktivText & MainFrm.MessdatenDataGridView.RowCount.ToString & MesspunkteText
        End If

    End Sub
    ''' <summary>
    ''' Imports one file as a single measurement in two passes. The first pass counts the data lines
    ''' and takes the start and end times from the first and last of them. Then one Messungen row is
    ''' written for the whole file. The second pass turns each data line into one Messdaten row. The
    ''' final message reports the count from the first pass.
    ''' </summary>
    Private Sub CSVDatenImportieren(ByVal aFilename As String)

        If System.IO.File.Exists(aFilename) = False Then
            MessageBox.Show(My.Resources.SelectedFileNoAccess, My.Resources.FileNotFound, MessageBoxButtons.OK,
                            MessageBoxIcon.Information)
        Else

            Dim Zeilenanzahl As Integer = 0

            Dim Zeichenkette As String = ""
            Dim CsvFelder() As String 'Array der Felder der Zeichenkette
            Dim MDBS As BindingSource 'Daten in Tabelle Messdaten --> alle Zeilen
            Dim MBS As BindingSource 'Daten in Messungen eine Zeile --> Messungsbeginn und Ende etc.
            Dim i As Integer

            Dim ErsteZeile As String = ""
            Dim LetzteZeile As String = ""
            Dim MessungstartDatum As String = ""
            Dim MessungstartUhrzeit As String = ""
            Dim MessungsendeDatum As String = ""
            Dim MessungsendeUhrzeit As String = ""
            Dim DatumUhrzeit As String = ""
            Dim Uhrzeit As String = ""

            Dim CurrentDatumUhrzeit As DateTime
            Dim MessungStartDateAndTime As DateTime
            Dim MessungEndeDateAndTime As DateTime

            ' sr is reused for the import, so a demo file still open is closed first.
            CSVCloseDemoFile()
            Try
                sr = My.Computer.FileSystem.OpenTextFileReader(aFilename, System.Text.Encoding.Default)
                'die ersten beiden Zeilen enthalten Metainformationen zur Messung
                sr.ReadLine()
                sr.ReadLine()

                'ab der 3 . Zeile stehen die Messdaten - werden hier in einer Referenzdatei für die Laufzeiten inkl. Ende- und Startdatum aufbereitet

                If sr.Peek > -1 Then
                    ErsteZeile = sr.ReadLine
                    LetzteZeile = ErsteZeile
                    Zeilenanzahl = Zeilenanzahl + 1
                End If

                While sr.Peek > -1
                    LetzteZeile = sr.ReadLine
                    Zeilenanzahl = Zeilenanzahl + 1

                End While

                ' Column 0 holds the date and column 1 the time, in "dd.MM.yyyy" and "HH:mm:ss"
                ' form.
                CsvFelder = ErsteZeile.Split(",")
                If CsvFelder.Count > 0 Then MessungstartDatum = CsvFelder(0)
                If CsvFelder.Count > 1 Then MessungstartUhrzeit = CsvFelder(1)

                CsvFelder = LetzteZeile.Split(",")
                If CsvFelder.Count > 0 Then MessungsendeDatum = CsvFelder(0)
                If CsvFelder.Count > 1 Then MessungsendeUhrzeit = CsvFelder(1)


                ' ParseExact with Nothing uses the current culture. The ":" in the format stands
                ' for that culture's time separator, while "." must appear literally.
                MessungStartDateAndTime = DateTime.ParseExact(MessungstartDatum & " " & MessungstartUhrzeit,
                                                           "dd.MM.yyyy HH:mm:ss", Nothing)
                MessungEndeDateAndTime = DateTime.ParseExact(MessungsendeDatum & " " & MessungsendeUhrzeit,
                                                       "dd.MM.yyyy HH:mm:ss", Nothing)

            Catch ex As Exception
                Zeilenanzahl = 0 'Falls Exception bei Import  vorhanden dann wird der ImportProgressBar auf null gesetzt
                ' A fixed fallback timestamp is used for both start and end whenever the first
                ' pass fails anywhere.
                MessungStartDateAndTime = DateTime.ParseExact("01.01.1980 12:00:00", "dd.MM.yyyy HH:mm:ss", Nothing)
                MessungEndeDateAndTime = DateTime.ParseExact("01.01.1980 12:00:00", "dd.MM.yyyy HH:mm:ss", Nothing)
            End Try

            ' The first reader is closed before the second pass reopens the file. That reopen lies
            ' outside any Try, so an exception there goes to the caller.
            If Not sr Is Nothing Then
                sr.Close()
            End If

            'Hier wird nun der Import mit der ProgressBar Fortschrittsanzeige zeilenweise aufbereitet und durchgeführt
            'da die Zeilenanzahl verschieden sein kann für eine korrekte Fortschrittsanzeige mit den ProzentSignaturen...

            FortschrittFrm.ProgressBar.Minimum = 0
            ' After a failed first pass the maximum is 0, and the loop below raises it whenever
            ' the line counter passes it at a multiple of 10.
            FortschrittFrm.ProgressBar.Maximum = Zeilenanzahl
            FortschrittFrm.ProgressBar.Value = 0
            FortschrittFrm.Show()

            MBS = MainFrm.MessungenBindingSource

            'Messungstabelle aufbereiten, Anfangswerte schreiben und Ende etc,...
            MBS.AddNew()

            ' The start and end times come from the first pass; the type comes from the combo box,
            ' which SelectFileButton_Click set to continuous.
            MBS.Current("StartMessung") = MessungStartDateAndTime
            MBS.Current("EndeMessung") = MessungEndeDateAndTime
            MBS.Current("KUNDENID") = MainFrm.KundenBindingSource.Current("KUNDENID")
            MBS.Current("Bemerkung") = BemerkungTextBox.Text
            MBS.Current("Techniker") = Techniker
            MBS.Current("Messgerät") = MessgeraetName
            MBS.Current("TypMessung") = TypComboBox.Text

            MBS.EndEdit()


            'in die Messdatentabelle sollen jetzt alle Werte aus der CSV-Datei rein
            MDBS = MainFrm.MessdatenBindingSource

            sr = My.Computer.FileSystem.OpenTextFileReader(aFilename, System.Text.Encoding.Default)

            'die ersten beiden Zeilen enthalten Metainformationen zur Messung
            sr.ReadLine()
            sr.ReadLine()

            'ab der 3 . Zeile stehen die Messdaten --- jetzt wirklich zeilenweise durchgehen und importieren
            i = 0
            While sr.Peek > -1
                MDBS.AddNew()

                MDBS.Current("KUNDENID") = MainFrm.KundenBindingSource.Current("KUNDENID")
                ' MESSORTID is read from the Messungen row just added above, so each data row
                ' carries whatever value that new row holds.
                MDBS.Current("MESSORTID") = MainFrm.MessungenBindingSource.Current("MESSORTID")

                Zeichenkette = sr.ReadLine
                i = i + 1
                ' Label and bar are refreshed every tenth line, with an explicit Update, because
                ' the loop does not pump messages.
                If (i Mod 10 = 0) Then
                    If i > FortschrittFrm.ProgressBar.Maximum Then
                        FortschrittFrm.ProgressBar.Maximum = i
                    End If
                    FortschrittFrm.ProgressBar.Value = i
                    FortschrittFrm.Label.Text = i.ToString & My.Resources.FromString & Zeilenanzahl.ToString & My.Resources.DatarowsFound
                    FortschrittFrm.Label.Update()
                End If

                If i < FortschrittFrm.ProgressBar.Maximum Then
                    FortschrittFrm.ProgressBar.Value = i
                End If

                CsvFelder = Zeichenkette.Split(",")
                ' A line with fewer than five fields, such as an empty trailing line (Split gives
                ' one field), discards its pending row and ends the import, so lines after it are
                ' not imported.
                If CsvFelder.Length < 5 Then
                    MDBS.CancelEdit()
                    Exit While
                End If

                If CsvFelder.Count > 0 Then DatumUhrzeit = CsvFelder(0)
                If CsvFelder.Count > 1 Then Uhrzeit = CsvFelder(1)

                Try
                    ' A timestamp that cannot be parsed gets the fallback value, but the row is
                    ' still imported.
                    CurrentDatumUhrzeit = DateTime.ParseExact((DatumUhrzeit & " " & Uhrzeit),
                        "dd.MM.yyyy HH:mm:ss", Nothing)
                Catch ex As Exception
                    CurrentDatumUhrzeit = DateTime.ParseExact("01.01.1980 12:00:00", "dd.MM.yyyy HH:mm:ss", Nothing)
                End Try

                MDBS.Current("DatumUhrzeit") = CurrentDatumUhrzeit

                ' Besides filling the columns, this relabels the unit headers for every imported
                ' row.
                FelderInDatensatz(CsvFelder)

                MDBS.EndEdit()
            End While


            ' Closes the import reader and resets sr, so the next demo read reopens the demo file.
            CSVCloseDemoFile()
            FortschrittFrm.Hide()

            ' The number shown is the line count from the first pass, not the number of rows
            ' actually written.
            MessageBox.Show(My.Resources.ThereWere & Zeilenanzahl.ToString & " " & My.Resources.DatarowsImported & ".", My.Resources.ImportFinished, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    ''' <summary>
    ''' Looks up the customer number. On a match it moves MainFrm's customer position there, so
    ''' later reads of Current("KUNDENID") return that customer. With no match the position stays
    ''' unchanged.
    ''' </summary>
    Private Function KundeVorhanden(ByVal sKundennummer As String) As Boolean
        Dim n As Integer = MainFrm.KundenBindingSource.Find("Kundennummer", sKundennummer)

        If n > -1 Then
            MainFrm.KundenBindingSource.Position = n
            MainFrm.KundenDataGridView.Update()
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Selects the customer the same way. It then reads an empty site grid as "this customer has no
    ''' site", so the result depends on the grid showing the selected customer's sites.
    ''' </summary>
    Private Function MessortVorhandenBeiKunde(ByVal sKundennummer As String) As Boolean
        Dim n As Integer = MainFrm.KundenBindingSource.Find("Kundennummer", sKundennummer)

        If n > -1 Then
            MainFrm.KundenBindingSource.Position = n
            MainFrm.MessorteDataGridView.Update()
            If MainFrm.MessorteDataGridView.RowCount = 0 Then Return False 'kein Messort mit dieser KundenID vorhanden
            Return True
        Else
            Return False 'kein Kunde mit dieser Kundennummer vorhanden
        End If
    End Function
    ''' <summary>
    ''' Imports a file in which every line is an independent point measurement. Column 38 holds the
    ''' customer number, 37 the site name and 36 a comment. Each line selects or creates the
    ''' customer and the site, then writes a Messungen row whose start and end are the line's
    ''' timestamp, plus one Messdaten row. The file is read from its first line, without skipping
    ''' header lines, and a missing file does nothing.
    ''' </summary>
    Public Sub CSVDatenImportierenmitKundenZuordnung(ByVal sFilename As String)
        Dim Zeichenkette As String = ""
        Dim CsvFelder() As String 'Array der Felder der Zeichenkette
        Dim i As Integer
        Dim FileInfo As System.IO.FileInfo
        Dim Kundennummer As String
        Dim Uhrzeit As String = ""
        Dim Zeile As String
        Dim MessungsdatumUhrzeit
        Dim MesssortGefunden As Boolean
        Dim datensaetze As Integer


        If System.IO.File.Exists(sFilename) = False Then
        Else
            datensaetze = 0
            CSVCloseDemoFile()
            sr = My.Computer.FileSystem.OpenTextFileReader(sFilename, System.Text.Encoding.Default)

            FileInfo = My.Computer.FileSystem.GetFileInfo(sFilename)

            FortschrittFrm.Show(Me)
            FortschrittFrm.ProgressBar.Minimum = 0
            ' Progress is measured in characters: each line adds its length without the line
            ' break. For example, a 98-character line in a 10,000-character file advances the
            ' label by 0.98 %.
            FortschrittFrm.ProgressBar.Maximum = FileInfo.Length
            FortschrittFrm.ProgressBar.Value = 0
            FortschrittFrm.Button.Enabled = True
            FortschrittFrm.Button.Visible = True
            FortschrittFrm.Button.Text = My.Resources.Cancel
            FortschrittFrm.ButtonClicked = False
            FortschrittFrm.Label.Text = My.Resources.Fileimport & ": " & sFilename & vbNewLine & My.Resources.Progress & ": " & (FortschrittFrm.ProgressBar.Value / FileInfo.Length * 100).ToString("F") & "%"


            ' The loop also stops once FortschrittFrm.ButtonClicked becomes True.
            ' Application.DoEvents below lets that click be processed between lines.
            While sr.Peek > -1 And Not FortschrittFrm.ButtonClicked 'CSV File abarbeiten, jede Zeile!
                Zeile = sr.ReadLine
                FortschrittFrm.ProgressBar.Value = FortschrittFrm.ProgressBar.Value + Zeile.Length
                FortschrittFrm.Label.Text = My.Resources.Fileimport & ": " & sFilename & vbNewLine & My.Resources.Progress & ": " & (FortschrittFrm.ProgressBar.Value / FileInfo.Length * 100).ToString("F") & "%"
                Application.DoEvents()
                CsvFelder = Zeile.Split(",")
                Kundennummer = ""
                ' Lines with 38 fields or fewer give an empty customer number, which is then
                ' searched for and, if absent, created like any other.
                If CsvFelder.Count > 38 Then Kundennummer = Trim(CsvFelder(38)) ' hier liegt die Kundennummer drin


                If KundeVorhanden(Kundennummer) Then

                    ' A customer without any site first gets a standard site named after field 37,
                    ' with trailing spaces removed.
                    If Not MessortVorhandenBeiKunde(Kundennummer) Then
                        MessageBox.Show(My.Resources.NoMeasuringPlaceForCustomer & Kundennummer & vbLf & My.Resources.StandardMeasurementsiteCreated, My.Resources.Information, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        MainFrm.StandardMessortAnlegen(CsvFelder(37).TrimEnd(" "), "")
                    End If

                    MesssortGefunden = False
                    ' Sets the site binding-source position to the grid row index, which assumes
                    ' both list the sites in the same order. If several rows match, the last one
                    ' stays selected.
                    For i = 0 To MainFrm.MessorteDataGridView.Rows.Count - 1 Step 1 'alle Messsorte durchlaufen und passenden Messsort finden, anmelden,Messungen starten
                        If MainFrm.MessorteDataGridView.Rows(i).Cells(0).Value.ToString = CsvFelder(37).TrimEnd(" ") Then
                            MainFrm.MessorteBindingSource.Position = i
                            MainFrm.MessungenDataGridView.Update()
                            MesssortGefunden = True
                        End If
                    Next

                    If Not MesssortGefunden Then MainFrm.StandardMessortAnlegen(CsvFelder(37).TrimEnd(" "), "")

                    CsvFelder = Zeile.Split(",")

                    If CsvFelder.Count > 0 Then Zeichenkette = CsvFelder(0)
                    If CsvFelder.Count > 1 Then Uhrzeit = CsvFelder(1)

                    ' A non-empty date field must parse strictly. If it does not, for example
                    ' because the month is 00, the empty Catch below skips the whole line and
                    ' creates no rows. The Else branch handles an empty date field.
                    If Not Zeichenkette = "" Then
                        MessungsdatumUhrzeit = Nothing
                        Try
                            ' One timestamp serves as both start and end, because each line is a
                            ' single point.
                            MessungsdatumUhrzeit = DateTime.ParseExact((Zeichenkette & " " & Uhrzeit), "dd.MM.yyyy HH:mm:ss", Nothing)

                            With MainFrm.MessungenBindingSource
                                .AddNew()

                                .Current("StartMessung") = MessungsdatumUhrzeit
                                .Current("KUNDENID") = MainFrm.KundenBindingSource.Current("KUNDENID")
                                ' The comment loses every space, not only the outer ones: "Kessel
                                ' 1" is stored as "Kessel1".
                                .Current("Bemerkung") = CsvFelder(36).Replace(" ", "")
                                .Current("Techniker") = Techniker
                                .Current("Messgerät") = MessgeraetName
                                .Current("TypMessung") = My.Resources.PointMeasurement
                                .Current("EndeMessung") = MessungsdatumUhrzeit

                                .EndEdit()
                            End With
                            datensaetze += 1

                            'Messdaten eintragen
                            With MainFrm.MessdatenBindingSource
                                .AddNew()

                                .Current("KUNDENID") = MainFrm.KundenBindingSource.Current("KUNDENID")
                                ' MESSORTID comes from the Messungen row just committed.
                                .Current("MESSORTID") = MainFrm.MessungenBindingSource.Current("MESSORTID")

                                If CsvFelder.Count > 0 Then Zeichenkette = CsvFelder(0)
                                If CsvFelder.Count > 1 Then Uhrzeit = CsvFelder(1)

                                MessungsdatumUhrzeit = DateTime.ParseExact((Zeichenkette & " " & Uhrzeit), "dd.MM.yyyy HH:mm:ss", Nothing)

                                .Current("DatumUhrzeit") = MessungsdatumUhrzeit

                                FelderInDatensatz(CsvFelder)

                                .EndEdit()
                            End With

                        Catch ex As Exception 'Falls das Datum nicht erkannt wird, z.B. wegen Leerzeichen
                        End Try
                    Else
                        Try
                            ' An empty or zeroed date or time is replaced by the current one.
                            If Zeichenkette = "00.00.0000" Or Zeichenkette = "" Then
                                Zeichenkette = DateTime.Now.ToString("dd.MM.yyyy")
                            End If
                            If Uhrzeit = "00:00:00" Or Uhrzeit = "" Then
                                Uhrzeit = DateTime.Now.ToString("HH:mm:ss")
                            End If
                            ' For example, an empty date with a valid time becomes today's date at
                            ' that time.
                            Dim MessungDatum As DateTime = DateTime.ParseExact((Zeichenkette & " " & Uhrzeit), "dd.MM.yyyy HH:mm:ss", Nothing)

                            With MainFrm.MessungenBindingSource
                                .AddNew()

                                .Current("StartMessung") = MessungDatum
                                .Current("KUNDENID") = MainFrm.KundenBindingSource.Current("KUNDENID")
                                .Current("Bemerkung") = CsvFelder(36).Replace(" ", "")
                                .Current("Techniker") = Techniker
                                .Current("Messgerät") = MessgeraetName
                                .Current("TypMessung") = My.Resources.PointMeasurement
                                .Current("EndeMessung") = MessungDatum

                                .EndEdit()
                            End With
                            datensaetze += 1

                            With MainFrm.MessdatenBindingSource
                                .AddNew()

                                .Current("KUNDENID") = MainFrm.KundenBindingSource.Current("KUNDENID")
                                .Current("MESSORTID") = MainFrm.MessungenBindingSource.Current("MESSORTID")

                                .Current("DatumUhrzeit") = MessungDatum

                                FelderInDatensatz(CsvFelder)

                                .EndEdit()
                            End With
                        Catch ex As Exception 'Falls das Datum nicht erkannt wird, z.B. wegen Leerzeichen
                        End Try
                    End If

                Else ' Kunde mit Kundennummer und Messort noch nicht angelegt!

                    ' Unknown number: a new customer is appended that carries only the number, and
                    ' a standard site for field 37 is created before any measurement row.
                    MainFrm.KundenBindingSource.MoveLast() 'Kunde mit Liegenschaft anlegen

                    MainFrm.KundenBindingSource.AddNew()
                    MainFrm.KundenBindingSource.Current("Kundennummer") = Kundennummer
                    MainFrm.KundenBindingSource.EndEdit()

                    CsvFelder = Zeile.Split(",")
                    MainFrm.StandardMessortAnlegen(CsvFelder(37).TrimEnd(" "), "")

                    If CsvFelder.Count > 0 Then Zeichenkette = CsvFelder(0)
                    If CsvFelder.Count > 1 Then Uhrzeit = CsvFelder(1)

                    ' A zeroed, empty or unreadable date or time still creates the customer and
                    ' site, but no measurement.
                    Dim MessungDatum As DateTime
                    ' TryParseExact avoids an exception here. If it fails, or if a field is empty
                    ' or zeroed, nothing beyond the customer and the site is written for this
                    ' line.
                    If Not (Zeichenkette = "00.00.0000" OrElse Zeichenkette = "" OrElse Uhrzeit = "00:00:00" OrElse Uhrzeit = "") AndAlso DateTime.TryParseExact((Zeichenkette & " " & Uhrzeit), "dd.MM.yyyy HH:mm:ss", Nothing, DateTimeStyles.None, MessungDatum) Then

                        With MainFrm.MessungenBindingSource
                            .AddNew()

                            .Current("StartMessung") = MessungDatum
                            .Current("KUNDENID") = MainFrm.KundenBindingSource.Current("KUNDENID")
                            .Current("Bemerkung") = CsvFelder(36).Replace(" ", "")
                            .Current("Techniker") = Techniker
                            .Current("Messgerät") = MessgeraetName
                            .Current("TypMessung") = My.Resources.PointMeasurement
                            .Current("EndeMessung") = MessungDatum

                            .EndEdit()
                        End With
                        datensaetze += 1

                        With MainFrm.MessdatenBindingSource
                            .AddNew()

                            .Current("KUNDENID") = MainFrm.KundenBindingSource.Current("KUNDENID")
                            .Current("MESSORTID") = MainFrm.MessungenBindingSource.Current("MESSORTID")

                            If CsvFelder.Count > 0 Then Zeichenkette = CsvFelder(0)
                            If CsvFelder.Count > 1 Then Uhrzeit = CsvFelder(1)
                            If Zeichenkette = "00.00.0000" Or Zeichenkette = "" Then
                                Zeichenkette = DateTime.Now.ToShortDateString
                            End If
                            If Uhrzeit = "00:00:00" Or Uhrzeit = "" Then
                                Uhrzeit = DateTime.Now.ToLongTimeString
                            End If
                            ' The same two fields are read again, so this gives the same timestamp
                            ' as the test above.
                            MessungDatum = DateTime.ParseExact((Zeichenkette & " " & Uhrzeit), "dd.MM.yyyy HH:mm:ss", Nothing)

                            .Current("DatumUhrzeit") = MessungDatum

                            FelderInDatensatz(CsvFelder)

                            .EndEdit()

                        End With
                    End If

                End If
            End While
            ' Closes the progress window and the reader. A message appears only if at least one
            ' Messungen row was created.
            FortschrittFrm.Close()

            CSVCloseDemoFile()

            If datensaetze > 0 Then MessageBox.Show(My.Resources.ThereWere & datensaetze.ToString & My.Resources.PointmeasurementReadAndAccounted, My.Resources.ImportSuccessful, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub
    ''' <summary>
    ''' Any edit of the interval re-enables OK so the new value can be applied.
    ''' </summary>
    Private Sub IntervallMaskedTextBox_TextChanged(sender As Object, e As EventArgs) Handles IntervallMaskedTextBox.TextChanged
        OkButton.Enabled = True
    End Sub
    ''' <summary>
    ''' Converts the seconds text with the current culture to milliseconds, so "2,5" under a comma
    ''' culture becomes 2500. Text that cannot be converted, or a result the timer rejects such as
    ''' 0, lands in the Catch, which writes the current interval back into the box.
    ''' </summary>
    Private Sub OkButton_Click(sender As Object, e As EventArgs) Handles OkButton.Click
        OkButton.Enabled = False


        Try
            DemodatenTimer.Interval = CType(IntervallMaskedTextBox.Text, Double) * 1000
        Catch ex As Exception
            IntervallMaskedTextBox.Text = DemodatenTimer.Interval / 1000
        End Try
    End Sub

End Class
