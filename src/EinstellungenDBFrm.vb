' Provides a maintenance dialog for the SQL Server Compact database and for the DataSet held by
' MainFrm. The database commands (connect, free SQL, shrink, repair, compact, file copy) all use
' one SqlCeConnection field and report progress through Meldung into the message box. Engine
' operations close that connection first and reopen it only if it had been open. CSV export and
' import work on MainFrm's grids and binding sources, with the table, separator and mode taken
' from this form's combo boxes. Backup writes the DataSet as XML and restore reads such XML back,
' while the control values round-trip through My.Settings on Load and FormClosing.
Imports System.Data.SqlServerCe
Imports System.Windows.Forms.DataGridView
Public Class EinstellungenDBFrm

    ''' <summary>
    ''' OVERWRITE removes the rows shown in the target grid before adding the file's rows, while
    ''' APPEND only adds. ImportCSVButton_Click picks OVERWRITE for ModComboBox index 0.
    ''' </summary>
    Enum ImportModus As Byte
        OVERWRITE = 1
        APPEND = 2
    End Enum
    ''' <summary>
    ''' ExportCSVButton_Click maps SelComboBox index 0 to TABELLE and every other index to
    ''' SELEKTION. Both modes walk the rows of the grid, not of the DataTable.
    ''' </summary>
    Enum ExportModus As Byte
        SELEKTION = 1   ' exportiere nur angezeigte Datensätze
        TABELLE = 2
    End Enum

    Private Sub EinstellungenDBFrm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' FormClosing has already copied the control values into My.Settings by the time
        ' FormClosed fires, so disposing here loses nothing.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Shared by all maintenance commands. It starts with the configured connection string, which
    ''' DBCONNECT sets again.
    ''' </summary>
    Dim con As New SqlCeConnection(My.Settings.DAS5DatabaseConnectionString)

    ''' <summary>
    ''' Restores the controls from My.Settings and lists MainFrm's DataSet tables in DataSet order,
    ''' so a combo index matches the table index used by the CSV code.
    ''' </summary>
    Private Sub EinstellungenDBFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim I As Integer

        DatabaseTabControl.SelectedIndex = My.Settings.DatabaseTabControlIndex
        SQLTextBox.Text = My.Settings.SQLCommand
        BackupPathTextBox.Text = My.Settings.BackupPath

        TableComboBox.Items.Clear()
        For I = 0 To MainFrm.DAS5DatabaseDataSet.Tables.Count - 1
            TableComboBox.Items.Add(MainFrm.DAS5DatabaseDataSet.Tables(I).TableName)
        Next I
        ' Selecting the first table up front keeps SelectedIndex from staying -1 when the saved
        ' name is not found, because FormClosing and the CSV buttons index Items by SelectedIndex.
        If TableComboBox.Items.Count > 0 Then TableComboBox.SelectedIndex = 0
        ' IndexOf yields -1 for an empty or unknown saved name, which leaves the first table
        ' selected.
        I = TableComboBox.Items.IndexOf(My.Settings.CSVTablename)
        If I > -1 Then TableComboBox.SelectedIndex = I
        ' An empty setting selects the first separator. A saved value no longer in the list also
        ' selects the first separator.
        If My.Settings.CSVSeparator = "" Then
            ExportSeparatorComboBox.SelectedIndex = 0
        Else
            ExportSeparatorComboBox.SelectedIndex = ExportSeparatorComboBox.Items.IndexOf(My.Settings.CSVSeparator)
            If ExportSeparatorComboBox.SelectedIndex = -1 Then ExportSeparatorComboBox.SelectedIndex = 0
        End If
        ' The saved indexes are applied unchecked; a value below -1 or at least the item count
        ' makes the setter throw.
        SelComboBox.SelectedIndex = My.Settings.CSVSelIndex
        ModComboBox.SelectedIndex = My.Settings.CSVModIndex
        BackupComboBox.SelectedIndex = My.Settings.AutoBackupIndex

        SetTooltips()
    End Sub

    ''' <summary>
    ''' Attaches the localized resource texts as tooltips to the backup controls.
    ''' </summary>
    Private Sub SetTooltips()
        ToolTip.SetToolTip(BackupButton, My.Resources.TTSaveDatabase)
        ToolTip.SetToolTip(RestoreButton, My.Resources.TTRestoreDatabase)
        ToolTip.SetToolTip(DurchsuchenButton, My.Resources.TTChooseSavePath)
        ToolTip.SetToolTip(BackupPathTextBox, My.Resources.TTSavepath)
        ToolTip.SetToolTip(BackupComboBox, My.Resources.TTBackupInterval)
    End Sub
    ''' <summary>
    ''' Saves the control values so the next Load restores them.
    ''' </summary>
    Private Sub EinstellungenDBFrm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.DatabaseTabControlIndex = DatabaseTabControl.SelectedIndex
        My.Settings.SQLCommand = SQLTextBox.Text
        My.Settings.BackupPath = BackupPathTextBox.Text
        My.Settings.CSVSelIndex = SelComboBox.SelectedIndex
        My.Settings.CSVModIndex = ModComboBox.SelectedIndex
        My.Settings.AutoBackupIndex = BackupComboBox.SelectedIndex
        ' Needs a selected item in both combos; Load guarantees this for the separator, and for
        ' the table whenever the DataSet has at least one table.
        My.Settings.CSVSeparator = ExportSeparatorComboBox.Items(ExportSeparatorComboBox.SelectedIndex)
        My.Settings.CSVTablename = TableComboBox.Items(TableComboBox.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Each message goes on a new line, so the first one follows an empty line when the box starts
    ''' empty. Moving the caret to the end and scrolling keeps the newest message in view.
    ''' </summary>
    Private Sub Meldung(ByVal s As String)
        MeldungTextBox.Text = MeldungTextBox.Text & vbCrLf & s
        MeldungTextBox.SelectionStart = Len(MeldungTextBox.Text)
        MeldungTextBox.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' The connection is closed first because its connection string can only be changed while it is
    ''' closed.
    ''' </summary>
    Private Sub DBCONNECT()
        If con.State = ConnectionState.Open Then con.Close()
        con.ConnectionString = My.Settings.DAS5DatabaseConnectionString
        Try
            con.Open()
        Catch ex As Exception
            Meldung("Fehler beim Öffnen der DB")
        End Try
        ' The state is reported even after a failed Open, so the error text is followed by the
        ' actual state.
        Meldung("CONNECT " & con.State.ToString)
        Meldung("Version " & con.ServerVersion.ToString)
        Meldung("Database name " & con.Database.ToString)
        Meldung("Datenquelle " & con.DataSource.ToString)
    End Sub

    ''' <summary>
    ''' Runs the text on the shared connection as it stands, so it needs a prior DBCONNECT. Any
    ''' failure, including a closed connection, is caught and only reported.
    ''' </summary>
    Private Sub DBSQLCOMMAND(ByVal strSQL As String)
        ' Ausführung eines SQL-Befehls
        Dim cmd As SqlCeCommand
        Dim iRowsAffected As Integer

        Try
            cmd = New SqlCeCommand(strSQL, con)
            ' For a DELETE the count is the number of rows removed, for example 0 on an already
            ' empty table.
            iRowsAffected = cmd.ExecuteNonQuery()
            Meldung("Rows affected by SQL Command " & iRowsAffected.ToString)
        Catch ex As Exception
            Meldung("Fehlermeldung: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' After closing, MainFrm's four tables are refilled from their table adapters so the grids
    ''' show changes made by direct SQL.
    ''' </summary>
    Private Sub DBDISCONNECT()
        ' Ausführung disconnect
        con.Close()
        Meldung("DISCONNECT " & con.State.ToString)

        ' DATAGRIDVIEWS UPDATEN
        MainFrm.MessdatenTableAdapter.Fill(MainFrm.DAS5DatabaseDataSet.Messdaten)
        MainFrm.MessungenTableAdapter.Fill(MainFrm.DAS5DatabaseDataSet.Messungen)
        MainFrm.MessorteTableAdapter.Fill(MainFrm.DAS5DatabaseDataSet.Messorte)
        MainFrm.KundenTableAdapter.Fill(MainFrm.DAS5DatabaseDataSet.Kunden)
    End Sub

    ''' <summary>
    ''' SqlCeEngine works on the database file itself, so the shared connection is closed first. Its
    ''' previous state is remembered and restored afterwards.
    ''' </summary>
    Private Sub DBShrink()
        ' Ausführung Shrink
        Dim engine As SqlCeEngine
        Dim bChange As ConnectionState

        bChange = con.State
        ' Comparing the state text with "Open" is the same test as comparing with
        ' ConnectionState.Open.
        If con.State.ToString = "Open" Then con.Close()
        engine = New SqlCeEngine(con.ConnectionString)
        Meldung("Start shrinking...")
        engine.Shrink()
        Meldung("Shrinking finished.")
        If bChange.ToString = "Open" Then con.Open()
    End Sub

    ''' <summary>
    ''' Returns True only when Verify failed and Repair ran. A database that verifies as valid
    ''' returns False, as it does after a successful check.
    ''' </summary>
    Private Function DBRepair() As Boolean
        ' Ausführung Repair
        Dim engine As SqlCeEngine
        Dim state As ConnectionState
        Dim bRepair As Boolean = False

        engine = New SqlCeEngine(con.ConnectionString)
        state = con.State

        If con.State.ToString = "Open" Then con.Close()
        Meldung("Starting verify...")
        If (Not engine.Verify) Then
            Meldung("Database is corrupted. Repairing...")
            'the database is corrupted 
            engine.Repair(Nothing, RepairOption.RecoverCorruptedRows)
            Meldung("Repairing finished")
            bRepair = True
        Else
            Meldung("Database status ok. Nothing to repair.")
            'the database is valid
        End If
        If state.ToString = "Open" Then con.Open()
        Return bRepair
    End Function

    Private Sub DBCompact()
        ' Ausführung Compact
        Dim engine As SqlCeEngine
        Dim bChange As ConnectionState

        bChange = con.State
        If con.State.ToString = "Open" Then con.Close()
        engine = New SqlCeEngine(con.ConnectionString)
        Meldung("Start compacting...")
        ' Nothing compacts the file in place instead of into a new file.
        engine.Compact(Nothing)
        Meldung("Compacting finished.")
        If bChange.ToString = "Open" Then con.Open()
    End Sub

    ''' <summary>
    ''' Copies the file named by the connection's Database property to sDateiname, overwriting any
    ''' existing file. Returns True only when the target exists afterwards; a missing source returns
    ''' False without a message. An exception from File.Copy leaves before the connection is
    ''' reopened.
    ''' </summary>
    Private Function DBBackup(ByVal sDateiname As String) As Boolean
        ' Ausführung Backup
        Dim state As ConnectionState
        Dim bBackup As Boolean = False

        state = con.State
        If con.State.ToString = "Open" Then con.Close()
        'check if teh file we are copying exists..
        If System.IO.File.Exists(con.Database.ToString) Then
            System.IO.File.Copy(con.Database.ToString, sDateiname, True)
            'check if the destination exists..
            If System.IO.File.Exists(sDateiname) Then
                Meldung("BACKUP to " & sDateiname)
                bBackup = True
            Else
                Meldung("BACKUP to " & sDateiname & " failed.")
            End If
        End If
        If state.ToString = "Open" Then con.Open()
        Return bBackup
    End Function
    ''' <summary>
    ''' Overwrites the database file with sDateiname while the connection is closed. A missing
    ''' source file returns False and writes no message.
    ''' </summary>
    Private Function DBRestore(ByVal sDateiname As String) As Boolean
        ' Ausführung Restore
        Dim state As ConnectionState
        Dim bRestore As Boolean = False

        state = con.State
        If con.State.ToString = "Open" Then con.Close()
        'check if teh file we are copying exists..
        If System.IO.File.Exists(sDateiname) Then
            System.IO.File.Copy(sDateiname, con.Database, True)
            'check if the destination exists..
            If System.IO.File.Exists(con.Database) Then
                Meldung("RESTORE to " & con.Database)
                bRestore = True
            End If
        End If
        If state.ToString = "Open" Then con.Open()
        Return bRestore
    End Function
    Private Sub DBConnectButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DBConnectButton.Click
        DBCONNECT()
    End Sub

    Private Sub DBDisconnectButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DBDisconnectButton.Click
        DBDISCONNECT()
    End Sub
    Private Sub DBSQLCommandButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DBSQLCommandButton.Click
        DBSQLCOMMAND(SQLTextBox.Text)
    End Sub

    Private Sub DeleteKundenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteKundenButton.Click
        DBSQLCOMMAND("DELETE FROM Kunden")
    End Sub

    Private Sub DeleteMessorteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteMessorteButton.Click
        DBSQLCOMMAND("DELETE FROM Messorte")
    End Sub

    Private Sub DeleteMessungenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteMessungenButton.Click
        DBSQLCOMMAND("DELETE FROM Messungen")
    End Sub

    Private Sub DeleteMessdatenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteMessdatenButton.Click
        DBSQLCOMMAND("DELETE FROM Messdaten")
    End Sub

    Private Sub CompactButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompactButton.Click
        DBCompact()
    End Sub

    Private Sub ShrinkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShrinkButton.Click
        DBShrink()
    End Sub

    ''' <summary>
    ''' DBRepair's result is discarded here; the outcome appears only through its Meldung messages.
    ''' </summary>
    Private Sub RepairButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepairButton.Click, RepairAndCompactButton.Click
        DBRepair()
    End Sub

    ''' <summary>
    ''' Maps the combo text to a character; the text "TAB" becomes a tab, and any other unknown text
    ''' falls back to a comma. A separator must be selected, because Items is indexed by
    ''' SelectedIndex.
    ''' </summary>
    Public Function GetCSVSeparator() As Char
        If ExportSeparatorComboBox.Items(ExportSeparatorComboBox.SelectedIndex) = "," Then Return ","c
        If ExportSeparatorComboBox.Items(ExportSeparatorComboBox.SelectedIndex) = ";" Then Return ";"c
        If ExportSeparatorComboBox.Items(ExportSeparatorComboBox.SelectedIndex) = "|" Then Return "|"c
        If ExportSeparatorComboBox.Items(ExportSeparatorComboBox.SelectedIndex) = "TAB" Then Return vbTab
        Return ","c
    End Function
    ''' <summary>
    ''' Writes one header line of visible column headers, then one line per grid row. Returns False
    ''' after showing a message box if anything throws.
    ''' </summary>
    Private Function CSVExport(ByVal Tablename As String, ByVal ExportFile As String, ByVal ExportMode As ExportModus) As Boolean
        Dim i As Integer
        Dim Exp As Boolean = True
        Dim SepChar As Char
        Dim DT As DataTable
        Dim DG As DataGridView
        Dim j As Integer
        Dim Titles() As String
        Dim Line As String

        SepChar = GetCSVSeparator()

        ' DataTable und Datagridview versorgen
        DT = MainFrm.DAS5DatabaseDataSet.Tables(0)
        DG = MainFrm.KundenDataGridView
        If Tablename = "Kunden" Then
            DT = MainFrm.DAS5DatabaseDataSet.Tables(0)
            DG = MainFrm.KundenDataGridView
        End If
        If Tablename = My.Resources.MeasurementSite Then
            DT = MainFrm.DAS5DatabaseDataSet.Tables(1)
            DG = MainFrm.MessorteDataGridView
        End If
        If Tablename = My.Resources.Measurements Then
            DT = MainFrm.DAS5DatabaseDataSet.Tables(2)
            DG = MainFrm.MessungenDataGridView
        End If
        If Tablename = "Messdaten" Then
            DT = MainFrm.DAS5DatabaseDataSet.Tables(3)
            DG = MainFrm.MessdatenDataGridView
        End If
        Try
            ' False truncates an existing file. Encoding.Default is the system's ANSI code page,
            ' which CSVImport also reads with.
            Using sw As New System.IO.StreamWriter(ExportFile, False, System.Text.Encoding.Default)
                'erste Zeile; Feldname
                Line = ""
                ' Each visible header is followed by the separator and the last one is cut off:
                ' headers A, B, C with ";" give "A;B;C;" and then "A;B;C".
                For i = 0 To DG.Columns.Count - 1
                    If DG.Columns(i).Visible Then Line = Line & DG.Columns(i).HeaderText & SepChar
                Next i
                If Line.EndsWith(SepChar) Then Line = Line.Remove(Line.Length - 1)
                sw.Write(Line)

                Titles = Line.Split(SepChar)
                sw.Write(sw.NewLine)
                Select Case ExportMode
                    Case ExportModus.SELEKTION
                        For i = 0 To DG.RowCount - 1
                            Line = ""
                            For j = 0 To DG.Columns.Count - 1
                                ' SELEKTION trims values and skips cells whose value is Nothing,
                                ' so later fields shift left: visible A, B, C with B empty yields
                                ' "a;c".
                                If DG.Rows(i).Cells(j).Value IsNot Nothing Then
                                    If DG.Columns(j).Visible Then Line = Line & Trim(DG.Rows(i).Cells(j).Value.ToString) & SepChar
                                End If
                            Next j
                            If Line.EndsWith(SepChar) Then Line = Line.Remove(Line.Length - 1)
                            sw.Write(Line)
                            sw.Write(sw.NewLine)
                        Next i
                    Case ExportModus.TABELLE
                        For Each d As DataGridViewRow In DG.Rows
                            Line = ""
                            For j = 0 To DG.Columns.Count - 1
                                If DG.Columns(j) IsNot Nothing Then
                                    ' TABELLE writes every visible cell untrimmed; a cell whose
                                    ' value is Nothing throws here, which ends the export through
                                    ' the Catch below.
                                    If DG.Columns(j).Visible Then Line = Line & d.Cells(j).Value.ToString & SepChar
                                End If
                            Next j
                            ' abschließende Separatoren abschneiden
                            If Line.EndsWith(SepChar) Then Line = Line.Remove(Line.Length - 1)
                            ' Zeile ausgeben
                            sw.Write(Line)
                            sw.Write(sw.NewLine)
                        Next d
                End Select
            End Using
        Catch ex As Exception
            ' The Using block has closed the file by now, and any lines already written stay in
            ' it.
            MsgBox("Error building datatable: " & ex.Message)
            Exp = False
        End Try
        Return Exp
    End Function
    ''' <summary>
    ''' Loads CSV lines into MainFrm's DataSet through the table's BindingSource. It writes nothing
    ''' to the database file itself. Returns False after a message box on any exception, and the
    ''' rows committed before the failing line remain.
    ''' </summary>
    Private Function CSVImport(ByVal Tablename As String, ByVal ImportFile As String, ByVal ImportMode As ImportModus) As Boolean
        Dim Imp As Boolean = True
        Dim SepChar As Char
        Dim DT As DataTable
        Dim DBS As BindingSource
        Dim DG As DataGridView
        Dim Line As String
        Dim Vals() As String
        Dim i As Integer
        Dim Col As DataGridViewColumn
        Dim sr As System.IO.StreamReader = Nothing

        SepChar = GetCSVSeparator()

        ' Datatable, bindingsource und Datagridview versorgen
        DT = MainFrm.DAS5DatabaseDataSet.Tables(0)
        DG = MainFrm.KundenDataGridView
        DBS = MainFrm.KundenBindingSource
        If Tablename = "Kunden" Then
            DT = MainFrm.DAS5DatabaseDataSet.Tables(0)
            DG = MainFrm.KundenDataGridView
            DBS = MainFrm.KundenBindingSource
        End If
        If Tablename = My.Resources.MeasurementSite Then
            DT = MainFrm.DAS5DatabaseDataSet.Tables(1)
            DG = MainFrm.MessorteDataGridView
            DBS = MainFrm.MessorteBindingSource
        End If
        If Tablename = My.Resources.Measurements Then
            DT = MainFrm.DAS5DatabaseDataSet.Tables(2)
            DG = MainFrm.MessungenDataGridView
            DBS = MainFrm.MessungenBindingSource
        End If
        If Tablename = "Messdaten" Then
            DT = MainFrm.DAS5DatabaseDataSet.Tables(3)
            DG = MainFrm.MessdatenDataGridView
            DBS = MainFrm.MessdatenBindingSource
        End If

        Try
            sr = New System.IO.StreamReader(ImportFile, System.Text.Encoding.Default)
            ' DataGridView will not remove its uncommitted new row, so that last grid row is
            ' deselected first where the grid shows one (these grids don't). Only rows present in
            ' the grid are removed.
            If ImportMode = ImportModus.OVERWRITE Then
                ' A row left pending by AddNew ("Neuer Kunde") goes with the others; Mono's list
                ' would drop it with the first row removed and then fail to find it.
                DBS.CancelEdit()
                DG.SelectAll()
                If DG.AllowUserToAddRows Then DG.Rows(DG.Rows.Count - 1).Selected = False
                ' Mono's grid takes a removed row off its display only, not out of its list.
                For Each d As Object In DG.SelectedRows.Cast(Of DataGridViewRow)().Select(Function(r) r.DataBoundItem).ToList()
                    DBS.Remove(d)
                Next
            End If
            ' The first line is taken as the header and then discarded. On an empty file ReadLine
            ' returns Nothing and this throws; under OVERWRITE the rows are already gone by then.
            Vals = sr.ReadLine.Split(SepChar)
            While sr.Peek <> -1
                Line = sr.ReadLine
                Vals = Line.Split(SepChar)
                ' AddNew makes the new row Current, so the assignments below fill that row.
                DBS.AddNew()
                ' Fields are matched by position to the visible grid columns, as the export writes
                ' visible columns only. Extra fields are ignored, and missing trailing fields
                ' leave the column default.
                Dim k As Integer = 0
                For i = 0 To DG.Columns.Count - 1
                    Col = DG.Columns(i)
                    If Col.Visible Then
                        If k <= Vals.Count - 1 Then
                            ' The grid header text is used as the column name, so headers must
                            ' equal the DataTable's column names. A text that can't convert to the
                            ' column type throws.
                            DBS.Current(Col.HeaderText) = Vals(k)
                        End If
                        k += 1
                    End If
                Next
                ' Commits each row before the next line is read, so a later failure keeps the rows
                ' already added.
                DBS.EndEdit()
            End While
        Catch ex As Exception
            MsgBox("Error building datatable: " & ex.Message)
            Imp = False
        Finally
            ' Closes the reader on success and on failure.
            If sr IsNot Nothing Then sr.Close()
        End Try
        Return Imp
    End Function

    ''' <summary>
    ''' Stores the chosen folder in the settings at once, not only on FormClosing.
    ''' </summary>
    Private Sub DurchsuchenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DurchsuchenButton.Click
        If FolderBrowserDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            BackupPathTextBox.Text = FolderBrowserDialog.SelectedPath
            My.Settings.BackupPath = BackupPathTextBox.Text
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' Backs up by copying the database file: connects, copies, records the time in
    ''' dtLetzteSicherung, then disconnects, which also refills MainFrm's grids.
    ''' </summary>
    Sub Sichern_old()
        Dim sDateiname As String

        ' Backup durchführen
        BackupPathTextBox.Text = My.Settings.BackupPath
        ' The file name is the backup folder, a timestamp and ".bak". If the folder path ends with
        ' a backslash, a second one is added.
        sDateiname = BackupPathTextBox.Text & "\" & Format(Date.Now, "yyyyddMMhhmm") & ".bak"
        DBCONNECT()
        If DBBackup(sDateiname) Then
            MessageBox.Show(My.Resources.DatabaseSavedTo & vbCr & sDateiname & vbCr & "durchgeführt.", My.Resources.SaveDatabase, MessageBoxButtons.OK, MessageBoxIcon.Information)
            dtLetzteSicherung = Now
        Else
            MessageBox.Show(My.Resources.DatabaseCouldntBeSaved & vbCr & sDateiname, My.Resources.SaveDatabase, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        DBDISCONNECT()
    End Sub
    ''' <summary>
    ''' Writes the DataSet's data as XML to a timestamped file in the backup folder. Any exception
    ''' is swallowed and reported only through the error box.
    ''' </summary>
    Sub Sichern()
        Dim sDateiname As String
        Dim SuccessBackup As Boolean

        ' Backup durchführen
        BackupPathTextBox.Text = My.Settings.BackupPath
        sDateiname = BackupPathTextBox.Text & "\" & Format(Date.Now, "yyyyddMMhhmm") & ".bak"

        SuccessBackup = False
        Try
            ' CreateText truncates an existing file, so a second backup whose timestamp formats
            ' the same replaces the first.
            Using file As System.IO.StreamWriter = System.IO.File.CreateText(sDateiname)
                ' GetXml holds the data without its schema. Wiederherstellen reads into a clone
                ' that carries the schema, so data alone is enough.
                file.Write(MainFrm.DAS5DatabaseDataSet.GetXml)
                file.Flush()
            End Using
            SuccessBackup = True
        Catch ex As Exception

        End Try
        If SuccessBackup Then
            MessageBox.Show(My.Resources.DatabaseSavedTo & vbCr & sDateiname, My.Resources.SaveDatabase, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' dtLetzteSicherung is set only after a successful write.
            dtLetzteSicherung = Now
        Else
            MessageBox.Show(My.Resources.DatabaseCouldntBeSaved & vbCr & sDateiname, My.Resources.SaveDatabase, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub BackupButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupButton.Click
        Sichern()
    End Sub

    Private Sub RestoreButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreButton.Click
        Wiederherstellen()
    End Sub
    ''' <summary>
    ''' Replaces the DataSet's contents with a backup chosen in RestoreSourceFrm. Nothing is written
    ''' to the database file.
    ''' </summary>
    Private Sub Wiederherstellen()
        Dim bSuc As Boolean = False

        If DialogResult.OK = RestoreSourceFrm.ShowDialog Then
            Try
                ' The file is read into a copy first. The DataSet is cleared and refilled only
                ' after ReadXml succeeds.
                Dim tmp As DataSet = MainFrm.DAS5DatabaseDataSet.Clone()
                ' DTD processing is prohibited and no resolver is set, so the reader fetches no
                ' external entities or documents.
                Using reader As System.Xml.XmlReader = System.Xml.XmlReader.Create(RestoreSourceFrm.filename, New System.Xml.XmlReaderSettings With {.DtdProcessing = System.Xml.DtdProcessing.Prohibit, .XmlResolver = Nothing})
                    tmp.ReadXml(reader)
                End Using
                ' Clear and Merge keep the same DataSet and DataTable instances, so MainFrm's
                ' binding sources and grids stay bound.
                MainFrm.DAS5DatabaseDataSet.Clear()
                MainFrm.DAS5DatabaseDataSet.Merge(tmp)
                bSuc = True
            Catch ex As Exception

            End Try
            If bSuc Then
                MessageBox.Show(My.Resources.DatabaseRestoredFrom & vbCr & DateOfFile2Text(RestoreSourceFrm.filename), My.Resources.RestoreDatabase, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show(My.Resources.DatabaseCouldntBeRestoredFrom & vbCr & DateOfFile2Text(RestoreSourceFrm.filename), My.Resources.RestoreDatabase, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Both engine steps close and reopen the connection that DBCONNECT opened. The closing
    ''' DBDISCONNECT refills the grids, and the message is shown whatever the steps reported.
    ''' </summary>
    Private Sub RepairAndCompactButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' die Datenbank reparieren und komprimieren
        DBCONNECT()
        DBRepair()
        DBCompact()
        DBDISCONNECT()
        MessageBox.Show("Die Datenbank wurde komprimiert und repariert.", "Komprimierung und Reparatur", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ExportCSVButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportCSVButton.Click
        ' SEPARATOR ,;\TAB|
        ' Exportmodus TABLE / SELECTION
        ' Dateiname festlegen
        Dim ExportModus As ExportModus

        ' Only the file name part of the last CSV path is kept, so the dialog proposes the name in
        ' whatever folder it opens.
        If My.Settings.CSVFile <> "" Then SaveFileDialog.FileName = System.IO.Path.GetFileName(My.Settings.CSVFile)
        With SaveFileDialog
            .Filter = My.Resources.CSVFilter
            .AddExtension = True
            .Title = "Exportdatei speichern"
        End With
        If SaveFileDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            My.Settings.CSVFile = System.IO.Path.GetFileName(SaveFileDialog.FileName)
            My.Settings.Save()

            If SelComboBox.SelectedIndex = 0 Then
                ExportModus = ExportModus.TABELLE
            Else
                ExportModus = ExportModus.SELEKTION
            End If
            ' Failures are reported by CSVExport's own message box, so only success is announced
            ' here.
            If CSVExport(TableComboBox.Items(TableComboBox.SelectedIndex), SaveFileDialog.FileName, ExportModus) Then
                MessageBox.Show("Der Datenexport wurde in die Datei" & vbCr & SaveFileDialog.FileName & vbCr & _
                                "durchgeführt.", "Datenexport", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Index 0 of ModComboBox means overwrite and first needs an OK in the confirmation box. On
    ''' Cancel, ImportResult stays False and no message appears.
    ''' </summary>
    Private Sub ImportCSVButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportCSVButton.Click
        Dim ImportResult As Boolean = False
        Dim ImportModus As ImportModus

        If My.Settings.CSVFile <> "" Then OpenFileDialog.FileName = System.IO.Path.GetFileName(My.Settings.CSVFile)
        With OpenFileDialog
            .Filter = My.Resources.CSVFilter
            .AddExtension = True
            .Title = "Importdatei öffnen"
        End With
        If OpenFileDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            My.Settings.CSVFile = System.IO.Path.GetFileName(OpenFileDialog.FileName)
            My.Settings.Save()

            'Datenbank aus der Datei laden
            If ModComboBox.SelectedIndex = 0 Then
                If MessageBox.Show("Achtung: Sie löschen alle Datensätze der Tabelle inklusive der entsprechenden Verweise." & vbCr & _
                          "Wollen Sie wirklich fortfahren ?", "Sicherheitsabfrage", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.OK Then
                    ImportModus = ImportModus.OVERWRITE
                    ImportResult = CSVImport(TableComboBox.Items(TableComboBox.SelectedIndex), OpenFileDialog.FileName, ImportModus)
                End If
            Else
                ImportModus = ImportModus.APPEND
                ImportResult = CSVImport(TableComboBox.Items(TableComboBox.SelectedIndex), OpenFileDialog.FileName, ImportModus)
            End If
            If ImportResult Then
                MessageBox.Show("Der Datenimport wurde aus der Datei" & vbCr & OpenFileDialog.FileName & vbCr & _
                          "durchgeführt.", My.Resources.Fileimport, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lists each column's name and the full name of its .NET type, separated by a tab.
    ''' </summary>
    Private Sub ShowTableStructure(ByVal aTable As DataTable)
        Dim iCol As Integer
        Dim ColName As String
        Dim ColType As String

        Meldung("Structure : " & aTable.TableName)
        For iCol = 0 To aTable.Columns.Count - 1
            ColName = aTable.Columns(iCol).ColumnName
            ColType = aTable.Columns(iCol).DataType.ToString
            Meldung(ColName & vbTab & ColType)
        Next
    End Sub
    ''' <summary>
    ''' Assumes the DataSet has at least four tables, reading them by index 0 to 3. Each empty
    ''' Meldung adds a blank line between the tables.
    ''' </summary>
    Private Sub ExportDBStruct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportDBStruct.Click
        ShowTableStructure(MainFrm.DAS5DatabaseDataSet.Tables(0))
        Meldung("")
        ShowTableStructure(MainFrm.DAS5DatabaseDataSet.Tables(1))
        Meldung("")
        ShowTableStructure(MainFrm.DAS5DatabaseDataSet.Tables(2))
        Meldung("")
        ShowTableStructure(MainFrm.DAS5DatabaseDataSet.Tables(3))
        Meldung("")
    End Sub
End Class
