' Builds and tears down the main window's state around the customer, site, measurement and
' measurement-data grids. On load it links the four binding sources into a parent/child chain,
' makes sure the grids can map their columns, fills the dataset, and then restores the saved tab,
' grid and record positions from My.Settings. On closing it stops the device reader, commits
' pending edits, saves the database and writes the same settings back. Helpers cover column
' formats, hiding ID columns, enabling input only when records exist, and deleting a customer
' together with its sites, measurements and measurement data.
Imports System.IO.Ports
Imports System.Data.Sql
Imports Microsoft.Reporting.WinForms
Imports System.Net.Sockets

Imports System.Management
Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The order matters: the binding chain and grid handles come before LoadDatabase, and record
    ''' positions are restored only after the data is loaded and the grids are styled.
    ''' </summary>
    Private Sub MainFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        chkNetworkConnection.Visible = True
        txtIpAddress.Visible = True

        ' Mono's Binding doesn't turn the Boolean column into a CheckState by itself.
        AddHandler WieeigentümerCheckBox.DataBindings("CheckState").Format, Sub(s, ev) ev.Value = If(TypeOf ev.Value Is Boolean, If(ev.Value, CheckState.Checked, CheckState.Unchecked), CheckState.Indeterminate)
        ' Format turns a Boolean into Checked or Unchecked and anything else, such as a DBNull on
        ' a new row, into Indeterminate. Parse writes True only for Checked, so Indeterminate is
        ' stored as False.
        AddHandler WieeigentümerCheckBox.DataBindings("CheckState").Parse, Sub(s, ev) ev.Value = (ev.Value = CheckState.Checked)
        ' Mono's BindingSource can't keep the designer's master/detail chain (BindingSourceChain.vb).
        MoveToAddedRows(KundenBindingSource)
        ' The links run from the data rows up to the customers, one named relation for each
        ' parent/child pair.
        FollowParent(MessdatenBindingSource, MessungenBindingSource, DAS5DatabaseDataSet.Relations("Messungen_Messdaten"))
        FollowParent(MessungenBindingSource, MessorteBindingSource, DAS5DatabaseDataSet.Relations("Messorte_Messungen"))
        FollowParent(MessorteBindingSource, KundenBindingSource, DAS5DatabaseDataSet.Relations("Kunden_Messorte"))
        ' Called with the whole form.
        PullOnChange(Me)
        ' Mono's DataGridView maps its columns to a re-pointed list only once it has a window: the grids
        ' on tab pages not shown yet get theirs now (the card import and the CSV export read their cells).
        For Each grid As DataGridView In {MessorteDataGridView, MessungenDataGridView, MessdatenDataGridView}
            ' Reading Handle forces WinForms to create the grid's window. The value itself is
            ' discarded.
            Dim window As IntPtr = grid.Handle
        Next
        KeepGridRowsToList(Me)
        ' The chain above is laid while the tables are empty: the grids' handlers read cells of rows they can't map yet.
        LoadDatabase("")

        ' Settings collections can come back as Nothing, for example on a first run. Each one is
        ' replaced by an empty collection so later code can add to it without a null check.
        If My.Settings.DiagramCheckSettings Is Nothing Then
            My.Settings.DiagramCheckSettings = New System.Collections.Specialized.StringCollection
        End If
        If My.Settings.ChartValueSettings Is Nothing Then
            My.Settings.ChartValueSettings = New System.Collections.Specialized.StringCollection
        End If
        If My.Settings.BigDisplaySettings Is Nothing Then
            My.Settings.BigDisplaySettings = New System.Collections.Specialized.StringCollection
        End If
        'COM-Schnittstellen bestimmen
        ports = IO.Ports.SerialPort.GetPortNames()

        'Kundennummern der autocomplete-Combobox zuweisen
        Dim autoKundennummerList As New AutoCompleteStringCollection()
        Dim row As DataRow
        ' Reads the Kundennummer column of the dataset's first table. LoadDatabase has already
        ' run, so the list holds the customer numbers that were just loaded. Customers added later
        ' are not included.
        For Each row In Me.DAS5DatabaseDataSet.Tables(0).Rows
            autoKundennummerList.Add(row("Kundennummer").ToString())
        Next
        KundenSucheToolStripTextBox.AutoCompleteCustomSource = autoKundennummerList
        ' Mono lays a ToolStripTextBox out as wide as its text, so the empty search box would not show.
        KundenSucheToolStripTextBox.TextBox.MinimumSize = New Size(150, 0)


        ' These indices come straight from the saved settings and are not checked against the
        ' current number of tab pages.
        MainTabControl.SelectedIndex = My.Settings.MainTabControlIndex
        KundenTabControl.SelectedIndex = My.Settings.KundenTabControlIndex
        MessorteTabControl.SelectedIndex = My.Settings.MessorteTabControlIndex
        MessungenTabControl.SelectedIndex = My.Settings.MessungenTabControlIndex
        MessdatenTabControl.SelectedIndex = My.Settings.MessdatenTabControlIndex
        ' This tab control's index is not saved on closing, so it always opens on its first page.
        MessorteEinzelnTabControl.SelectedIndex = 0

        ' If no backup folder is set, the user's Personal (Documents) folder is used and saved at
        ' once.
        If My.Settings.BackupPath.Trim() = "" Then
            My.Settings.BackupPath = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
            My.Settings.Save()
        End If

        LoadDatumLetzteDBSicherung()
        LoadGridSettings()
        LoadGlobalVars()

        FormatiereTabsheets()
        PrüfeEingabefreigabeKunden()
        SchalteIDColumns()
        CreateMessdatenTableStyles()

        ' Positions are set parent first, in the same order as the chain above, so each child
        ' position applies to the rows its parent has selected. Messdaten has no saved position.
        KundenBindingSource.Position = My.Settings.KundenPosition
        MessorteBindingSource.Position = My.Settings.MessortePosition
        MessungenBindingSource.Position = My.Settings.MessungenPosition
        MessdatenInfoLabel.Text = ""
        MessungenInfoLabel.Text = ""
        MessorteInfoLabel.Text = ""
        ToolStripStatusLabel1.Text = ""

        'Domain zeit list firstitem
        domainTimeList.SelectedIndex = 0

        SetTooltips()

        'disable sorting 19.3.2015
        For Each dgcTmp As DataGridViewColumn In MessdatenDataGridView.Columns
            ' Makes every Messdaten column unsortable, including any column that
            ' CreateMessdatenTableStyles gave no format.
            dgcTmp.SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        txtIpAddress.Text = My.Settings.IPAddress
        chkNetworkConnection.Checked = My.Settings.UseTCPIP

        Me.Text = "DAS 5.01"
    End Sub
    ''' <summary>
    ''' Switches the network checkbox, the IP box and the device menu on or off together.
    ''' </summary>
    Private Sub EnableTCPIPSettings(ByVal b As Boolean)
        chkNetworkConnection.Enabled = b
        txtIpAddress.Enabled = b
        MessgerätToolStripMenuItem.Enabled = b
    End Sub
    Private Sub SetTooltips()
        ToolTip.SetToolTip(btnVerbinden, My.Resources.TTConnectToDevice)
        ToolTip.SetToolTip(btnBreak, My.Resources.TTPauseOnline)
        ToolTip.SetToolTip(ButtonOnlinePdfExport, My.Resources.TTCreateImageProtocol)
        ToolTip.SetToolTip(chkDisplayMenu, My.Resources.TTRemoveFrame)
        ToolTip.SetToolTip(ButtonPdfExport, My.Resources.TTCreateImageProtocol)
        ToolTip.SetToolTip(ButtonPdfExportPunkt, My.Resources.TTCreateReport)
        ToolTip.SetToolTip(ButtonPdfExportPunktMessungen, My.Resources.TTCreateReport)
        ToolTip.SetToolTip(NeueMessungButton, My.Resources.TTNewMeasurement)
    End Sub
    ''' <summary>
    ''' Searches by DataPropertyName, the bound data column, not the grid column's Name. Returns the
    ''' first match, or -1 when no column is bound to sColumnName.
    ''' </summary>
    Private Function GetColumnIndexByName(ByVal sColumnName As String) As Integer
        Dim iResult As Integer = -1

        For iIndexColumn As Integer = 0 To MessdatenDataGridView.ColumnCount - 1
            If MessdatenDataGridView.Columns(iIndexColumn).DataPropertyName = sColumnName Then
                iResult = iIndexColumn
                Exit For
            End If
        Next
        Return iResult
    End Function
    ''' <summary>
    ''' Does nothing when the data column is not in the grid. NullValue makes DBNull cells show "-"
    ''' instead of an empty cell.
    ''' </summary>
    Private Sub SetColumnFormat(ByVal sColumnName As String, ByVal sFormat As String)
        Dim icolumn As Integer = GetColumnIndexByName(sColumnName)
        If icolumn = -1 Then Exit Sub
        With MessdatenDataGridView
            .Columns(icolumn).DefaultCellStyle.Format = sFormat
            .Columns(icolumn).DefaultCellStyle.NullValue = "-"
        End With
    End Sub
    ''' <summary>
    ''' Format strings are .NET custom numeric formats. "0.0" shows 20.456 as 20.5, "0.00" shows
    ''' 0.1234 as 0.12, and "0" rounds to a whole number. An empty format shows the value's default
    ''' text, but the "-" NullValue still applies.
    ''' </summary>
    Private Sub CreateMessdatenTableStyles()
        SetColumnFormat("O2", "0.0")
        SetColumnFormat("CO", "0")
        SetColumnFormat("NO", "0")
        SetColumnFormat("NO2", "0")
        SetColumnFormat("SO2", "0")
        SetColumnFormat("TempGas", "0.0")
        SetColumnFormat("TempLuft", "0.0")
        SetColumnFormat("Zug", "0.00")
        SetColumnFormat("CO2", "0.0")
        SetColumnFormat("Eta", "0.0")
        SetColumnFormat("Verluste", "0.0")
        SetColumnFormat("Lambda", "0.00")
        SetColumnFormat("Taupunkt", "0.0")
        SetColumnFormat("GiftIndex", "0.00")
        SetColumnFormat("O2CO", "0.0")
        SetColumnFormat("COCO0Prozent", "0")
        SetColumnFormat("COCO", "0")
        SetColumnFormat("O2Ring", "0.0")
        SetColumnFormat("TempKessel", "0")
        SetColumnFormat("TempSensor", "0")
        SetColumnFormat("O2Bezug", "0.0")
        SetColumnFormat("BrennstoffIndex", "0")

        ' This later call replaces the "0" format set a few lines above, so BrennstoffIndex ends
        ' up with no format.
        SetColumnFormat("BrennstoffIndex", "")

        SetColumnFormat("Russzahl1", "")
        SetColumnFormat("Russzahl2", "")
        SetColumnFormat("Russzahl3", "")
        SetColumnFormat("Text1", "")
        SetColumnFormat("Text2", "")
        SetColumnFormat("Text3KDNR", "")
        SetColumnFormat("Seriennummer", "")
        SetColumnFormat("CORing", "0")
        SetColumnFormat("ZugRing", "0.00")
        SetColumnFormat("CxHy", "0")
        SetColumnFormat("Temp1DeltaT", "0.0")
        SetColumnFormat("Temp2DeltaT", "0.0")
        SetColumnFormat("Kommentar1", "")
        SetColumnFormat("Kommentar2", "")
        SetColumnFormat("Kommentar3", "")
        SetColumnFormat("Kommentar4", "")
    End Sub
    ''' <summary>
    ''' Changes only the first column bound to aDBColumnName. Nothing happens if no column matches.
    ''' </summary>
    Private Sub SchalteColumnSichtbar(ByVal aGridView As DataGridView, ByVal aDBColumnName As String, ByVal bOnOff As Boolean)
        For i As Integer = 0 To aGridView.ColumnCount - 1
            If aGridView.Columns(i).DataPropertyName = aDBColumnName Then
                aGridView.Columns(i).Visible = bOnOff
                Exit For
            End If
        Next
    End Sub
    Private Sub SchalteIDColumns()
        ' False hides every ID column listed below, and True would show them.
        Dim bOnOff As Boolean = False 'Entwicklereinstellung false
        'KUNDENTAB
        SchalteColumnSichtbar(Me.KundenDataGridView, "KUNDENID", bOnOff)
        'MESSORTETAB
        SchalteColumnSichtbar(Me.MessorteDataGridView, "MESSORTID", bOnOff)
        SchalteColumnSichtbar(Me.MessorteDataGridView, "KUNDENID", bOnOff)
        'MESSUNGENTAB
        SchalteColumnSichtbar(Me.MessungenDataGridView, "MESSUNGID", bOnOff)
        SchalteColumnSichtbar(Me.MessungenDataGridView, "MESSORTID", bOnOff)
        SchalteColumnSichtbar(Me.MessungenDataGridView, "KUNDENID", bOnOff)
        'MESSDATENTAB
        SchalteColumnSichtbar(Me.MessdatenDataGridView, "MESSDATENID", bOnOff)
        SchalteColumnSichtbar(Me.MessdatenDataGridView, "MESSUNGID", bOnOff)
        SchalteColumnSichtbar(Me.MessdatenDataGridView, "MESSORTID", bOnOff)
        SchalteColumnSichtbar(Me.MessdatenDataGridView, "KUNDENID", bOnOff)
    End Sub
    ''' <summary>
    ''' Each entry is "DisplayIndex,Width" and belongs to the column at the same position. For
    ''' example, "3,120" at index 0 moves column 0 to display slot 3 and makes it 120 pixels wide. A
    ''' malformed number, or more entries than columns, throws. The empty Catch then stops
    ''' processing, so earlier entries stay applied and the rest are skipped.
    ''' </summary>
    Private Sub LoadGridSettingsFromSettingObject(ByVal aGridView As DataGridView, ByVal SettingsName As System.Collections.Specialized.StringCollection)
        Try
            If SettingsName IsNot Nothing Then
                For i As Integer = 0 To SettingsName.Count - 1
                    Dim aa As String = SettingsName(i)
                    Dim ravi As String() = aa.Split(New Char() {","c})
                    aGridView.Columns(i).DisplayIndex = Int16.Parse(ravi(0))
                    aGridView.Columns(i).Width = Int16.Parse(ravi(1))
                Next i
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Writes one "DisplayIndex,Width" entry per column, in column order, which is the format
    ''' LoadGridSettingsFromSettingObject reads. SettingsName is passed ByRef, so when a My.Settings
    ''' property is passed in, VB writes the new collection back to that property after the call.
    ''' </summary>
    Private Sub SaveGridSettingsToSettingObject(ByRef aGridView As DataGridView, ByRef SettingsName As System.Collections.Specialized.StringCollection)
        Dim NewSettingsName As New System.Collections.Specialized.StringCollection
        For Each col As DataGridViewColumn In aGridView.Columns
            NewSettingsName.Add(String.Format("{0},{1}", col.DisplayIndex, col.Width))
        Next
        SettingsName = NewSettingsName
    End Sub
    Private Sub LoadGridSettings()
        LoadGridSettingsFromSettingObject(Me.KundenDataGridView, My.Settings.KundenGridViewSetting)
        LoadGridSettingsFromSettingObject(Me.MessorteDataGridView, My.Settings.MessorteGridViewSetting)
        LoadGridSettingsFromSettingObject(Me.MessungenDataGridView, My.Settings.MessungenGridViewSetting)
        LoadGridSettingsFromSettingObject(Me.MessdatenDataGridView, My.Settings.MessdatenGridViewSetting)
    End Sub
    Private Sub SaveGridSettings()
        SaveGridSettingsToSettingObject(Me.KundenDataGridView, My.Settings.KundenGridViewSetting)
        SaveGridSettingsToSettingObject(Me.MessorteDataGridView, My.Settings.MessorteGridViewSetting)
        SaveGridSettingsToSettingObject(Me.MessungenDataGridView, My.Settings.MessungenGridViewSetting)
        SaveGridSettingsToSettingObject(Me.MessdatenDataGridView, My.Settings.MessdatenGridViewSetting)
    End Sub
  

    ''' <summary>
    ''' Customer fields are enabled only when the customer list has at least one row. The site and
    ''' measurement delete buttons are then set again below, based on their own grids' row counts.
    ''' </summary>
    Private Sub PrüfeEingabefreigabeKunden()
        Dim bEnable As Boolean = False
        If KundenBindingSource.Count = 0 Then
            bEnable = False
        Else
            bEnable = True
        End If

        'Funktion sperrt befüllung der Felder, wenn kein Eintrag vorhanden ist
        KundennummerTextBox.Enabled = bEnable
        KundenAnredeComboBox.Enabled = bEnable
        NameTextBox.Enabled = bEnable
        AnsprechpartnerTextBox.Enabled = bEnable
        StrasseTextBox.Enabled = bEnable
        PLZTextBox.Enabled = bEnable
        OrtTextBox.Enabled = bEnable
        TelefonTextBox.Enabled = bEnable
        TelefaxTextBox.Enabled = bEnable
        EmailTextBox.Enabled = bEnable
        MobiltelefonTextBox.Enabled = bEnable
        BemerkungTextBox.Enabled = bEnable
        KundenDataGridView.Enabled = bEnable
        KundenBindingNavigatorOwnDeleteItem.Enabled = bEnable
        MessorteBindingNavigatorMessorteDelete.Enabled = bEnable
        MessungenBindingNavigatorDeleteItem.Enabled = bEnable

        'SONDERFALL
        If MessorteDataGridView.RowCount = 0 Then
            bEnable = False
        Else
            bEnable = True
        End If
        ' This overrides the value set above from the customer count.
        MessorteBindingNavigatorMessorteDelete.Enabled = bEnable

        If MessungenDataGridView.RowCount = 0 Then
            bEnable = False
        Else
            bEnable = True
        End If
        MessungenBindingNavigatorDeleteItem.Enabled = bEnable

    End Sub
    ''' <summary>
    ''' Same pattern as PrüfeEingabefreigabeKunden, applied to the site fields.
    ''' </summary>
    Private Sub PrüfeEingabefreigabeMessorte()
        Dim bEnable As Boolean = False
        If MessorteBindingSource.Count = 0 Then
            bEnable = False
        Else
            bEnable = True
        End If
        Me.AnlagennummerTextBox.Enabled = bEnable
        Me.MessortnameTextBox.Enabled = bEnable
        Me.WieeigentümerCheckBox.Enabled = bEnable
        Me.StrasseTextBox1.Enabled = bEnable
        Me.PLZTextBox1.Enabled = bEnable
        Me.OrtTextBox1.Enabled = bEnable
        Me.AnsprechpartnerTextBox1.Enabled = bEnable
        Me.TelefonTextBox1.Enabled = bEnable
        Me.TelefaxTextBox1.Enabled = bEnable
        Me.EmailTextBox1.Enabled = bEnable
        Me.MobiltelefonTextBox1.Enabled = bEnable
        Me.BemerkungTextBox1.Enabled = bEnable
        Me.Kessel_HerstellerTextBox.Enabled = bEnable
        Me.Kessel_TypTextBox.Enabled = bEnable
        Me.Kessel_LeistungTextBox.Enabled = bEnable
        Me.Kessel_Leistung_EinheitComboBox.Enabled = bEnable
        Me.Kessel_HerstellungsjahrTextBox.Enabled = bEnable
        Me.Brenner_HerstellerTextBox.Enabled = bEnable
        Me.Brenner_TypTextBox.Enabled = bEnable
        Me.Brenner_LeistungTextBox.Enabled = bEnable
        Me.Brenner_Leistung_EinheitComboBox.Enabled = bEnable
        Me.Brenner_HerstellungsjahrTextBox.Enabled = bEnable
        Me.Brenner_SeriennummerTextBox.Enabled = bEnable
        Me.Brenner_ArtikelnummerTextBox.Enabled = bEnable

        'SONDERFALL
        If MessorteDataGridView.RowCount = 0 Then
            bEnable = False
        Else
            bEnable = True
        End If
        MessorteBindingNavigatorMessorteDelete.Enabled = bEnable

        If MessungenDataGridView.RowCount = 0 Then
            bEnable = False
        Else
            bEnable = True
        End If
        MessungenBindingNavigatorDeleteItem.Enabled = bEnable

    End Sub
    ''' <summary>
    ''' dtLetzteSicherung receives the last backup time. The setting is stored as day, month, year,
    ''' hour, minute and second with no separators.
    ''' </summary>
    Private Sub LoadDatumLetzteDBSicherung()
        Dim sTmp As String
        Try
            sTmp = My.Settings.LastBackup
            dtLetzteSicherung = DateTime.ParseExact(sTmp, "ddMMyyyyHHmmss", Nothing)
        Catch ex As Exception
            ' If the setting is missing or invalid, "01010001000000" parses to 1 January of year 1
            ' at 00:00:00, which is DateTime.MinValue.
            sTmp = "01010001000000"
            dtLetzteSicherung = DateTime.ParseExact(sTmp, "ddMMyyyyHHmmss", Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Pads each tab caption with eight spaces before and nine after. Each call adds more padding,
    ''' so it must run only once. Load is the only caller here.
    ''' </summary>
    Private Sub FormatiereTabsheets()
        For Each tpTmp As TabPage In MainTabControl.TabPages
            tpTmp.Text = "        " + tpTmp.Text + "         "

        Next
        For Each tpTmp As TabPage In KundenTabControl.TabPages
            tpTmp.Text = "        " + tpTmp.Text + "         "
        Next
        For Each tpTmp As TabPage In MessorteTabControl.TabPages
            tpTmp.Text = "        " + tpTmp.Text + "         "
        Next
        For Each tpTmp As TabPage In MessungenTabControl.TabPages
            tpTmp.Text = "        " + tpTmp.Text + "         "
        Next
        For Each tpTmp As TabPage In MessdatenTabControl.TabPages
            tpTmp.Text = "        " + tpTmp.Text + "         "
        Next
        For Each tpTmp As TabPage In MessorteEinzelnTabControl.TabPages
            tpTmp.Text = "        " + tpTmp.Text + "         "
        Next
    End Sub
    Private Sub MainFrm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ToolStripStatusLabel1.Text = My.Resources.DisconnectConnection
        ' IsOpen is cleared before the reader worker runs again. The wait loop first lets any
        ' current run finish, because RunWorkerAsync throws while the worker is still busy.
        IsOpen = False
        While ReadData.IsBusy
            ' DoEvents keeps messages flowing so the worker's completion can run on the UI thread
            ' while this loop waits.
            Application.DoEvents()
        End While
        ReadData.RunWorkerAsync()
        ' Its completion shows the disconnect message while the window is still closing: a message
        ' box shown after the main window has closed keeps the program from ending under Mono.
        While ReadData.IsBusy
            Application.DoEvents()
        End While
        AutomatischeDBSicherung()

        ' Validate and EndEdit push any half-finished edits from the controls into the dataset
        ' rows so that SaveDatabase includes them.
        Me.Validate()
        KundenBindingSource.EndEdit()
        MessorteBindingSource.EndEdit()
        MessungenBindingSource.EndEdit()
        MessdatenBindingSource.EndEdit()
        Try
            SaveDatabase("")
        Catch ex As Exception
            Debug.Print("Speicherfehler " + ex.Message)
            ' A failed save shows a message, but closing continues and the settings below are
            ' still written.
            MessageBox.Show("DEBUG: Speicherfehler. Änderungen wurden teilweise nicht übernommen!", My.Resources.ErrorString, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' These values are only written to My.Settings here.
        My.Settings.MainTabControlIndex = MainTabControl.SelectedIndex
        My.Settings.KundenTabControlIndex = KundenTabControl.SelectedIndex
        My.Settings.MessorteTabControlIndex = MessorteTabControl.SelectedIndex
        My.Settings.MessungenTabControlIndex = MessungenTabControl.SelectedIndex
        My.Settings.MessdatenTabControlIndex = MessdatenTabControl.SelectedIndex
        SaveGridSettings()

        SaveGlobalVars()
        My.Settings.KundenPosition = KundenBindingSource.Position
        My.Settings.MessortePosition = MessorteBindingSource.Position
        My.Settings.MessungenPosition = MessungenBindingSource.Position

        My.Settings.IPAddress = txtIpAddress.Text
        My.Settings.UseTCPIP = chkNetworkConnection.Checked

    End Sub
    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Asks for confirmation with Cancel as the default button. On OK, each selected customer row
    ''' is matched against the binding sources by the value in its cell 12. The matching measurement
    ''' data, measurements and sites are deleted from the bottom of the chain upward, and then the
    ''' customer row itself.
    ''' </summary>
    Private Sub KundenBindingNavigatorOwnDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KundenBindingNavigatorOwnDeleteItem.Click
        Dim res As System.Windows.Forms.DialogResult = MessageBox.Show(My.Resources.DeleteMarkedRows, My.Resources.DeletionQuestion, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)

        If (res = Windows.Forms.DialogResult.OK) Then
            'löschen
            For Each dr As DataGridViewRow In KundenDataGridView.SelectedRows

                'Messdaten, Messungen und Messorte löschen

                For Each drv1 As DataRowView In MessorteBindingSource
                    ' The comparison uses = on Object values, so it is evaluated at run time.
                    If drv1.Row.Item("KUNDENID") = dr.Cells(12).Value Then
                        ' These loops walk the binding sources as they currently stand, so a child
                        ' row is only deleted if it is in the child list at this moment.
                        For Each drv2 As DataRowView In MessungenBindingSource
                            If drv2.Row.Item("MESSORTID") = drv1.Row.Item("MESSORTID") Then
                                For Each drv3 As DataRowView In MessdatenBindingSource
                                    If drv2.Row.Item("MESSUNGID") = drv3.Row.Item("MESSUNGID") Then
                                        drv3.Delete()
                                    End If
                                Next
                                drv2.Delete()
                            End If
                        Next
                        drv1.Delete()
                    End If
                Next
                For Each drv As DataRowView In KundenBindingSource
                    If drv.Row.Item("KUNDENID") = dr.Cells(12).Value Then
                        drv.Delete()
                    End If
                Next
            Next
        Else
            'nichts löschen abbrechen
        End If

    End Sub

End Class
