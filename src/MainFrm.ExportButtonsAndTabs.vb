' Exports selected or live measurement data as PDF or Excel through a local report, and keeps the
' measurement-data grid headers, chart tooltips, mean-value labels and pause state of the live
' display in step. Both export handlers follow the same path: they stop SekundenTimer, fill a
' 51-slot parameter array with PrepareExportOnlineMessung, choose the dialog filter from the
' selection, fill data tables through a helper, bind them to the embedded report by dataset name,
' render the whole file into a byte array, then write it through the dialog's stream and open it.
' SekundenTimer and IsPause are shared state: exports and btnBreak_Click turn the timer on or off,
' and it only restarts when IsPause is False. ShowedSelectionWarning and SelectionWarningCount
' carry the export warning state between RowsAdded events.
Imports System.IO
Imports System.Data.SqlServerCe
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Management
Imports System.Runtime.InteropServices
Imports System.Media
Imports System.Resources
Imports Microsoft.Reporting.WinForms

Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Serves two buttons and branches on the name of the clicked button: ButtonPdfExportPunkt
    ''' exports the selected rows as tables, and the other button renders the live
    ''' MessdatenBindingSource as it stands.
    ''' </summary>
    Private Sub ButtonPdfExportPunkt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPunktPdfExport.Click, ButtonPdfExportPunkt.Click
        Dim viewer As New Microsoft.Reporting.WinForms.ReportViewer
        Dim reportDataSource As Microsoft.Reporting.WinForms.ReportDataSource = Nothing
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = Nothing
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = Nothing

        Dim dtMessungenExcel As DataTable = Nothing
        Dim dtDatenExcel As DataTable = Nothing
        Dim dtMessorteExcel As DataTable = Nothing
        Dim sZiel As String
        ' Holds indices 0 to 50. PrepareExportOnlineMessung fills it first, and every later step
        ' reads or replaces entries in this same array.
        Dim Parameters(50) As ReportParameter
        Dim bytes As Byte()
        Dim btn As System.Windows.Forms.Button
        ' The direct cast works because only Button controls are wired to this handler.
        btn = CType(sender, Button)
        ' Live updates stop while the dialog is open and the report renders. They are turned back
        ' on at the end unless the display is paused, also when the dialog is cancelled.
        SekundenTimer.Enabled = False

        PrepareExportOnlineMessung(Parameters)

        Dim saveFileDialog As New SaveFileDialog()
        saveFileDialog.AddExtension = True

        '07.08.2012
        Dim i As Integer
        ' Counts the selected rows of the measurement-data grid. The count decides whether PDF is
        ' offered.
        Dim MessungCount = 0
        For i = 0 To MessdatenDataGridView.Rows.Count - 1
            If MessdatenDataGridView.Rows(i).Selected Then
                MessungCount = MessungCount + 1
            End If
        Next
        ' And binds tighter than Or, so PDF is offered when 1 to 10 rows are selected or when the
        ' other button was clicked. For example, 0 or 11 selected rows on ButtonPdfExportPunkt
        ' leave only the Excel filter.
        If (1 <= MessungCount) And (MessungCount <= 10) Or (btn.Name <> "ButtonPdfExportPunkt") Then
            saveFileDialog.DefaultExt = My.Resources.PdfExtension
            saveFileDialog.Filter = My.Resources.PdfExcelAllFilesFilter
        Else
            saveFileDialog.DefaultExt = My.Resources.ExcelExtension
            saveFileDialog.Filter = My.Resources.ExcelAllFilesFilter
        End If

        saveFileDialog.RestoreDirectory = True

        If (saveFileDialog.ShowDialog() = DialogResult.OK) Then

            If (btn.Name = "ButtonPdfExportPunkt") Then

                ' The format is chosen from the extension the user typed, not from the filter
                ' index, and the check ignores case.
                If saveFileDialog.FileName.ToLower.EndsWith("." & My.Resources.ExcelExtension.ToLower) Then
                    'Excel Export
                    dtMessungenExcel = Nothing
                    dtDatenExcel = Nothing
                    dtMessorteExcel = Nothing
                    ' Parameters(29) is read here because the Array.Resize below keeps only
                    ' element 0 and drops it.
                    sZiel = Parameters(29).Values(0)
                    PrepareExcelTable(Parameters, dtMessungenExcel, dtDatenExcel, dtMessorteExcel, sZiel)
                    ' After shrinking, only the single parameter set next reaches SetParameters.
                    Array.Resize(Parameters, 1)
                    Parameters(0) = New ReportParameter(My.Resources.NULL)

                    ' The names Messungen, Daten and Messorte must match the dataset names inside
                    ' the embedded report. A mismatch fails at Render.
                    reportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource("Messungen", dtMessungenExcel)
                    ReportDataSource1 = New Microsoft.Reporting.WinForms.ReportDataSource("Daten", dtDatenExcel)
                    ReportDataSource2 = New Microsoft.Reporting.WinForms.ReportDataSource("Messorte", dtMessorteExcel)
                    viewer.LocalReport.ReportEmbeddedResource = GetFormular_Messung()
                    ' Messungen is added later, at the common DataSources.Add below, so the Excel
                    ' path ends up with all three sources.
                    viewer.LocalReport.DataSources.Add(ReportDataSource2)
                    viewer.LocalReport.DataSources.Add(ReportDataSource1)
                Else

                    PrepareExportPunktMessungTabelle(Parameters, dtMessungenExcel)

                    reportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource("Messungen", dtMessungenExcel)
                    viewer.LocalReport.ReportEmbeddedResource = GetFormular_Report3()

                End If
            Else
                PrepareExportPunktMessungOnline(Parameters)
                ' The binding source is handed over directly, so the report shows the rows
                ' currently bound to the grid.
                reportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource("Messdaten", MessdatenBindingSource)
                viewer.LocalReport.ReportEmbeddedResource = GetFormular_Report3()
            End If

            viewer.LocalReport.DataSources.Add(reportDataSource)

            viewer.LocalReport.EnableExternalImages = True 'Logo
            viewer.LocalReport.SetParameters(Parameters)

            viewer.LocalReport.Refresh()
            ' Compares the last four characters of the chosen name with "." plus each extension.
            ' If neither matches, PDF stays the render format. The Excel case passes the EXCEL
            ' resource as the renderer's format name, not the extension.
            Dim sFileType As String = My.Resources.PdfExtension
            If saveFileDialog.FileName.Substring(saveFileDialog.FileName.Length - 4, 4).ToLower = "." & My.Resources.PdfExtension.ToLower Then sFileType = My.Resources.PdfExtension
            If saveFileDialog.FileName.Substring(saveFileDialog.FileName.Length - 4, 4).ToLower = "." & My.Resources.ExcelExtension.ToLower Then sFileType = My.Resources.EXCEL

            ' Render returns the complete document in memory. Nothing touches disk until the
            ' stream write below.
            bytes = viewer.LocalReport.Render(sFileType)
            Dim outputDocumentMap As Microsoft.Reporting.WinForms.DocumentMapNode = viewer.LocalReport.GetDocumentMap()
            Dim nTotalPages As Integer = viewer.LocalReport.GetTotalPages()


            ' Frees the sandbox domain the local report ran in. It must come after Render and the
            ' page queries, because those need the report.
            viewer.LocalReport.ReleaseSandboxAppDomain()

            Try
                Dim myStream As Stream
                ' OpenFile opens the chosen file for writing. If another program still holds it,
                ' the exception goes to the catch below, which reports the file as already open.
                myStream = saveFileDialog.OpenFile()
                If (Not myStream Is Nothing) Then
                    ' Code to write the stream goes here.
                    myStream.Write(bytes, 0, bytes.Length)
                    myStream.Close()

                    ' Opens the saved file in the application associated with its extension; under
                    ' Mono (Win32Exception) with the desktop's opener.
                    Try
                        System.Diagnostics.Process.Start(saveFileDialog.FileName)
                    Catch ex As System.ComponentModel.Win32Exception
                        ' The name is wrapped in quotes so a path with spaces reaches xdg-open as
                        ' one argument.
                        Process.Start("xdg-open", """" & saveFileDialog.FileName & """")
                    End Try


                End If
            Catch ex_ As Exception

                ' Any exception from opening, writing or launching the viewer leads to this same
                ' message.
                MessageBox.Show(My.Resources.FileAlreadyOpen, My.Resources.ErrorString, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        ' The timer is re-enabled on every path, including a cancelled dialog, unless the user has
        ' paused the display.
        bytes = Nothing
        SekundenTimer.Enabled = Not IsPause

    End Sub

    ''' <summary>
    ''' Exports the measurements selected in MessungenDataGridView, using the same dialog, render
    ''' and write steps as the point export. The Excel layout includes all three tables.
    ''' </summary>
    Private Sub ButtonPdfExportPunktMessungen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPdfExportPunktMessungen.Click
        Dim viewer As New Microsoft.Reporting.WinForms.ReportViewer
        Dim reportDataSource As Microsoft.Reporting.WinForms.ReportDataSource = Nothing
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = Nothing
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = Nothing

        Dim dtMessungenExcel As DataTable = Nothing
        Dim dtDatenExcel As DataTable = Nothing
        Dim dtMessorteExcel As DataTable = Nothing
        Dim Parameters(50) As ReportParameter
        Dim bytes As Byte()

        SekundenTimer.Enabled = False

        PrepareExportOnlineMessung(Parameters)

        Dim saveFileDialog As New SaveFileDialog()
        saveFileDialog.AddExtension = True

        '08.01.2013: Prüfen ob bereits Verlaufsmessungen ausgewählt sind
        Dim bIsContinousAvailable As Boolean = False
        ' The rows are typed as Object, so the Cells access is late-bound. Column 4 marks
        ' continuous measurements, matched against the resource text and two literal spellings.
        For Each dr As Object In MessungenDataGridView.SelectedRows
            If dr.Cells(4).Value = My.Resources.ContinousMeasurement Then bIsContinousAvailable = True
            If dr.Cells(4).Value = "Verlaufsmessung" Then bIsContinousAvailable = True
            If dr.Cells(4).Value = "Datalogger" Then bIsContinousAvailable = True
        Next

        ' More than 10 selected rows, or any continuous measurement, leaves only the Excel filter.
        ' For example, 3 rows where one is "Datalogger" still forces Excel.
        If MessungenDataGridView.SelectedRows.Count > 10 Or bIsContinousAvailable Then
            saveFileDialog.DefaultExt = My.Resources.ExcelExtension
            saveFileDialog.Filter = My.Resources.ExcelAllFilesFilter
        Else
            saveFileDialog.DefaultExt = My.Resources.PdfExtension
            saveFileDialog.Filter = My.Resources.PdfExcelAllFilesFilter
        End If

        saveFileDialog.RestoreDirectory = True

        If (saveFileDialog.ShowDialog() = DialogResult.OK) Then

            viewer.LocalReport.EnableExternalImages = True 'Logo


            ' Checks whether the file name ends with the Excel extension, ignoring case.
            ' Everything else goes to PDF.
            If saveFileDialog.FileName.ToLower.EndsWith("." & My.Resources.ExcelExtension.ToLower) Then
                ' Parameters(29) is passed here, before the resize below discards it.
                PrepareExcelTableMessungen(Parameters, dtMessungenExcel, dtDatenExcel, dtMessorteExcel, Parameters(29).Values(0))
                Array.Resize(Parameters, 1)
                ' The Excel report receives only the temperature unit, built from the setting, for
                ' example "°C".
                Parameters(0) = New ReportParameter("txtTempEinheit", "°" & My.Settings.TemperatureUnit)
                viewer.LocalReport.ReportEmbeddedResource = GetFormular_Messung()

                reportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource("Messungen", dtMessungenExcel)
                ReportDataSource1 = New Microsoft.Reporting.WinForms.ReportDataSource("Daten", dtDatenExcel)
                ReportDataSource2 = New Microsoft.Reporting.WinForms.ReportDataSource("Messorte", dtMessorteExcel)


                ' The three sources use the same names as the Excel path of the point export, so
                ' the same embedded report can bind them.
                viewer.LocalReport.DataSources.Add(ReportDataSource2)
                viewer.LocalReport.DataSources.Add(ReportDataSource1)
                viewer.LocalReport.DataSources.Add(reportDataSource)
                viewer.LocalReport.SetParameters(Parameters)
                viewer.LocalReport.Refresh()

                bytes = viewer.LocalReport.Render(My.Resources.EXCEL)
            Else
                PrepareExportPunktMessungMessungen(Parameters, dtMessungenExcel)
                viewer.LocalReport.ReportEmbeddedResource = GetFormular_Report3()

                reportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource("Messungen", dtMessungenExcel)
                viewer.LocalReport.DataSources.Add(reportDataSource)
                viewer.LocalReport.SetParameters(Parameters)
                viewer.LocalReport.Refresh()


                ' The PDF extension resource is passed as the render format name.
                bytes = viewer.LocalReport.Render(My.Resources.PdfExtension)
            End If

            Dim outputDocumentMap As Microsoft.Reporting.WinForms.DocumentMapNode = viewer.LocalReport.GetDocumentMap()
            Dim nTotalPages As Integer = viewer.LocalReport.GetTotalPages()

            viewer.LocalReport.ReleaseSandboxAppDomain()

            Try
                Dim myStream As Stream
                myStream = saveFileDialog.OpenFile()
                If (Not myStream Is Nothing) Then
                    ' Code to write the stream goes here.
                    myStream.Write(bytes, 0, bytes.Length)
                    myStream.Close()

                    Try
                        System.Diagnostics.Process.Start(saveFileDialog.FileName)
                    Catch ex As System.ComponentModel.Win32Exception
                        Process.Start("xdg-open", """" & saveFileDialog.FileName & """")
                    End Try

                End If
            Catch ex_ As Exception
                MessageBox.Show(My.Resources.FileAlreadyOpen, My.Resources.ErrorString, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        bytes = Nothing
        SekundenTimer.Enabled = Not IsPause
    End Sub

    ''' <summary>
    ''' Commits pending edits before the tab changes. For each grid, the cell edit is pushed into
    ''' its row first, then the binding source commits that row to the list. After that, headers and
    ''' input permissions are refreshed for the new tab.
    ''' </summary>
    Private Sub MainTabControl_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles MainTabControl.Selecting
        'Bei Kunde oder der Messstelle muss auch immer gespeichert werden

        KundenDataGridView.EndEdit()
        KundenBindingSource.EndEdit()

        MessungenDataGridView.EndEdit()
        MessungenBindingSource.EndEdit()

        MessorteDataGridView.EndEdit()
        MessorteBindingSource.EndEdit()

        RefreshEinheit1()
        PrüfeEingabefreigabeMessorte()
        PrüfeEingabefreigabeKunden()

    End Sub

    ''' <summary>
    ''' A different measurement selection can change which measurement-data rows are bound, so the
    ''' unit headers are rebuilt.
    ''' </summary>
    Private Sub MessungenDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MessungenDataGridView.SelectionChanged
        RefreshEinheit1()
    End Sub

    ''' <summary>
    ''' Rebuilds the measurement-data column headers from the unit code and O2 share of the first
    ''' row only. It does nothing when the grid is empty.
    ''' </summary>
    Public Sub RefreshEinheit1()
        Dim sEinheit1 As String = ""
        Dim sTemp As String
        Dim sO2Anteil As Double
        If MessdatenDataGridView.Rows.Count > 0 Then
            sTemp = MessdatenDataGridView.Rows(0).Cells(My.Resources.Einheit1Index).Value.ToString
            ' A DBNull O2 share counts as 0.
            sO2Anteil = If(IsDBNull(MessdatenDataGridView.Rows(0).Cells("DataGridViewTextBoxColumn51").Value), 0, MessdatenDataGridView.Rows(0).Cells("DataGridViewTextBoxColumn51").Value)

            ' Codes 0 and 4 give ppm, 1 and 5 MgM3, 2 MgKwh0 and 3 MgMJ. Any other code leaves the
            ' unit empty, which produces "[]" in the headers.
            If sTemp = "0" Then sEinheit1 = "ppm"
            If sTemp = "1" Then sEinheit1 = My.Resources.MgM3
            If sTemp = "2" Then sEinheit1 = My.Resources.MgKwh0
            If sTemp = "3" Then sEinheit1 = My.Resources.MgMJ
            If sTemp = "4" Then sEinheit1 = "ppm"
            If sTemp = "5" Then sEinheit1 = My.Resources.MgM3
            MessdatenDataGridView.Columns(My.Resources.COEinheit1).HeaderText = My.Resources.CO & " [" & sEinheit1 & "]"
            MessdatenDataGridView.Columns(My.Resources.NOEinheit1).HeaderText = My.Resources.NO & " [" & sEinheit1 & "]"
            MessdatenDataGridView.Columns(My.Resources.NO2Einheit1).HeaderText = My.Resources.NO2 & " [" & sEinheit1 & "]"
            MessdatenDataGridView.Columns(My.Resources.NOxEinheit1).HeaderText = My.Resources.NOx & " [" & sEinheit1 & "]"
            MessdatenDataGridView.Columns(My.Resources.SO2Einheit1).HeaderText = My.Resources.SO2 & " [" & sEinheit1 & "]"
            MessdatenDataGridView.Columns("H2_Einheit1").HeaderText = "H2 [" & sEinheit1 & "]"
            MessdatenDataGridView.Columns("S6_Einheit1").HeaderText = "S6 [" & sEinheit1 & "]"

            ' When the first row is marked "N", the O2 share and "%" are appended. For example,
            ' code 1 with O2 3 gives "CO [<MgM3>]3%".
            If Not IsDBNull(MessdatenDataGridView.Rows(0).Cells("Normiert").Value) Then
                If MessdatenDataGridView.Rows(0).Cells("Normiert").Value = "N" Then

                    MessdatenDataGridView.Columns(My.Resources.COEinheit1).HeaderText = My.Resources.CO & " [" & sEinheit1 & "]" & sO2Anteil.ToString & "%"
                    MessdatenDataGridView.Columns(My.Resources.NOEinheit1).HeaderText = My.Resources.NO & " [" & sEinheit1 & "]" & sO2Anteil.ToString & "%"
                    MessdatenDataGridView.Columns(My.Resources.NO2Einheit1).HeaderText = My.Resources.NO2 & " [" & sEinheit1 & "]" & sO2Anteil.ToString & "%"
                    MessdatenDataGridView.Columns(My.Resources.NOxEinheit1).HeaderText = My.Resources.NOx & " [" & sEinheit1 & "]" & sO2Anteil.ToString & "%"
                    MessdatenDataGridView.Columns(My.Resources.SO2Einheit1).HeaderText = My.Resources.SO2 & " [" & sEinheit1 & "]" & sO2Anteil.ToString & "%"

                    MessdatenDataGridView.Columns("H2_Einheit1").HeaderText = "H2 [" & sEinheit1 & "]" & sO2Anteil.ToString & "%"
                    MessdatenDataGridView.Columns("S6_Einheit1").HeaderText = "S6 [" & sEinheit1 & "]" & sO2Anteil.ToString & "%"
                End If
            End If


            ' This block runs last, so codes 2 and 3 always end with "0%" and override the O2
            ' suffix set above.
            If sTemp = "2" Or sTemp = "3" Then
                MessdatenDataGridView.Columns(My.Resources.COEinheit1).HeaderText = My.Resources.CO & " [" & sEinheit1 & "]" & "0%"
                MessdatenDataGridView.Columns(My.Resources.NOEinheit1).HeaderText = My.Resources.NO & " [" & sEinheit1 & "]" & "0%"
                MessdatenDataGridView.Columns(My.Resources.NO2Einheit1).HeaderText = My.Resources.NO2 & " [" & sEinheit1 & "]" & "0%"
                MessdatenDataGridView.Columns(My.Resources.NOxEinheit1).HeaderText = My.Resources.NOx & " [" & sEinheit1 & "]" & "0%"
                MessdatenDataGridView.Columns(My.Resources.SO2Einheit1).HeaderText = My.Resources.SO2 & " [" & sEinheit1 & "]" & "0%"

                MessdatenDataGridView.Columns("H2_Einheit1").HeaderText = "H2" & "[" & sEinheit1 & "]" & "0%"
                MessdatenDataGridView.Columns("S6_Einheit1").HeaderText = "S6" & "[" & sEinheit1 & "]" & "0%"
            End If
            ' Temperature headers take their unit from the settings, not from the row data, and
            ' are set whenever the grid has rows.
            MessdatenDataGridView.Columns("DGV_Temp_Gas").HeaderText = My.Resources.TempGas & " [°" & My.Settings.TemperatureUnit & "]"
            MessdatenDataGridView.Columns("DGV_Temp_Luft").HeaderText = My.Resources.TempAir & " [°" & My.Settings.TemperatureUnit & "]"
            MessdatenDataGridView.Columns("DGV_Temp_Kessel").HeaderText = My.Resources.TempBoiler & " [°" & My.Settings.TemperatureUnit & "]"
            MessdatenDataGridView.Columns("DGV_Taupunkt").HeaderText = My.Resources.Taupunkt & " [°" & My.Settings.TemperatureUnit & "]"
            MessdatenDataGridView.Columns("DGV_Temp1_DeltaT").HeaderText = "T1 delta T" & " [°" & My.Settings.TemperatureUnit & "]"
            MessdatenDataGridView.Columns("DGV_Temp2_DeltaT").HeaderText = "T2 delta T" & " [°" & My.Settings.TemperatureUnit & "]"
        End If
    End Sub

    ''' <summary>
    ''' Shows a tooltip only over data points, and skips the series named by the NULL resource.
    ''' </summary>
    Private Sub OnlineChart_GetToolTipText(ByVal sender As Object, ByVal e As System.Windows.Forms.DataVisualization.Charting.ToolTipEventArgs) Handles OnlineChart.GetToolTipText
        If e.HitTestResult.ChartElementType = System.Windows.Forms.DataVisualization.Charting.ChartElementType.DataPoint Then
            If e.HitTestResult.Series.Name <> My.Resources.NULL Then
                Dim i As Integer = e.HitTestResult.PointIndex
                Dim dp As System.Windows.Forms.DataVisualization.Charting.DataPoint = e.HitTestResult.Series.Points(i)
                ' OnlineChart points keep the timestamp as an OLE Automation date in the second Y
                ' value. The tooltip reads "time : series | value", so a value of 12.34 shows as
                ' 12.3.
                e.Text = String.Format("{1} : {0} | {2:F1}", e.HitTestResult.Series.Name, Date.FromOADate(dp.YValues(1)), dp.YValues(0))
            End If

        End If
    End Sub

    Private Sub DisplayData_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles DisplayData.DoWork

    End Sub

    ''' <summary>
    ''' Unlike the live chart, these points keep the timestamp in X. The legend text names the
    ''' series, and the value is shown with three decimals, so 0.12345 becomes 0.123.
    ''' </summary>
    Private Sub MeasurementsChart_GetToolTipText(ByVal sender As Object, ByVal e As System.Windows.Forms.DataVisualization.Charting.ToolTipEventArgs) Handles MeasurementsChart.GetToolTipText
        If e.HitTestResult.ChartElementType = System.Windows.Forms.DataVisualization.Charting.ChartElementType.DataPoint Then
            Dim i As Integer = e.HitTestResult.PointIndex
            Dim dp As System.Windows.Forms.DataVisualization.Charting.DataPoint = e.HitTestResult.Series.Points(i)
            e.Text = String.Format("{1} : {0} | {2:F3}", e.HitTestResult.Series.LegendText, Date.FromOADate(dp.XValue), dp.YValues(0))
        End If
    End Sub

    ''' <summary>
    ''' For each checkbox in chkMessdata, it finds the grid column whose header equals the checkbox
    ''' label and writes the arithmetic mean of its non-null cells back into the label.
    ''' </summary>
    Private Sub btnMedianvalue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMedianvalue.Click
        Dim nCount As Integer
        Dim nSum As Double = 0
        Dim nValue As Double = 0
        Dim arr() As String

        Dim nIndex As Integer
        Dim strCheck As String

        For Each chk As System.Windows.Forms.CheckBox In chkMessdata
            nSum = 0
            nValue = 0
            nCount = 0
            ' Splits the label to remove any " M: value" suffix from an earlier run. This lets the
            ' button be pressed again and still find the column.
            arr = chk.Text.Split(" ")
            strCheck = ""
            ' Keeps two words when the second is not "M:". For example, "CO [ppm] M: 12,00" gives
            ' "CO [ppm]", while "O2 M: 3" gives "O2".
            If arr.Length > 1 AndAlso arr(1) <> "M:" Then
                strCheck = arr(0) & " " & arr(1)
            Else
                strCheck = arr(0)
            End If

            nIndex = -1
            ' If several headers match, the last matching column is used.
            For i = 0 To MessdatenDataGridView.ColumnCount - 1
                If MessdatenDataGridView.Columns(i).HeaderText = strCheck Then
                    nIndex = i
                End If
            Next

            For j = 0 To MessdatenDataGridView.RowCount - 1
                ' Cells that cannot be added as numbers are skipped silently. With no matching
                ' column, Cells(-1) throws on every row, so the count stays 0.
                Try
                    If Not MessdatenDataGridView.Rows(j).Cells(nIndex).Value Is DBNull.Value Then
                        nSum += MessdatenDataGridView.Rows(j).Cells(nIndex).Value
                        nCount += 1
                    End If

                Catch ex As Exception

                End Try
            Next j
            If nCount > 0 Then
                ' For example, cells 2, 4 and DBNull give 6 / 2 = 3, shown as "3.00" in the
                ' current culture's N2 format.
                nValue = nSum / nCount
            Else
                nValue = 0
            End If
            If nIndex >= 0 Then chk.Text = String.Format("{0} M: {1:N2}", strCheck, nValue)
            ' A label with no matching column gets the EmptyValue placeholder instead of a number.
            If nIndex < 0 Then chk.Text = String.Format("{0} M: " & My.Resources.EmptyValue, strCheck)
        Next

    End Sub

    Private Sub VerlaufsmessungVonKarteEinlesenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerlaufsmessungVonKarteEinlesenToolStripMenuItem.Click
        'Prüfen ob der Messort bereits eingegeben wurde
        If PrüfeAufMessort() Then
            ' Reading starts only when PrüfeAufMessort returns True.
            NeueMessungFrm.ReadContinousCalculation()

        End If
    End Sub

    ''' <summary>
    ''' MedianA is always emptied. The chart points are cleared only if the user confirms in
    ''' ClearOnlinechart.
    ''' </summary>
    Private Sub ChkMedian_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkMedian.CheckedChanged
        MedianA.Clear()
        ClearOnlinechart()
    End Sub

    ''' <summary>
    ''' Asks for confirmation and, only on OK, removes the points of every OnlineChart series. The
    ''' series themselves stay.
    ''' </summary>
    Public Sub ClearOnlinechart()

        Dim nResult As DialogResult
        nResult = MessageBox.Show(My.Resources.ClearOnlinedisplayQuestion, "", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
        If nResult = Windows.Forms.DialogResult.OK Then
            For i As Integer = 0 To OnlineChart.Series.Count - 1
                OnlineChart.Series(i).Points.Clear()
            Next i
        End If

    End Sub

    ''' <summary>
    ''' When several measurements are selected and more than one data row is bound, it disables the
    ''' measurement export and warns once. It stores the selection size at that moment.
    ''' </summary>
    Private Sub MessdatenDataGridView_RowsAdded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles MessdatenDataGridView.RowsAdded

        If MessungenDataGridView.SelectedRows.Count > 1 Then
            If MessdatenBindingSource.Count > 1 Then

                ButtonPdfExportPunktMessungen.Enabled = False
                If Not ShowedSelectionWarning Then
                    MessageBox.Show(My.Resources.WarningExportContinuousMeasurementAndPointMeasurement, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ShowedSelectionWarning = True
                    SelectionWarningCount = MessungenDataGridView.SelectedRows.Count
                End If
            Else


            End If
        Else


        End If
        ' Re-enables the export once the selection is smaller than the stored size. For example, a
        ' warning at 3 selected rows is lifted at 2. While the count is 0, this never fires.
        If MessungenDataGridView.SelectedRows.Count < SelectionWarningCount Then
            ButtonPdfExportPunktMessungen.Enabled = True
            ShowedSelectionWarning = False
            SelectionWarningCount = 0
        End If
    End Sub

    ''' <summary>
    ''' Toggles pause. Setting IsPause also stops the export handlers from restarting the timer.
    ''' </summary>
    Private Sub btnBreak_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBreak.Click
        If Not IsPause Then

            btnBreak.Text = My.Resources.ContinueString
            SekundenTimer.Enabled = False
            IsPause = True


        Else
            btnBreak.Text = My.Resources.Pause
            SekundenTimer.Enabled = True
            IsPause = False
            ' Resuming offers to clear the chart, so the new live points do not join the data
            ' recorded before the pause.
            ClearOnlinechart()
        End If
    End Sub

End Class
