Imports DAS5
Imports App = DAS5.My

''' <summary>
''' The data jobs: settings and data across a restart, the database tools, backup and restore, CSV
''' export and import, the device card's customer transfer and imports.
''' </summary>
<Collection("Program")>
Public Class DataTests
    Implements IDisposable

    ''' <summary>
    ''' Shared by every test and emptied in each constructor, so backups, CSV files, card files and
    ''' the database copy from one test never reach the next.
    ''' </summary>
    Private Shared ReadOnly Work As String = Path.Combine(Path.GetTempPath(), "das5-data-tests")

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this runs before every test; deleting DataFile
    ''' is what lets SettingsAndDataSurviveARestart expect no customers at its first start.
    ''' </summary>
    Public Sub New()
        If Directory.Exists(Work) Then Directory.Delete(Work, True)
        Directory.CreateDirectory(Work)
        If File.Exists(DataFile) Then File.Delete(DataFile)
    End Sub

    ''' <summary>A test that fails half-way leaves the main window open; the settings go back to their defaults.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs after each test, also a failed one; the window is closed only when still open, and
        ' Reset keeps values such as BackupPath = Work from reaching the next test.
        If Application.OpenForms.OfType(Of MainFrm)().Any() Then CloseMainWindow()
        App.Settings.Reset()
    End Sub

    ''' <summary>Opens a dialog from its menu item and runs steps on it; the steps answer their own windows.</summary>
    Private Shared Sub InDialog(Of T As Form)(item As ToolStripMenuItem, steps As Action(Of T))
        ' The steps run inside the dialog's driver, so an exception there is kept and thrown again
        ' after WithAnswers returns, which makes a failed assertion fail the test. Closing the
        ' dialog in Finally lets PerformClick return even when a step failed.
        Dim failure As Exception = Nothing
        WithAnswers(Sub() item.PerformClick(), Drive(Of T)(Sub(d)
                                                               Try
                                                                   steps(d)
                                                               Catch ex As Exception
                                                                   failure = ex
                                                               Finally
                                                                   d.Close()
                                                               End Try
                                                           End Sub), Function(f) False)
        If failure IsNot Nothing Then Throw failure
    End Sub

    ''' <summary>What a new start of the program reads: the settings written at the end of the last one.</summary>
    Private Shared Sub Restart()
        ' Reload drops the values in memory and reads the saved ones, so the test then sees only
        ' what was written at Save.
        App.Settings.Save()
        App.Settings.Reload()
    End Sub

    ''' <summary>
    ''' The number goes in as Kundennummer and "Kunde " &amp; number as Name (the later checks read
    ''' them back as e.g. "C1/Kunde C1"); each site becomes a Messorte row tied to the customer by
    ''' KUNDENID.
    ''' </summary>
    Private Shared Function AddCustomer(frm As MainFrm, number As String, ParamArray sites() As String) As DAS5DatabaseDataSet.KundenRow
        Dim ds As DAS5DatabaseDataSet = frm.DAS5DatabaseDataSet
        Dim customer As DAS5DatabaseDataSet.KundenRow = ds.Kunden.AddKundenRow("", "Kunde " & number, "", "", "", "", "", "", "", number, "", "")
        For Each site As String In sites
            Dim row As DAS5DatabaseDataSet.MessorteRow = ds.Messorte.NewMessorteRow()
            row.KUNDENID = customer.KUNDENID
            row.Anlagennummer = site
            ds.Messorte.AddMessorteRow(row)
        Next
        Pump(0.2)
        Return customer
    End Function

    <Fact>
    Public Sub SettingsAndDataSurviveARestart()
        ' With AutoBackupIndex 1, a last backup 3 days old makes no .bak file at close (checked
        ' below), while one 8 days old at the second start makes exactly one.
        App.Settings.BackupPath = Work
        App.Settings.AutoBackupIndex = 1
        App.Settings.LastBackup = Date.Now.AddDays(-3).ToString("ddMMyyyyHHmmss")
        Dim frm As MainFrm = StartMainWindow()
        Assert.Equal(0, frm.DAS5DatabaseDataSet.Kunden.Count)
        AddCustomer(frm, "R1")
        frm.KundenTabControl.SelectedIndex = 1
        frm.txtIpAddress.Text = "10.1.2.3"
        ' Answering No to the language question keeps Sprache at "de-DE", as the check after the
        ' restart expects.
        WithAnswers(Sub() frm.EnglishToolStripMenuItem.PerformClick(), Answer(DialogResult.No))
        InDialog(Of EigeneDatenFrm)(frm.EigeneDatenToolStripMenuItem, Sub(d) d.CompanyTextBox.Text = "Firma R")
        CloseMainWindow()
        Assert.Empty(Directory.GetFiles(Work, "*.bak"))

        Restart()
        App.Settings.LastBackup = Date.Now.AddDays(-8).ToString("ddMMyyyyHHmmss")
        frm = StartMainWindow()
        Assert.Equal("R1", frm.DAS5DatabaseDataSet.Kunden.Single().Kundennummer)
        ' The selected tab and the typed address are restored after the restart along with
        ' customer R1.
        Assert.Equal({1, "10.1.2.3", "de-DE"}, {frm.KundenTabControl.SelectedIndex, frm.txtIpAddress.Text, App.Settings.Sprache})
        Dim company As String = Nothing
        InDialog(Of EigeneDatenFrm)(frm.EigeneDatenToolStripMenuItem, Sub(d)
                                                                           company = d.CompanyTextBox.Text
                                                                           ' The company is read before DefaultButton is
                                                                           ' clicked, so it must still be "Firma R"; after the
                                                                           ' next restart MyCompany is expected to be "Muster
                                                                           ' Sensorik GmbH".
                                                                           d.DefaultButton.PerformClick()
                                                                       End Sub)
        Dim baud As Object = Nothing
        InDialog(Of MessgeraetFrm)(frm.MessgerätToolStripMenuItem, Sub(d)
                                                                        baud = d.cmbBaudRates.SelectedItem
                                                                        d.MessgeraetComboBox.SelectedItem = App.Resources.DEMO
                                                                        ' The DEMO device and Fahrenheit are expected back
                                                                        ' after the last restart as Messgeraet and
                                                                        ' TemperatureUnit "F"; the baud rate read before
                                                                        ' this is expected to be "38400".
                                                                        d.ChkFahrenheit.Checked = True
                                                                    End Sub)
        Assert.Equal({"Firma R", "38400"}, {company, baud})
        CloseMainWindow()
        Assert.Single(Directory.GetFiles(Work, "*.bak"))

        Restart()
        Assert.Equal({"Muster Sensorik GmbH", App.Resources.DEMO, "F"}, {App.Settings.MyCompany, App.Settings.Messgeraet, App.Settings.TemperatureUnit})
    End Sub

    <Fact>
    Public Sub SqlTabRunsCommandsAndDisconnectRefillsTheTables()
        ' The commands below change the program's own database file, so it is copied into Work
        ' first and copied back in Finally, even when an assertion fails.
        Dim database As String = Path.Combine(ProgramFolder, "DAS5Database.sdf")
        File.Copy(database, Path.Combine(Work, "copy.sdf"))
        Try
            Dim frm As MainFrm = StartMainWindow()
            AddCustomer(frm, "R1")
            Dim log As String = Nothing
            Dim shown As New List(Of Integer)
            InDialog(Of EinstellungenDBFrm)(frm.DatenbankToolStripMenuItem,
                Sub(d)
                    ' Reparieren, before any Connect, checks the database file and leaves the data shown as it is.
                    d.RepairAndCompactButton.PerformClick()
                    ' Three counts are taken: R1 rows shown after Reparieren (1), S1 rows shown
                    ' after the SQL insert and Disconnect (1, so Disconnect refills the tables
                    ' from the database), and all rows after DeleteKunden and Disconnect (0).
                    shown.Add(frm.KundenDataGridView.Rows.Cast(Of DataGridViewRow)().Count(Function(r) "R1".Equals(r.Cells(0).Value)))
                    d.DatabaseTabControl.SelectedTab = d.SQLTabPage
                    d.DBConnectButton.PerformClick()
                    d.SQLTextBox.Text = "INSERT INTO Kunden (Kundennummer, Name) VALUES ('S1', 'Kunde S1')"
                    d.DBSQLCommandButton.PerformClick()
                    ' A table that doesn't exist makes this command fail; the log must then
                    ' contain "Fehlermeldung: ".
                    d.SQLTextBox.Text = "INSERT INTO Kundn (Name) VALUES ('x')"
                    d.DBSQLCommandButton.PerformClick()
                    d.ExportDBStruct.PerformClick()
                    ' Compact and Repair act on the database file; their results show in the log
                    ' as "Compacting finished." and "Database status ok.".
                    d.CompactButton.PerformClick()
                    d.RepairButton.PerformClick()
                    d.DBDisconnectButton.PerformClick()
                    shown.Add(frm.KundenDataGridView.Rows.Cast(Of DataGridViewRow)().Count(Function(r) "S1".Equals(r.Cells(0).Value)))
                    d.DBConnectButton.PerformClick()
                    d.DeleteKundenButton.PerformClick()
                    d.DBDisconnectButton.PerformClick()
                    shown.Add(frm.KundenDataGridView.Rows.Count)
                    log = d.MeldungTextBox.Text
                End Sub)
            Assert.Equal({1, 1, 0}, shown)
            Assert.Contains("CONNECT Open", log)
            Assert.Contains("Rows affected by SQL Command 1", log)
            Assert.Contains("Fehlermeldung: ", log)
            Assert.Contains("Structure : Kunden", log)
            Assert.Contains("Compacting finished.", log)
            Assert.Contains("Database status ok.", log)
            CloseMainWindow()
        Finally
            File.Copy(Path.Combine(Work, "copy.sdf"), database, True)
        End Try
    End Sub

    <Fact>
    Public Sub BackupThenRestoreBringsTheDataBack()
        App.Settings.BackupPath = Work
        Dim frm As MainFrm = StartMainWindow()
        AddCustomer(frm, "B1")
        Dim listed As Integer
        InDialog(Of EinstellungenDBFrm)(frm.DatenbankToolStripMenuItem,
            Sub(d)
                ' The backup holds only B1; B2 is added afterwards, so restoring the one listed
                ' backup must leave exactly B1.
                WithAnswers(Sub() d.BackupButton.PerformClick(), Answer(DialogResult.OK))
                AddCustomer(frm, "B2")
                WithAnswers(Sub() d.RestoreButton.PerformClick(),
                            Drive(Of RestoreSourceFrm)(Sub(r)
                                                           listed = r.ListBox1.Items.Count
                                                           r.OKButton.PerformClick()
                                                       End Sub),
                            Answer(DialogResult.OK))
            End Sub)
        Assert.Equal(1, listed)
        Assert.Equal({"B1"}, frm.DAS5DatabaseDataSet.Kunden.Select(Function(k) k.Kundennummer).ToArray())
        CloseMainWindow()
    End Sub

    <Fact>
    Public Sub CsvExportWithEachSeparatorAndImportBack()
        Dim frm As MainFrm = StartMainWindow()
        AddCustomer(frm, "C1")
        AddCustomer(frm, "C2")
        ' file(i) names k0.csv to k3.csv in Work, one per separator index.
        Dim file As Func(Of Integer, String) = Function(i) Path.Combine(Work, "k" & i & ".csv")
        Dim customers As Func(Of String) = Function() String.Join(" ", frm.DAS5DatabaseDataSet.Kunden.Select(Function(k) k.Kundennummer & "/" & k.Name))
        InDialog(Of EinstellungenDBFrm)(frm.DatenbankToolStripMenuItem,
            Sub(d)
                d.DatabaseTabControl.SelectedTab = d.ImportExportTabPage
                d.TableComboBox.SelectedItem = "Kunden"
                d.SelComboBox.SelectedIndex = 0
                ' Each separator index 0 to 3 is exported to its own file; the Kunden table is
                ' exported with the first selection.
                For i As Integer = 0 To 3
                    d.ExportSeparatorComboBox.SelectedIndex = i
                    WithAnswers(Sub() d.ExportCSVButton.PerformClick(), AnswerFile(file(i)), Answer(DialogResult.OK))
                Next
            End Sub)
        ' The character at position 2 of each file's second line must be that file's separator:
        ' comma, semicolon, bar and tab in index order.
        Assert.Equal({",", ";", "|", vbTab}, Enumerable.Range(0, 4).Select(Function(i) IO.File.ReadAllLines(file(i))(1).Substring(2, 1)).ToArray())
        CloseMainWindow()

        ' The customers come from the data file, and one more is typed after Neuer Kunde and left pending.
        frm = StartMainWindow()
        ' C3 is written into the bound row but not saved; the first import must remove it, since
        ' the expected list after it holds only C1 and C2.
        frm.BtnAddCustomer.PerformClick()
        frm.KundennummerTextBox.Text = "C3"
        frm.KundennummerTextBox.DataBindings(0).WriteValue()
        Dim afterImports As New List(Of String)
        InDialog(Of EinstellungenDBFrm)(frm.DatenbankToolStripMenuItem,
            Sub(d)
                d.DatabaseTabControl.SelectedTab = d.ImportExportTabPage
                d.TableComboBox.SelectedItem = "Kunden"
                d.ExportSeparatorComboBox.SelectedIndex = 1
                d.ModComboBox.SelectedIndex = 0
                ' With ModComboBox index 0 the semicolon file replaces the customers (C1, C2);
                ' with index 1 the tab file adds its rows again, giving four customers.
                WithAnswers(Sub() d.ImportCSVButton.PerformClick(), AnswerFile(file(1)), Answer(DialogResult.OK), Answer(DialogResult.OK))
                afterImports.Add(customers())
                d.ExportSeparatorComboBox.SelectedIndex = 3
                d.ModComboBox.SelectedIndex = 1
                WithAnswers(Sub() d.ImportCSVButton.PerformClick(), AnswerFile(file(3)), Answer(DialogResult.OK))
                afterImports.Add(customers())
            End Sub)
        Assert.Equal({"C1/Kunde C1 C2/Kunde C2", "C1/Kunde C1 C2/Kunde C2 C1/Kunde C1 C2/Kunde C2"}, afterImports)
        AssertNoBlankRows(frm)
        CloseMainWindow()
        Dim saved As New DAS5DatabaseDataSet()
        saved.ReadXml(DataFile)
        ' The saved data file holds the same four customers as the form.
        Assert.Equal(4, saved.Kunden.Count)
    End Sub

    ''' <summary>Each bound grid shows exactly the rows of its list (Mono's grid gained blank rows for rows added with AddNew).</summary>
    Private Shared Sub AssertNoBlankRows(frm As MainFrm)
        Dim grids() As DataGridView = {frm.KundenDataGridView, frm.MessorteDataGridView, frm.MessungenDataGridView, frm.MessdatenDataGridView}
        ' Compares, grid by grid, the count of each grid's BindingSource with its rows; CType
        ' fails if a grid's DataSource is not a BindingSource.
        Assert.Equal(grids.Select(Function(g) CType(g.DataSource, BindingSource).Count), grids.Select(Function(g) g.Rows.Count))
    End Sub

    <Fact>
    Public Sub CardTransferAndPointImportRoundTrip()
        Dim frm As MainFrm = StartMainWindow()
        AddCustomer(frm, "K1")
        ' K1A and K1B are added through the form's own button on the second tab, and K2's sites
        ' through AddCustomer, so both ways of adding a site reach the card.
        frm.MainTabControl.SelectedIndex = 1
        For Each site As String In {"K1A", "K1B"}
            frm.BtnAddMeasurementplace.PerformClick()
            frm.AnlagennummerTextBox.Text = site
        Next
        frm.MessorteBindingNavigator.MoveFirstItem.PerformClick()
        AddCustomer(frm, "K2", "K2A", "K2B")
        frm.KundenDataGridView.SelectAll()
        ' The folder is given with a trailing separator; the transfer writes the card file there,
        ' and one slot per site (K1A, K1B, K2A, K2B) gives the four lines checked below.
        App.Settings.CSVIOFolder = Work & Path.DirectorySeparatorChar
        WithAnswers(Sub() App.MyProject.Forms.KundenZumGerätFrm.Übertragen(1), Answer(DialogResult.OK), Answer(DialogResult.OK))

        ' The device fills each slot: date, time, the measured values from field 2 on (O2 first), the unit index in 28.
        Dim card As String = Path.Combine(Work, App.Resources.J2KDVTXT)
        Dim slots As List(Of String) = File.ReadAllLines(card, Text.Encoding.Default).ToList()
        Assert.Equal(4, slots.Count)
        ' Two measurements for a customer that doesn't exist yet.
        slots.Add(slots(0).Replace(",K1A,K1,", ",K3A,K3,"))
        slots.Add(slots(4))
        ' And one without a date for a known customer: it is stamped today.
        slots.Add(slots(0))
        ' Each slot i gets a fixed date (none for slot 6), time 10:0i:00 and "i.5" in field 2;
        ' e.g. slot 6 becomes 10:06:00 with O2 6.5 and, having no date, is stamped today at 10:06.
        For i As Integer = 0 To slots.Count - 1
            Dim fields() As String = slots(i).Split(","c)
            fields(0) = If(i = 6, "", "12.03.2024")
            fields(1) = "10:0" & i & ":00"
            fields(2) = i & ".5"
            fields(28) = "0"
            slots(i) = String.Join(",", fields)
        Next
        File.WriteAllLines(card, slots, Text.Encoding.Default)
        WithAnswers(Sub() App.MyProject.Forms.NeueMessungFrm.CSVDatenImportierenmitKundenZuordnung(card), Answer(DialogResult.OK))

        Dim ds As DAS5DatabaseDataSet = frm.DAS5DatabaseDataSet
        Dim sites = ds.Messdaten.Select(Function(m) m.MessungenRow.MessorteRow.KundenRow.Kundennummer & "/" & m.MessungenRow.MessorteRow.Anlagennummer)
        ' The expected order follows the slots: the four transferred sites, K3A twice, then slot 6
        ' on K1/K1A.
        Assert.Equal({"K1/K1A", "K1/K1B", "K2/K2A", "K2/K2B", "K3/K3A", "K3/K3A", "K1/K1A"}, sites.ToArray())
        Assert.Equal({0.5F, 1.5F, 2.5F, 3.5F, 4.5F, 5.5F, 6.5F}, ds.Messdaten.Select(Function(m) m.O2).ToArray())
        Assert.Equal(Date.Today.AddHours(10).AddMinutes(6), ds.Messungen.Last().StartMessung)
        ' Every imported measurement is expected to carry the remark "Messung1".
        Assert.All(ds.Messungen, Sub(m) Assert.Equal("Messung1", m.Bemerkung))
        AssertNoBlankRows(frm)
        CloseMainWindow()
    End Sub

    <Fact>
    Public Sub ContinuousImportFromTheCardMenuAndCancelThenDeleteTheCustomer()
        Dim frm As MainFrm = StartMainWindow()
        AddCustomer(frm, "L1", "L1A")
        AddCustomer(frm, "L2", "L2A")
        Dim logger As String = Path.Combine(Work, App.Resources.J2KDL00CSV)
        ' The logger file holds the first five lines of the demo file; the import of it is
        ' expected to give three O2 values, from 10:00:00 to 10:00:20, on site L1A.
        File.WriteAllLines(logger, File.ReadAllLines(Path.Combine(ProgramFolder, App.Resources.DEMOCSV)).Take(5))
        ' Cancelling the file question must add no measurement.
        WithAnswers(Sub() frm.VerlaufsmessungVonKarteEinlesenToolStripMenuItem.PerformClick(), Answer(DialogResult.Cancel))
        Assert.Equal(0, frm.DAS5DatabaseDataSet.Messungen.Count)

        WithAnswers(Sub() frm.VerlaufsmessungVonKarteEinlesenToolStripMenuItem.PerformClick(), AnswerFile(logger), Answer(DialogResult.OK))
        Dim measurement As DAS5DatabaseDataSet.MessungenRow = frm.DAS5DatabaseDataSet.Messungen.Single()
        Assert.Equal({App.Resources.ContinousMeasurement, "L1A", "10:00:00", "10:00:20"},
                     {measurement.TypMessung, measurement.MessorteRow.Anlagennummer, measurement.StartMessung.ToString("HH:mm:ss"), measurement.EndeMessung.ToString("HH:mm:ss")})
        Assert.Equal({3.6F, 3.7F, 3.8F}, measurement.GetMessdatenRows().Select(Function(m) m.O2).ToArray())
        AssertNoBlankRows(frm)

        ' The navigator is moved to the last customer, L2, before the search; since only L2/L2A is
        ' left afterwards, the search for "L1" picks the customer that is deleted.
        frm.MainTabControl.SelectedIndex = 0
        frm.KundenBindingNavigator.MoveLastItem.PerformClick()
        frm.KundenSucheToolStripTextBox.Text = "L1"
        WithAnswers(Sub() frm.BtnDelCustomer.PerformClick(), Answer(DialogResult.OK))
        Dim ds As DAS5DatabaseDataSet = frm.DAS5DatabaseDataSet
        ' Deleting L1 also removes its site, measurement and data rows, leaving one customer and
        ' one site.
        Assert.Equal({1, 1, 0, 0}, {ds.Kunden.Count, ds.Messorte.Count, ds.Messungen.Count, ds.Messdaten.Count})
        AssertNoBlankRows(frm)
        CloseMainWindow()
        Dim saved As New DAS5DatabaseDataSet()
        saved.ReadXml(DataFile)
        ' The saved data file holds only L2's site, so the deletion was saved at close.
        Assert.Equal({"L2/L2A"}, saved.Messorte.Select(Function(m) m.KundenRow.Kundennummer & "/" & m.Anlagennummer).ToArray())
    End Sub

End Class
