
''' <summary>The report exports, the Word export and the stored-data chart, each from its button.</summary>
<Collection("Program")>
Public Class ReportTests

    ''' <summary>
    ''' The folder is created in StartWithData, and every export file the tests write goes into it.
    ''' </summary>
    Private Shared ReadOnly OutFolder As String = Path.Combine(Application.LocalUserAppDataPath, "reports")
    ''' <summary>
    ''' The chart exports write this image file into the program folder. Tests delete it first, so
    ''' finding it afterwards proves the export wrote it.
    ''' </summary>
    Private Shared ReadOnly ChartImage As String = Path.Combine(ProgramFolder, "Diagramm.Bmp")

    ''' <summary>
    ''' A customer with one site: two point measurements (CO 40 and 48 ppm) and a continuous one
    ''' with rows of CO 56, 64 and 72 ppm; mg/m³ is 1.25 times ppm. Written as the data file the
    ''' main window then reads.
    ''' </summary>
    Private Shared Function StartWithData() As DAS5.MainFrm
        ' The file is written before StartMainWindow because the window's Load reads the data
        ' file. The saved diagram choices are reset to an empty collection, so no earlier test's
        ' checked series carry over.
        Dim ds As New DAS5.DAS5DatabaseDataSet()
        Dim k = ds.Kunden.AddKundenRow("Herr", "Müller", "Hauptstr. 1", "12345", "Musterstadt", "", "", "", "", "K-1001", "", "")
        Dim s = ds.Messorte.NewMessorteRow()
        s.Anlagennummer = "A-77" : s.Messortname = "Heizraum Keller" : s.KUNDENID = k.KUNDENID : s.Wieeigentümer = False
        ds.Messorte.AddMessorteRow(s)
        For i = 0 To 2
            Dim m = ds.Messungen.NewMessungenRow()
            ' The three measurements start at 10:00, 11:00 and 12:00, and each one ends at its own
            ' start time.
            m.StartMessung = New Date(2024, 3, 5, 10 + i, 0, 0) : m.EndeMessung = m.StartMessung : m.KUNDENID = k.KUNDENID : m.MESSORTID = s.MESSORTID
            m.TypMessung = If(i < 2, "Punktmessung", "Verlaufsmessung") : m.Bemerkung = "M" & i
            ds.Messungen.AddMessungenRow(m)
            ' The points get one data row each (j = 0). The continuous measurement gets three, one
            ' minute apart.
            For j = 0 To If(i < 2, 0, 2)
                Dim d = ds.Messdaten.NewRow()
                d("DatumUhrzeit") = m.StartMessung.AddMinutes(j) : d("KUNDENID") = k.KUNDENID : d("MESSORTID") = s.MESSORTID : d("MESSUNGID") = m.MESSUNGID
                ' CO is 40 + 8·(i + j). For example, i = 2, j = 1 gives 64 ppm and 80 mg/m³.
                d("O2") = 4 : d("CO") = 40 + 8 * (i + j) : d("CO_Einheit1") = (40 + 8 * (i + j)) * 1.25 : d("Einheit1_Index") = 1 : d("Brennstoff_Text") = "Heizöl"
                ds.Messdaten.Rows.Add(d)
            Next
        Next
        ds.WriteXml(DataFile)
        Directory.CreateDirectory(OutFolder)
        DAS5.My.Settings.DiagramCheckSettings = New Specialized.StringCollection()
        Return StartMainWindow()
    End Function

    ''' <summary>Types the remark into the InputDialog every export asks for first.</summary>
    Private Shared Function Remark(text As String) As Func(Of Form, Boolean)
        Return Function(f As Form)
                   Dim dlg = TryCast(f, DAS5.InputDialog)
                   ' Any other window gets False, so it stays unanswered and the queue keeps
                   ' waiting until the InputDialog shows up.
                   If dlg Is Nothing Then Return False
                   dlg.txtInput.Text = text
                   dlg.OK_Button.PerformClick()
                   Return True
               End Function
    End Function

    Private Shared Function NewFile(name As String) As String
        ' The local variable named file hides the File class here, hence IO.File. Deleting the
        ' file first means a file from an earlier run cannot pass the asserts.
        Dim file As String = Path.Combine(OutFolder, name)
        IO.File.Delete(file)
        Return file
    End Function

    ''' <summary>True when one line of the report holds all the values as tab-separated cells.</summary>
    Private Shared Function HasRow(report As String, ParamArray values() As String) As Boolean
        ' A line counts only if each value is a whole tab-separated cell. For example, "64" and
        ' "80" match the line of the continuous row 64 ppm / 80 mg/m³, but "6" would not.
        Return report.Split(ChrW(10)).Any(Function(l) values.All(Function(v) l.Split(ChrW(9)).Contains(v)))
    End Function

    <Fact>
    Public Sub DataRowsExportWritesCustomerSiteRemarkAndRowValues()
        Dim frm = StartWithData()
        frm.MainTabControl.SelectedIndex = 3
        ' Position 2 is the continuous measurement. Its rows 1 and 2 hold CO 64 and 72 ppm, which
        ' are 80 and 90 mg/m³.
        frm.MessungenBindingSource.Position = 2
        frm.MessdatenDataGridView.ClearSelection()
        frm.MessdatenDataGridView.Rows(1).Selected = True
        frm.MessdatenDataGridView.Rows(2).Selected = True
        Dim file As String = NewFile("daten.xls")
        Dim opened = LogDesktopOpener()

        ' The answers come in the order the windows open: first the remark, then the save dialog.
        Dim seen = WithAnswers(Sub() frm.ButtonPdfExportPunkt.PerformClick(), Remark("Filter neu"), AnswerFile(file))
        ' The export must hand the written file to the desktop opener exactly once.
        Assert.Equal({file}, opened())
        CloseMainWindow()

        ' No window titled with the error text may have been met.
        Assert.DoesNotContain(DAS5.My.Resources.ErrorString, seen)

        Dim report As String = IO.File.ReadAllText(file)
        Assert.Contains("Format: Excel", report)
        Assert.True(HasRow(report, "K-1001", "Müller", "Filter neu"))
        Assert.True(HasRow(report, "A-77"))
        Assert.True(HasRow(report, "64", "80"))
        Assert.True(HasRow(report, "72", "90"))
    End Sub

    <Fact>
    Public Sub MeasurementsExportWritesEachSelectedMeasurementsValues()
        Dim frm = StartWithData()
        frm.MainTabControl.SelectedIndex = 2
        frm.MessungenDataGridView.ClearSelection()
        For r = 0 To 2
            frm.MessungenDataGridView.Rows(r).Selected = True
        Next
        Dim file As String = NewFile("messungen.pdf")
        Dim opened = LogDesktopOpener()

        Dim seen = WithAnswers(Sub() frm.ButtonPdfExportPunktMessungen.PerformClick(), Remark("Abgasweg frei"), AnswerFile(file))
        Assert.Equal({file}, opened())
        CloseMainWindow()

        Assert.DoesNotContain(DAS5.My.Resources.ErrorString, seen)

        Dim report As String = IO.File.ReadAllText(file)
        Assert.Contains("txtKundennummer = K-1001", report)
        Assert.Contains("txtMessortName = Heizraum Keller", report)
        Assert.Contains("txtBemerkungen = Abgasweg frei", report)
        ' Each column stands under its measurement's name; the continuous one's stays empty.
        Assert.Contains("Messung3Name = M2" & vbLf, report)
        ' The two point values sit in their own columns. The continuous measurement's column stays
        ' empty, which leaves a trailing tab before the line feed.
        Assert.Contains(vbLf & "40" & vbTab & "48" & vbTab & vbLf, report)
        ' 50 and 60 are the mg/m³ values for 40 and 48 ppm.
        Assert.True(HasRow(report, "50", "60"))

        ' As Excel, each measurement's rows stand in the table, the continuous one's three too.
        frm = StartWithData()
        frm.MainTabControl.SelectedIndex = 2
        ' Here rows are selected in reverse order. The Excel table must still hold all five data
        ' rows.
        For r = 2 To 0 Step -1
            frm.MessungenDataGridView.Rows(r).Selected = True
        Next
        file = NewFile("messungen.xls")
        WithAnswers(Sub() frm.ButtonPdfExportPunktMessungen.PerformClick(), Remark("alle"), AnswerFile(file))
        CloseMainWindow()
        report = IO.File.ReadAllText(file)
        For Each co In {40, 48, 56, 64, 72}
            ' Each CO value is checked with its mg/m³ on the same line: 40→50, 48→60, 56→70, 64→80
            ' and 72→90.
            Assert.True(HasRow(report, co.ToString, (co * 1.25).ToString))
        Next
    End Sub

    <Fact>
    Public Sub ChartExportWritesReportAndChartImage()
        Dim frm = StartWithData()
        frm.MainTabControl.SelectedIndex = 3
        frm.MessungenBindingSource.Position = 2
        ' The second data tab holds the chart. The continuous measurement is selected, so the
        ' chart has rows to draw.
        frm.MessdatenTabControl.SelectedIndex = 1
        IO.File.Delete(ChartImage)
        Dim file As String = NewFile("grafik.pdf")
        Dim opened = LogDesktopOpener()

        Dim seen = WithAnswers(Sub() frm.ButtonPdfExport.PerformClick(), Remark("Verlauf"), AnswerFile(file))
        Assert.Equal({file}, opened())
        CloseMainWindow()

        Assert.DoesNotContain(DAS5.My.Resources.ErrorString, seen)

        Assert.Contains("txtBemerkungen = Verlauf", IO.File.ReadAllText(file))
        Assert.True(IO.File.Exists(ChartImage))
    End Sub

    <Fact>
    Public Sub CancelInSaveDialogWritesNothing()
        Dim frm = StartWithData()
        frm.MainTabControl.SelectedIndex = 3
        frm.MessdatenTabControl.SelectedIndex = 1
        IO.File.Delete(ChartImage)
        ' Answering Cancel in the save dialog must leave the number of report files unchanged and
        ' write no chart image.
        Dim before As Integer = Directory.GetFiles(OutFolder).Length

        WithAnswers(Sub() frm.ButtonPdfExport.PerformClick(), Remark("nie"), Answer(DialogResult.Cancel))
        CloseMainWindow()

        Assert.Equal(before, Directory.GetFiles(OutFolder).Length)
        Assert.False(IO.File.Exists(ChartImage))
    End Sub

    ''' <summary>
    ''' Online tab, live updates paused: the point report holds the grid's values and mg/m³ from ppm
    ''' at the device's reference O2 (3 %); the chart report holds the chart's title and writes the image.
    ''' </summary>
    <Fact>
    Public Sub LiveReportsWriteGridValuesAndChartImage()
        Dim device As Process = DeviceTests.StartDevice()
        Dim frm = StartWithData()
        Try
            DeviceTests.ConnectOverTcp(frm)
            ' btnBreak pauses the live updates. The timer checks after each export show the
            ' exports do not restart them.
            frm.btnBreak.PerformClick()
            Pump(1)
            Dim value = Function(name As String) CStr(frm.OnlineDataGrid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) r.Cells("ValueName").Value = name).Cells("ValueValue").Value)
            Dim o2 As String = value(DAS5.My.Resources.Value03), co As String = value(DAS5.My.Resources.Value04)
            Dim point As String = NewFile("punkt.pdf"), chart As String = NewFile("online.pdf")
            IO.File.Delete(ChartImage)

            WithAnswers(Sub() frm.ButtonPunktPdfExport.PerformClick(), Remark("live"), AnswerFile(point))
            Assert.False(frm.SekundenTimer.Enabled)
            WithAnswers(Sub() frm.ButtonOnlinePdfExport.PerformClick(), Remark("Verlauf live"), AnswerFile(chart))
            Assert.False(frm.SekundenTimer.Enabled)

            Dim report As String = IO.File.ReadAllText(point)
            Assert.Contains("txtKundennummer = K-1001", report)
            Assert.Contains("txtBemerkungen = live", report)
            Assert.Contains("txtValueO2Proz = " & o2 & "%", report)
            Assert.Contains("txtValueCOppm = " & co & DAS5.My.Resources.Ppm, report)
            ' The mg/m³ value is ppm × 1.25 × (21 − 3) / (21 − O2). For example, 100 ppm at 4 % O2
            ' gives 125 × 18 / 17, about 132.35.
            Assert.Contains("txtValueCOmg = " & (CDbl(co) * 1.25 * ((21 - 3.0) / (21 - CDbl(o2)))).ToString & DAS5.My.Resources.MgM3, report)
            Assert.Contains("txtValueBezugO2proz = 3%", report)
            Assert.Contains("txtValueCxHymg = " & DAS5.My.Resources.EmptyValue, report)
            report = IO.File.ReadAllText(chart)
            Assert.Contains("txtBemerkungen = Verlauf live", report)
            Assert.Contains("txtReportTitle = " & frm.OnlineChart.Titles(0).Text, report)
            Assert.True(IO.File.Exists(ChartImage))
        Finally
            CloseMainWindow()
            DeviceTests.StopDevice(device)
        End Try
    End Sub

    <Fact>
    Public Sub ChartShowsALineForEachCheckedSeries()
        Dim frm = StartWithData()
        frm.MainTabControl.SelectedIndex = 3
        frm.MessungenBindingSource.Position = 2
        frm.MessdatenTabControl.SelectedIndex = 1
        ' Finds the series checkbox named "chk" plus the series name inside PanelPoints.
        Dim box = Function(name As String) CType(frm.PanelPoints.Controls("chk" & name), CheckBox)

        box("O2").Checked = True
        box("CO").Checked = True
        Dim shown = Function() frm.MeasurementsChart.Series.Where(Function(s) s.Enabled).Select(Function(s) s.Name).ToArray()
        Assert.Equal({"O2", "CO"}, shown())
        ' The CO series shows the continuous measurement's three rows, 56, 64 and 72 ppm.
        Assert.Equal({56.0, 64.0, 72.0}, frm.MeasurementsChart.Series("CO").Points.Select(Function(p) p.YValues(0)))
        ' Each point lies at its row's time, in whatever form the culture writes dates.
        Assert.Equal({New Date(2024, 3, 5, 12, 0, 0), New Date(2024, 3, 5, 12, 1, 0), New Date(2024, 3, 5, 12, 2, 0)}, frm.MeasurementsChart.Series("CO").Points.Select(Function(p) Date.FromOADate(p.XValue)))
        ' Unchecking a box disables its series, so only O2 stays shown.
        box("CO").Checked = False
        Assert.Equal({"O2"}, shown())
        CloseMainWindow()
    End Sub

    <Fact>
    Public Sub WordExportInsertsValueAfterBookmarkOnly()
        Dim frm = StartWithData()
        frm.MainTabControl.SelectedIndex = 3
        Dim withMark As String = NewFile("brief.txt"), without As String = NewFile("ohne.txt")
        ' Only the first template holds the [Value1] bookmark. The second, without it, must get no
        ' value.
        IO.File.WriteAllText(withMark, "CO: [Value1] ppm")
        IO.File.WriteAllText(without, "CO: ppm")
        Dim shown As New StringWriter(), console As TextWriter = System.Console.Out
        ' The export's result is caught from the console. The console is put back in Finally even
        ' if an export fails.
        System.Console.SetOut(shown)
        Try
            WithAnswers(Sub() frm.ButtonWordExport.PerformClick(), AnswerFile(withMark))
            WithAnswers(Sub() frm.ButtonWordExport.PerformClick(), AnswerFile(without))
        Finally
            System.Console.SetOut(console)
        End Try
        CloseMainWindow()

        ' The value appears only right after the bookmark. The template file itself stays
        ' unchanged.
        Assert.Contains("CO: [Value1]1234 ppm", shown.ToString())
        Assert.DoesNotContain("1234", shown.ToString().Replace("CO: [Value1]1234 ppm", ""))
        Assert.Equal("CO: [Value1] ppm", IO.File.ReadAllText(withMark))
    End Sub

End Class
