' Event handlers and helpers for the main form's customer, Messorte, Messungen and Messdaten
' views. They delete rows in cascade, keep the second address block in step with the first through
' the Wieeigentümer check box, and refresh three info labels whenever a binding source's current
' row moves. They also schedule database backups, search customers, move customer data to and from
' a drive whose root holds the J2KDVTXT file, and build chart series from the Messdaten grid.
' My.Settings.CSVIOFolder is written by the export and import paths and read by MMCKarteOK.
' dtLetzteSicherung is set by DatenbankSichern and read by AutomatischeDBSicherung.
Imports System.IO.Ports
Imports System.Threading
Imports System.Resources
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Management

Imports System.IO

Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing is deleted unless the user confirms. Button2 (Cancel) is the default, so pressing
    ''' Enter in the dialog keeps the data.
    ''' </summary>
    Private Sub MessorteBindingNavigatorOwnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MessorteBindingNavigatorMessorteDelete.Click
        Dim mb As DialogResult = MessageBox.Show(My.Resources.DeleteMarkedRows, My.Resources.DeletionQuestion, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
        Dim dr As DataGridViewRow
        Dim anlage As Integer
        If mb = DialogResult.OK Then
            For Each dr In MessorteDataGridView.SelectedRows
                ' This cell's value is compared late-bound with the MESSORTID of both the
                ' Messungen rows and the Messorte rows below.
                anlage = dr.Cells("DataGridViewTextBoxColumn23").Value  'Anlagennummer
                For Each drmessungen As DataRowView In MessungenBindingSource
                    If drmessungen.Row("MESSORTID") = anlage Then

                        'Datensätze löschen
                        For Each drmessdaten As DataRowView In MessdatenBindingSource
                            ' Messdaten rows go before their parent Messungen row, because an
                            ' ADO.NET row that is already deleted no longer lets its current
                            ' values be read, so MESSUNGID could not be compared afterwards.
                            If drmessungen.Row("MESSUNGID") = drmessdaten.Row("MESSUNGID") Then
                                drmessdaten.Delete()
                            End If
                        Next

                        drmessungen.Delete()
                    End If
                Next
                ' The Messorte rows are removed only after all their Messungen children, for the
                ' same reason: MESSORTID must still be readable.
                For Each drmessort As DataRowView In MessorteBindingSource
                    If drmessort.Row("MESSORTID") = anlage Then
                        drmessort.Delete()
                    End If
                Next
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same confirmation and child-before-parent order as the Messorte delete. Here the MESSUNGID
    ''' is read from cell index 7 of each selected Messungen row.
    ''' </summary>
    Private Sub MessungenBindingNavigatorOwnDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MessungenBindingNavigatorDeleteItem.Click
        Dim mb As DialogResult = MessageBox.Show(My.Resources.DeleteMarkedRows, My.Resources.DeletionQuestion, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)

        If mb = System.Windows.Forms.DialogResult.OK Then

            For Each dr As DataGridViewRow In MessungenDataGridView.SelectedRows

                For Each drmessdaten As DataRowView In MessdatenBindingSource
                    If drmessdaten.Row("MESSUNGID") = dr.Cells(7).Value Then
                        drmessdaten.Delete()
                        ' DoEvents lets the form process pending messages between single
                        ' deletions, so the UI stays responsive during long cascades.
                        Application.DoEvents()

                    End If
                Next
                For Each drmessungen As DataRowView In MessungenBindingSource
                    If drmessungen.Row("MESSUNGID") = dr.Cells(7).Value Then
                        drmessungen.Delete()
                    End If
                Next
            Next
        End If

    End Sub

    Private Sub DatenbankToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatenbankToolStripMenuItem.Click
        EinstellungenDBFrm.ShowDialog()
    End Sub

    Private Sub InformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformationToolStripMenuItem.Click
        InfoFrm.ShowDialog()
    End Sub

    Private Sub MessgerätToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MessgerätToolStripMenuItem.Click
        ' RefreshEinheit1 runs only after ShowDialog returns, that is, once the modal device
        ' dialog has been closed.
        MessgeraetFrm.ShowDialog()
        RefreshEinheit1()
    End Sub

    Private Sub EigeneDatenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EigeneDatenToolStripMenuItem.Click
        EigeneDatenFrm.ShowDialog()
    End Sub

    ''' <summary>
    ''' When checked, the eight fields of the first address block are copied into the "1" boxes and
    ''' those boxes are locked. When unchecked, the boxes are only re-enabled and keep the copied
    ''' values as an editable start.
    ''' </summary>
    Private Sub PrüfeWieEigentümer()
        'Prüfen, ob Eigentümer und Wieeigentümer gleich sind, wenn neuer Kunde markiert wird und erneutes Setzen ob Wieeigentümer aktiv

        If WieeigentümerCheckBox.CheckState = CheckState.Indeterminate Then
            ' Setting Checked to False raises CheckStateChanged again, so this method re-enters
            ' through the handler with a plain Unchecked state before the code below runs.
            WieeigentümerCheckBox.Checked = False
        End If

        If WieeigentümerCheckBox.Checked = True Then
            StrasseTextBox1.Text = StrasseTextBox.Text
            StrasseTextBox1.Enabled = False
            PLZTextBox1.Text = PLZTextBox.Text
            PLZTextBox1.Enabled = False
            OrtTextBox1.Text = OrtTextBox.Text
            OrtTextBox1.Enabled = False
            AnsprechpartnerTextBox1.Text = AnsprechpartnerTextBox.Text
            AnsprechpartnerTextBox1.Enabled = False
            TelefonTextBox1.Text = TelefonTextBox.Text
            TelefonTextBox1.Enabled = False
            TelefaxTextBox1.Text = TelefaxTextBox.Text
            TelefaxTextBox1.Enabled = False
            EmailTextBox1.Text = EmailTextBox.Text
            EmailTextBox1.Enabled = False
            MobiltelefonTextBox1.Text = MobiltelefonTextBox.Text
            MobiltelefonTextBox1.Enabled = False

        Else
            StrasseTextBox1.Enabled = True
            PLZTextBox1.Enabled = True
            OrtTextBox1.Enabled = True
            AnsprechpartnerTextBox1.Enabled = True
            TelefonTextBox1.Enabled = True
            TelefaxTextBox1.Enabled = True
            EmailTextBox1.Enabled = True
            MobiltelefonTextBox1.Enabled = True
        End If

    End Sub

    Private Sub WieeigentümerCheckBox_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WieeigentümerCheckBox.CheckStateChanged
        PrüfeWieEigentümer()
    End Sub

    ''' <summary>
    ''' Order per row change: sync the address block first, then the labels, then the input enabling
    ''' for Messorte.
    ''' </summary>
    Private Sub MessorteBindingSource_CurrentItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MessorteBindingSource.CurrentItemChanged
        PrüfeWieEigentümer()  'Kann nur hier greifen, sonst Zugriffsfehler auf grafische Oberfläche

        UpdateInfofelder()

        PrüfeEingabefreigabeMessorte()

    End Sub

    ''' <summary>
    ''' The chart gets focus on every tick. The worker starts only when IsOpen is set and ReadData
    ''' is idle; RunWorkerAsync on a busy BackgroundWorker would throw.
    ''' </summary>
    Private Sub SekundenTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles SekundenTimer.Tick
        MeasurementsChart.Focus()

        If IsOpen And Not ReadData.IsBusy Then
            ' The timer is stopped before the read starts, so no further ticks arrive while the
            ' worker runs.
            SekundenTimer.Stop()

            ReadData.RunWorkerAsync()
        End If

    End Sub

    ''' <summary>
    ''' A customer change refreshes the labels before the customer input enabling is re-evaluated.
    ''' </summary>
    Private Sub KundenBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles KundenBindingSource.CurrentChanged
        UpdateInfofelder()

        PrüfeEingabefreigabeKunden()

    End Sub

    'Sicherung der Datenbank
    Private Sub DatenbankSichern()
        ' The timestamp is taken only after Sichern has returned.
        EinstellungenDBFrm.Sichern()

        dtLetzteSicherung = Now

        ' The pattern gives 14 digits: day, month, four-digit year, 24-hour hour, minute, second.
        ' Any reader of LastBackup must parse it with the same pattern.
        Dim str As String = dtLetzteSicherung.ToString("ddMMyyyyHHmmss")
        My.Settings.LastBackup = str
        My.Settings.Save()


    End Sub
    ''' <summary>
    ''' Backs up once the whole days since the last backup reach the interval chosen by
    ''' AutoBackupIndex. TimeSpan.Days truncates, so with index 1, 6 days 23 hours gives 6 and no
    ''' backup, while one hour later gives 7 and triggers it.
    ''' </summary>
    Private Sub AutomatischeDBSicherung()
        'automatische Datenbanksicherung vornehmen

        Dim days As Integer
        Dim StdDays As Integer
        Dim iChoose As Integer

        'iChoose 0 = täglich, 1 = wöchentlich, 2 = monatlich, 3 = wenn ich will...

        days = (Now() - dtLetzteSicherung).Days
        iChoose = My.Settings.AutoBackupIndex

        If iChoose = 0 Then StdDays = 1
        If iChoose = 1 Then StdDays = 7
        If iChoose = 2 Then StdDays = 30
        If iChoose = 3 Then StdDays = 99999

        ' An index outside 0 to 3 leaves StdDays at 0, so any non-negative day count backs up on
        ' every call. Index 3 needs 99999 days.
        If days >= StdDays Then DatenbankSichern()

    End Sub

    ''' <summary>
    ''' Both checks must pass before NeueMessungFrm opens modally with this form as owner.
    ''' </summary>
    Private Sub NeueMessungButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeueMessungButton.Click
        'Prüfen, ob Kunde da ist
        If KundenDataGridView.RowCount = 0 Then
            MessageBox.Show(My.Resources.AddCustomerFirst, My.Resources.NoCustomerAvailable, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Exit Sub

        End If

        'Prüfen, ob Messort da ist
        If PrüfeAufMessort() = False Then
            Exit Sub
        End If


        NeueMessungFrm.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Returns True when Messorte rows exist. If the list is empty and the user answers Yes, a
    ''' default Messort is created first and True is returned; answering No returns False.
    ''' </summary>
    Private Function PrüfeAufMessort() As Boolean
        'wenn kein Messort vorhanden, dann erzeugen?

        PrüfeAufMessort = True

        If MessorteDataGridView.RowCount = 0 Then
            PrüfeAufMessort = False

            Dim mb As DialogResult = MessageBox.Show(My.Resources.NoMeasuringPlaceForCustomer, My.Resources.NoMeasuringPlace, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

            If mb = Windows.Forms.DialogResult.Yes Then
                StandardMessortAnlegen()
                PrüfeAufMessort = True
            End If

        End If
    End Function

    ''' <summary>
    ''' The labels are refreshed only while the Messungen grid has a current row.
    ''' </summary>
    Private Sub MessungenBindingSource_CurrentItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MessungenBindingSource.CurrentItemChanged
        If MessungenDataGridView.CurrentRow Is Nothing Then
        Else
            UpdateInfofelder()

        End If
    End Sub

    ''' <summary>
    ''' Builds the three label texts from the current rows. For customer Name "A", Kundennummer
    ''' "17", Messortname "Hall", Anlagennummer "K1" and TypMessung "X", the labels read "A (17)",
    ''' "A (17) ; K1" and "A (17) ; K1 (X)".
    ''' </summary>
    Private Sub UpdateInfofelder()

        Dim MsgOrt As String = ""
        Dim KdNr As String = ""
        Dim MsgNeueadr As String = ""
        Dim MsgAdresse As String = ""
        Dim MsgInfoString As String = ""
        Dim Typmessung As String = ""  'Variable Typ der Messung
        Dim MsgTyp As String = ""

        ' Any exception while reading the current rows is swallowed. The labels then show whatever
        ' strings had been filled before it.
        Try
            If Not KundenBindingSource Is Nothing Then
                Thread.Sleep(1)
                If Not KundenDataGridView.CurrentRow Is Nothing Then
                    KdNr = KundenBindingSource.Current("Name") + " (" + KundenBindingSource.Current("Kundennummer") + ")"

                    If Not MessorteDataGridView.CurrentRow Is Nothing Then
                        MsgNeueadr = MessorteBindingSource.Current("Messortname")
                        MsgOrt = MessorteBindingSource.Current("Anlagennummer")

                        If Not MessungenDataGridView.CurrentRow Is Nothing Then
                            If MessungenDataGridView.RowCount > 0 Then
                                If Not MessungenBindingSource.Current("TypMessung") Is Nothing Then
                                    Typmessung = MessungenBindingSource.Current("TypMessung")
                                End If
                            End If
                        End If
                    End If

                End If
            End If

        Catch ex As Exception
            Thread.Sleep(1)

        End Try


        If Trim(KdNr) <> "" Then MsgAdresse = KdNr
        MessorteInfoLabel.Text = MsgAdresse

        'Infofeld füllen, je nachdem ob Messort oder Messungen markiert sind
        If Trim(MsgNeueadr) <> "" Then MsgInfoString = MsgAdresse
        If Trim(MsgOrt) <> "" Then MsgInfoString &= " ; " & MsgOrt
        MessungenInfoLabel.Text = MsgInfoString


        'Messdateninfo setzen - am besten mit Messtyp aus Messung gleich
        If Trim(Typmessung) <> "" Then MsgTyp = MsgInfoString & " (" & Typmessung & ")"

        MessdatenInfoLabel.Text = MsgTyp

    End Sub

    ''' <summary>
    ''' An empty DataError handler suppresses the dialog DataGridView shows by default for
    ''' formatting and parsing errors in the customer grid.
    ''' </summary>
    Private Sub KundenDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles KundenDataGridView.DataError
        ' Keine Fehlermeldung  
    End Sub

    ''' <summary>
    ''' Adds a Messort and fills its address and contact fields from the current customer row, which
    ''' must exist. Wieeigentümer is set True, so PrüfeWieEigentümer mirrors and locks the second
    ''' address block for it.
    ''' </summary>
    Public Sub StandardMessortAnlegen(Optional ByVal Anlage As String = "", Optional ByVal Messung As String = "")
        'Diese Routine fügt nach Aufruf einen Messort unter dem aktuellen Kunden hinzu
        MessorteBindingSource.AddNew()
        If Anlage = "" Then
            MessorteBindingSource.Current("Anlagennummer") = "" 'Benutzer muss hinterher eintragen
        Else
            MessorteBindingSource.Current("Anlagennummer") = Anlage
        End If

        If Messung = "" Then
            MessorteBindingSource.Current("Messortname") = "" 'Benutzer muss hinterher eintragen
        Else
            MessorteBindingSource.Current("Messortname") = Messung
        End If

        MessorteBindingSource.Current("Strasse") = KundenBindingSource.Current("Strasse")
        MessorteBindingSource.Current("PLZ") = KundenBindingSource.Current("PLZ")
        MessorteBindingSource.Current("Ort") = KundenBindingSource.Current("Ort")
        MessorteBindingSource.Current("Ansprechpartner") = KundenBindingSource.Current("Ansprechpartner")
        MessorteBindingSource.Current("Telefon") = KundenBindingSource.Current("Telefon")
        MessorteBindingSource.Current("Telefax") = KundenBindingSource.Current("Telefax")
        MessorteBindingSource.Current("Mobiltelefon") = KundenBindingSource.Current("Mobiltelefon")
        MessorteBindingSource.Current("Wieeigentümer") = True

        ' EndEdit commits the new row to the underlying list, so it is kept when the current
        ' position moves.
        MessorteBindingSource.EndEdit()

        MessorteDataGridView.Update()


    End Sub

    ''' <summary>
    ''' Case-insensitive substring search over every cell, row by row. It moves to the first row
    ''' with a match. An empty search text matches the first non-null cell, because IndexOf of ""
    ''' returns 0.
    ''' </summary>
    Private Sub VolltextsucheKunden()

        Dim Zelle As DataGridViewCell
        Dim Text As String
        Dim Suchtext As String = Me.KundenSucheToolStripTextBox.Text.ToUpper

        Text = ""

        For Zeile As Integer = 0 To KundenDataGridView.Rows.Count - 1
            For aZelle As Integer = 0 To KundenDataGridView.Rows.Item(Zeile).Cells.Count - 1
                Zelle = KundenDataGridView.Rows.Item(Zeile).Cells(aZelle)
                If Zelle.Value IsNot Nothing AndAlso Zelle.Value IsNot DBNull.Value Then
                    Text = CStr(Zelle.Value).ToUpper
                    If Text.IndexOf(Suchtext) > -1 Then
                        ' The grid row index is used directly as the binding source position.
                        KundenBindingSource.Position = Zeile
                        Exit Sub
                    End If
                End If

            Next
        Next

    End Sub

    ''' <summary>
    ''' Each keystroke jumps to a row whose Kundennummer equals the text exactly. If there is no
    ''' match, the position stays where it was.
    ''' </summary>
    Private Sub KundenSucheToolStripTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KundenSucheToolStripTextBox.TextChanged
        'Sofortsuche
        Dim searchtext As String
        searchtext = KundenSucheToolStripTextBox.Text
        ' Leaving the box empties it; the customer found stays current.
        If searchtext = "" Then Exit Sub

        Try
            ' Any exception raised by Find is ignored, leaving the current customer unchanged.
            Dim gefunden As Integer = KundenBindingSource.Find("Kundennummer", searchtext)
            If gefunden >= 0 Then KundenBindingSource.Position = gefunden
        Catch ex As Exception

        End Try

    End Sub


    Private Sub KundenSucheToolStripTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles KundenSucheToolStripTextBox.KeyDown
        ' Enter switches to the substring search over all columns, unlike the exact Kundennummer
        ' match done while typing.
        If e.KeyCode = Keys.Enter Then
            VolltextsucheKunden()
        End If
    End Sub

    Private Sub KundenSucheToolStripTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KundenSucheToolStripTextBox.Leave
        KundenSucheToolStripTextBox.Text = ""
    End Sub

    ''' <summary>
    ''' Needs a selected customer. It looks for the first drive holding J2KDVTXT at its root; if
    ''' none is found, or the recorded drive is not formatted as the FAT resource string, the user
    ''' picks a save path. The transfer runs only after a second format check succeeds.
    ''' </summary>
    Private Sub KundenPerCSV(Optional ByVal VorbelegteMessungen As Integer = 0)

        If KundenDataGridView.SelectedRows.Count = 0 Then
            MessageBox.Show(My.Resources.NoCustomerSelected, My.Resources.Information, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        'Permanenten Pfad für CSV-Datei setzen (als Setting im Programm)

        Dim mp As String = ""

        Dim drive As DriveInfo
        For Each drive In DriveInfo.GetDrives()
            ' drive.Name is a root such as "E:\", so this yields a file path directly in the drive
            ' root.
            mp = drive.Name & My.Resources.J2KDVTXT
            If IO.File.Exists(mp) Then
                My.Settings.CSVIOFolder = drive.Name
                Exit For
            End If
        Next

        If My.Settings.CSVIOFolder = "" Or MMCKarteOK() = False Then
            'Dateinamen für Exportdatei bestimmen 
            Dim saveFileDialog1 As New SaveFileDialog()

            saveFileDialog1.InitialDirectory = ImportMessungPath
            saveFileDialog1.FileName = My.Resources.J2KDVTXT

            With saveFileDialog1
                .Filter = My.Resources.CSVFilter  'Filter für CSV-Dateien
                .AddExtension = True
                .Title = My.Resources.OpenMeasurementFile
            End With

            If saveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ImportMessungPath = saveFileDialog1.FileName
                ' The first three characters become the folder, such as "E:\" from "E:\data.txt".
                ' This matches the RootDirectory strings that MMCKarteOK compares against.
                ' Cancelling the dialog keeps the previous folder.
                My.Settings.CSVIOFolder = saveFileDialog1.FileName.Substring(0, 3)
            End If

        End If

        If MMCKarteOK() = True Then
            KundenZumGerätFrm.Übertragen(VorbelegteMessungen)
        Else
            MessageBox.Show(My.Resources.FatFilesystemRequest, My.Resources.FilesystemIncompatible, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If


    End Sub

    Private Sub ÜbertragenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÜbertragenToolStripMenuItem.Click
        Dim Anzahl As String
        ' Cancel returns an empty string and text that is not a number fails TryParse; both leave
        ' aN at 0. "5" passes 5 on.
        Anzahl = InputBox(My.Resources.CreateEmptyMeasurements, My.Resources.EmptyMeasurements, My.Resources.EmptyMeasurementCount)
        Dim aN As Integer = 0
        Integer.TryParse(Anzahl, aN)
        KundenPerCSV(aN)
    End Sub

    Private Sub ExportKundenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportKundenToolStripMenuItem.Click
        Dim Anzahl As String
        Anzahl = InputBox(My.Resources.CreateEmptyMeasurements, My.Resources.EmptyMeasurements, My.Resources.EmptyMeasurementCount)

        ' Empty input is turned into "0" by implicit conversion. The TryParse result is ignored,
        ' and a failed parse sets aN to 0 anyway.
        If Anzahl = "" Then Anzahl = 0

        Dim aN As Integer = 0
        If Not Integer.TryParse(Anzahl, aN) Then
        End If

        KundenPerCSV(aN)

    End Sub

    ''' <summary>
    ''' Imports from the first drive whose root holds J2KDVTXT, records that drive as the CSV
    ''' folder, and returns.
    ''' </summary>
    Private Sub ImportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportToolStripMenuItem.Click

        Dim mp As String = ""

        Dim drive As DriveInfo
        For Each drive In DriveInfo.GetDrives()
            mp = drive.Name & My.Resources.J2KDVTXT
            If IO.File.Exists(mp) Then
                My.Settings.CSVIOFolder = drive.Name
                NeueMessungFrm.CSVDatenImportierenmitKundenZuordnung(mp)
                Exit Sub
            End If

        Next

        ' Reached only when no drive has the file. mp then holds the path built for the last drive
        ' enumerated, or "" when there are no drives.
        MessageBox.Show(My.Resources.NoAccessOnFile & mp, My.Resources.ErrorString, MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Sub

    ''' <summary>
    ''' Returns True only when CSVIOFolder equals a drive's root directory string, that drive is
    ''' ready, and its DriveFormat equals the FAT resource. A missing drive, a drive that is not
    ''' ready, or any other format all give False.
    ''' </summary>
    Function MMCKarteOK() As Boolean
        Dim iFS As String
        Dim sMMCPfad As String
        sMMCPfad = My.Settings.CSVIOFolder


        iFS = ""
        Dim drive As DriveInfo
        Dim drives = DriveInfo.GetDrives()
        For Each drive In drives
            If sMMCPfad = drive.RootDirectory.ToString() Then
                If drive.IsReady Then
                    iFS = drive.DriveFormat
                End If
            End If
        Next
        If iFS = My.Resources.FAT Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Only styles the series: a line of width 1, time on X, single on Y, and hidden from the
    ''' legend. It adds no points and returns False.
    ''' </summary>
    Private Function GenerateOnlineSeries(ByRef aSeries As Windows.Forms.DataVisualization.Charting.Series, ByVal acolor As System.Drawing.Color, ByVal ayAxisType As System.Windows.Forms.DataVisualization.Charting.AxisType, ByVal RowPosition As Integer) As Boolean

        aSeries.ChartType = DataVisualization.Charting.SeriesChartType.Line
        aSeries.BorderWidth = 1
        aSeries.XValueType = DataVisualization.Charting.ChartValueType.Time
        aSeries.YValueType = DataVisualization.Charting.ChartValueType.Single
        aSeries.IsVisibleInLegend = False

        Return False
    End Function

    ''' <summary>
    ''' Adds one point per Messdaten grid row, from the date cell and the column named DataName,
    ''' then styles the series as a line of width 2. Points are appended to any already in aSeries.
    ''' </summary>
    Private Function GenerateSeries(ByRef aSeries As Windows.Forms.DataVisualization.Charting.Series, ByVal acolor As System.Drawing.Color, ByVal ayAxisType As System.Windows.Forms.DataVisualization.Charting.AxisType, ByVal DataName As String) As Boolean
        ' Rows whose date or value cannot be parsed are skipped. Rows with DBNull are plotted as 0.
        On Error Resume Next

        Dim row As Integer
        Dim d As DateTime
        Dim sDT As String
        Dim sData As String
        Dim sngData As Single

        For row = 0 To MessdatenDataGridView.RowCount - 1
            sDT = CStr(MessdatenDataGridView.Rows(row).Cells("DatumUhrzeitDataGridViewTextboxColumn").Value)
            ' CStr wrote the date in the current culture, so it is read back in the same culture.
            If Not DateTime.TryParse(sDT, d) Then Continue For

            If Not IsDBNull(MessdatenDataGridView.Rows(row).Cells(DataName).Value) Then
                sData = CStr(MessdatenDataGridView.Rows(row).Cells(DataName).Value)
            Else
                sData = "0"
            End If

            ' The parse uses the current culture, matching CStr. Under a German culture, "3,5"
            ' becomes 3.5.
            If Not Single.TryParse(sData, sngData) Then Continue For

            aSeries.Points.AddXY(d, sngData)
        Next

        aSeries.ChartType = DataVisualization.Charting.SeriesChartType.Line
        aSeries.BorderWidth = 2
        aSeries.XValueType = DataVisualization.Charting.ChartValueType.Time
        aSeries.YValueType = DataVisualization.Charting.ChartValueType.Single

        Return True

    End Function

End Class
