Imports System.Runtime.InteropServices
Imports System.IO

Imports System.Drawing.Printing
Imports System.Threading
Imports Microsoft.Reporting.WinForms


Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills parameters and a 39-row table with one column per selected stored measurement.
    ''' Parameter must arrive with at least 29 entries, because index 28 is written before the array
    ''' is grown to 44 entries (0..43).
    ''' </summary>
    Private Sub PrepareExportPunktMessungMessungen(ByRef Parameter() As ReportParameter, ByRef Messungen As DataTable)
        Dim ElementCnt As Integer      ' Zählvariable für Elemente der Tabelle
        Dim row As DataRow          ' Zählvariable für Zeilen der Tabelle
        Dim RowNr As Integer = 0    ' Zeilen Offset auf der Seite
        Dim EinheitText1 As String
        Parameter(28) = New ReportParameter("txtReportTitle", My.Resources.MeasurementResult)
        ReDim Preserve Parameter(43)
        Dim MessungNamen(10) As String             'Messungnamen einlesen
        Dim IndexMessNamen As Integer = 0
        ' Names are taken from the last selected row backwards. With three selected rows,
        ' MessungNamen(0..2) get SelectedRows(2), (1) and (0), and the rest stay Nothing. When
        ' more than ten rows are selected, only ten names are taken.
        For i As Integer = 9 To 0 Step -1
            If MessungenDataGridView.SelectedRows.Count > i Then
                MessungNamen(IndexMessNamen) = MessungenDataGridView.SelectedRows(i).Cells(0).Value.ToString
                IndexMessNamen += 1
            End If
        Next
        Try
            Parameter(33) = New ReportParameter("Messung1Name", MessungNamen(0))
            Parameter(34) = New ReportParameter("Messung2Name", MessungNamen(1))
            Parameter(35) = New ReportParameter("Messung3Name", MessungNamen(2))
            Parameter(36) = New ReportParameter("Messung4Name", MessungNamen(3))
            Parameter(37) = New ReportParameter("Messung5Name", MessungNamen(4))
            Parameter(38) = New ReportParameter("Messung6Name", MessungNamen(5))
            Parameter(39) = New ReportParameter("Messung7Name", MessungNamen(6))
            Parameter(40) = New ReportParameter("Messung8Name", MessungNamen(7))
            Parameter(41) = New ReportParameter("Messung9Name", MessungNamen(8))
            Parameter(42) = New ReportParameter("Messung10Name", MessungNamen(9))
            Parameter(43) = New ReportParameter("txtTempEinheit", "°" & My.Settings.TemperatureUnit)

        Catch ex As Exception
            For j = 32 To 40
                If MessungNamen(j) = "" Then
                    ReDim Preserve Parameter(j - 1)
                    Exit For
                End If
            Next
        End Try
        'Messdaten einlesen
        Messungen = New DataTable("Messungen")
        ' One column is added per selected row, named Messung1 to MessungN, even when that is more
        ' than ten.
        For i As Integer = 1 To MessungenDataGridView.SelectedRows.Count
            Messungen.Columns.Add("Messung" & i.ToString, GetType(String))
        Next
        ' All 39 rows (0..38) are created before filling, because the loop below writes cells by
        ' fixed row index.
        For index = 0 To 38            'Tabelle Kopieren
            row = Messungen.NewRow
            Messungen.Rows.Add(row)
        Next
        EinheitText1 = My.Resources.MgM3
        ' This default unit stands when no selected row is a point measurement; each processed
        ' measurement overwrites it.
        Parameter(32) = New ReportParameter("BerechneteEinheit", EinheitText1, True)
        ' Columns are filled from the last one down while SelectedRows is walked forward, so
        ' SelectedRows(0) lands in the last column. This matches the reversed name order above.
        Dim Messungsindex As Integer = MessungenDataGridView.SelectedRows.Count - 1
        For Each item As DataGridViewRow In MessungenDataGridView.SelectedRows
            ' Moving the parent binding source to the row's index makes MessdatenBindingSource
            ' list that measurement's data.
            MessungenBindingSource.Position = item.Index
            If item.Cells(4).Value <> My.Resources.ContinousMeasurement Then    'testen ob es eine Punktmessung ist
                ' Only the first data row of the measurement is exported, because Exit For leaves
                ' after one pass.
                For Each source As DataRowView In MessdatenBindingSource
                    Dim DateValue As Date
                    ' If the text does not parse, DateValue keeps Date's default value, so the
                    ' report shows 01.01.01 and midnight.
                    Date.TryParse(item.Cells(3).Value.ToString, DateValue)

                    Messungen.Rows(35).Item(Messungsindex) = source("Reserved_N1")                                              '36. Zeile ist Reserve1
                    Messungen.Rows(36).Item(Messungsindex) = source("Reserved_N2")                                              '37. Zeile ist Reserve2
                    Messungen.Rows(37).Item(Messungsindex) = OilDerivateToString(source.Row("Ölderivat_Index").ToString)        '38. Zeile ist Ölderivat index
                    Dim CString As String = ""
                    CString = RussZahlToString(source.Row("Russzahl_1").ToString, source.Row("Russzahl_2").ToString, source.Row("Russzahl_3").ToString)
                    Messungen.Rows(38).Item(Messungsindex) = CString


                    Messungen.Rows(0).Item(Messungsindex) = DateValue.ToString("dd.MM.yy")                               'Einfüllen von Datum und Zeit der gewehlten Messung
                    Messungen.Rows(1).Item(Messungsindex) = DateValue.ToString("T")
                    Dim BrennstoffText As String = CType(source.Row("Brennstoff_Text"), String) 'Einlesen des Brennsotffnames
                    ' Fuel names are cut to 9 characters for the report page; a 12-character name
                    ' keeps its first 9.
                    If BrennstoffText.Length > 9 Then                                               'Brennstoff verküren für Rdlc Seite
                        BrennstoffText = BrennstoffText.Remove(9)
                    End If
                    ' Unit indexes 1 and 5 both map to mg/m³. Any other value keeps the previous
                    ' text, so the unit of the last point measurement processed is the one
                    ' BerechneteEinheit gets.
                    If source.Row(My.Resources.Einheit1Index) = 0 Then EinheitText1 = My.Resources.Ppm                  'einstellen der Einzelmesseinheit
                    If source.Row(My.Resources.Einheit1Index) = 1 Then EinheitText1 = My.Resources.MgM3
                    If source.Row(My.Resources.Einheit1Index) = 2 Then EinheitText1 = My.Resources.MgKwh0
                    If source.Row(My.Resources.Einheit1Index) = 3 Then EinheitText1 = My.Resources.MgMJ
                    If source.Row(My.Resources.Einheit1Index) = 4 Then EinheitText1 = My.Resources.PpmN
                    If source.Row(My.Resources.Einheit1Index) = 5 Then EinheitText1 = My.Resources.MgM3

                    Parameter(32) = New ReportParameter("BerechneteEinheit", EinheitText1, True)
                    Messungen.Rows(2).Item(Messungsindex) = BrennstoffText                                              '3. Zeile ist Name
                    Messungen.Rows(3).Item(Messungsindex) = source.Row(My.Resources.O2)                                 '4. Zeile ist O2
                    ' The O2 reference row is filled only for unit indexes 4 and 5; all other
                    ' units leave it empty.
                    If source.Row(My.Resources.Einheit1Index) = 4 Or source.Row(My.Resources.Einheit1Index) = 5 Then
                        Messungen.Rows(4).Item(Messungsindex) = source.Row(My.Resources.O2Bezug)                             '5. Zeile ist O2Bezug
                    Else
                        Messungen.Rows(4).Item(Messungsindex) = ""                             '5. Zeile ist O2Bezug
                    End If
                    Messungen.Rows(5).Item(Messungsindex) = source.Row("CO")                                          '6. Zeile is CO
                    Messungen.Rows(6).Item(Messungsindex) = source.Row("CO_Einheit1")                                 '7. Zeile ist CO Einheit
                    Messungen.Rows(7).Item(Messungsindex) = source.Row("NO")                                          '8. Zeile is NO
                    Messungen.Rows(8).Item(Messungsindex) = source.Row("NO_Einheit1")                                 '9. Zeile ist NO Einheit
                    Messungen.Rows(9).Item(Messungsindex) = source.Row("NO2")                                         '10. Zeile ist NO2
                    Messungen.Rows(10).Item(Messungsindex) = source.Row("NO2_Einheit1")
                    Messungen.Rows(11).Item(Messungsindex) = source.Row("NOx_Einheit1")
                    Messungen.Rows(12).Item(Messungsindex) = source.Row("SO2")
                    Messungen.Rows(13).Item(Messungsindex) = source.Row("SO2_Einheit1")
                    Messungen.Rows(14).Item(Messungsindex) = source.Row("H2")
                    Messungen.Rows(15).Item(Messungsindex) = source.Row("H2_Einheit1")
                    Messungen.Rows(16).Item(Messungsindex) = source.Row("S6")
                    Messungen.Rows(17).Item(Messungsindex) = source.Row("S6_Einheit1")
                    Messungen.Rows(18).Item(Messungsindex) = source.Row("CxHy")
                    Messungen.Rows(19).Item(Messungsindex) = source.Row("Temp_Gas")                                 '19. Zeile ist Temp Gas
                    Messungen.Rows(20).Item(Messungsindex) = source.Row("Temp_Luft")                                 '20. Zeile ist Temp Luft
                    Messungen.Rows(21).Item(Messungsindex) = source.Row("Temp_Kessel")                               '21. Zeile ist Temp Kessel
                    Messungen.Rows(22).Item(Messungsindex) = source.Row("Luftdruck")                                 '22. Zeile ist Luftdruck
                    Messungen.Rows(23).Item(Messungsindex) = source.Row("CO2")                                            '23. Zeile ist CO2
                    Messungen.Rows(24).Item(Messungsindex) = source.Row("Lambda")
                    Messungen.Rows(25).Item(Messungsindex) = source.Row("Verluste")
                    Messungen.Rows(26).Item(Messungsindex) = source.Row("Eta")
                    Messungen.Rows(27).Item(Messungsindex) = source.Row("Taupunkt")
                    Messungen.Rows(28).Item(Messungsindex) = source.Row("Zug")
                    Messungen.Rows(29).Item(Messungsindex) = source.Row("CO_Umgebung")                                      '29. Zeile ist Raumluft Co
                    Messungen.Rows(30).Item(Messungsindex) = source.Row("O2_Ring")
                    Messungen.Rows(31).Item(Messungsindex) = source.Row("Flow")
                    Messungen.Rows(32).Item(Messungsindex) = source.Row("Temp1_DeltaT")
                    Messungen.Rows(33).Item(Messungsindex) = source.Row("Temp2_DeltaT")
                    Messungen.Rows(34).Item(Messungsindex) = source("Seriennummer")
                    Exit For
                Next
            End If
            Messungsindex -= 1  'Messungsvariable runtersetzen
        Next
    End Sub  'Einstellungen nicht in Report übernehmen 
    Private Sub PrepareExportPunktMessungOnline(ByRef Parameter() As ReportParameter)

        ' Grows the array to 57 entries (0..56), so the online values from index 32 up fit beside
        ' the 32 entries the caller allocates.
        ReDim Preserve Parameter(56)        'DGV auf Report einstellen

        Dim Dnow As Date = Date.Now         'Aktuelle Zeit für Überschrift
        ' The title uses the current culture's short date pattern and long time pattern.
        Parameter(28) = New ReportParameter("txtReportTitle", String.Concat({My.Resources.PointmeasurementFrom, Date.Now.ToString("d"), My.Resources.At, Dnow.ToString("T"), My.Resources.oClock}))

        ' Grid rows follow the shown codes that ReadData_DoWork polls: 0 O2, 1 CO, 3 NO, 5 NO2, 8 SO2,
        ' 10 H2, 11 H2 converted, 12 S6, 13 S6 converted, 14 CxHy, 17 pressure, 18 CO2, 19 lambda,
        ' 20 losses, 21 efficiency, 22 dew point, 23 draught, 24 flow.
        ' Ratio that rescales a measured concentration from the O2 in row 0 to the device's reference
        ' O2 (NOXReferenz, in tenths). With reference 3 and O2 9 it is (21 - 3) / (21 - 9) = 1.5. If
        ' row 0 holds 21 the divisor is zero, and Double division then gives Infinity or NaN instead
        ' of throwing.
        Dim Faktor As Double = (21 - NOXReferenz / 10) / (21 - CDbl(OnlineDataGrid.Rows(0).Cells(1).Value.ToString))        'Faktor für Mg/m3
        Dim EinheitText1 As String

        Dim CO_Wert0 As Double = 0      'Mg/m3 Werte
        Dim NO_Wert0 As Double = 0
        Dim NO2_Wert0 As Double = 0
        Dim SO2_Wert0 As Double = 0
        Dim CxHy_Wert0 As Double = 0
        Dim H2_Wert0 As Double = 0
        Dim S6_Wert0 As Double = 0

        ' From here until On Error GoTo 0, a failing line is skipped and execution goes on, so a
        ' cell that does not convert leaves its value at 0, and a mg value whose ppm cell does not
        ' convert keeps its placeholder. Any error after On Error GoTo 0
        ' propagates out of the method.
        On Error Resume Next
        CO_Wert0 = CDbl(OnlineDataGrid.Rows(1).Cells(1).Value)      'Mg/m3 Werte Einlesen
        NO_Wert0 = CDbl(OnlineDataGrid.Rows(3).Cells(1).Value)
        NO2_Wert0 = CDbl(OnlineDataGrid.Rows(5).Cells(1).Value)
        SO2_Wert0 = CDbl(OnlineDataGrid.Rows(8).Cells(1).Value)
        CxHy_Wert0 = CDbl(OnlineDataGrid.Rows(14).Cells(1).Value)
        H2_Wert0 = CDbl(OnlineDataGrid.Rows(11).Cells(1).Value)
        S6_Wert0 = CDbl(OnlineDataGrid.Rows(13).Cells(1).Value)

        'ppm Werte Einstellen 
        'Hauptmessdaten 
        EinheitText1 = My.Resources.MgM3
        Parameter(56) = New ReportParameter("BerechneteEinheit", EinheitText1)
        ' These are placeholders for the mg values; the calculated values below replace them.
        Parameter(44) = New ReportParameter("txtValueCOmg", My.Resources.EmptyValue)
        Parameter(45) = New ReportParameter("txtValueNOmg", My.Resources.EmptyValue)
        Parameter(46) = New ReportParameter("txtValueNO2mg", My.Resources.EmptyValue)
        Parameter(47) = New ReportParameter("txtValueSO2mg", My.Resources.EmptyValue)
        Parameter(48) = New ReportParameter("txtValueCxHymg", My.Resources.EmptyValue)
        Parameter(32) = New ReportParameter("txtValueO2Proz", OnlineDataGrid.Rows(0).Cells(1).Value.ToString & "%")           'Messdaten Einfüllen
        Parameter(33) = New ReportParameter("txtValueCO2Proz", OnlineDataGrid.Rows(18).Cells(1).Value.ToString & "%")
        Parameter(34) = New ReportParameter("txtValueLambda", OnlineDataGrid.Rows(19).Cells(1).Value.ToString)
        Parameter(35) = New ReportParameter("txtValueVerluste", OnlineDataGrid.Rows(20).Cells(1).Value.ToString & "%")
        Parameter(36) = New ReportParameter("txtValueETA", OnlineDataGrid.Rows(21).Cells(1).Value.ToString & "%")

        Parameter(37) = New ReportParameter("txtValueCOppm", OnlineDataGrid.Rows(1).Cells(1).Value.ToString & My.Resources.Ppm)       'Ppm Messdaten
        Parameter(38) = New ReportParameter("txtValueNOppm", OnlineDataGrid.Rows(3).Cells(1).Value.ToString & My.Resources.Ppm)
        Parameter(39) = New ReportParameter("txtValueNO2ppm", OnlineDataGrid.Rows(5).Cells(1).Value.ToString & My.Resources.Ppm)
        Parameter(40) = New ReportParameter("txtValueSO2ppm", OnlineDataGrid.Rows(8).Cells(1).Value.ToString & My.Resources.Ppm)
        Parameter(41) = New ReportParameter("txtValueCxHyppm", OnlineDataGrid.Rows(14).Cells(1).Value.ToString & My.Resources.Ppm)
        Parameter(42) = New ReportParameter("txtValueH2ppm", OnlineDataGrid.Rows(10).Cells(1).Value.ToString & My.Resources.Ppm)      'H2 Ppm
        Parameter(43) = New ReportParameter("txtValueS6ppm", OnlineDataGrid.Rows(12).Cells(1).Value.ToString & My.Resources.Ppm)      'S6 Ppm


        Parameter(44) = New ReportParameter("txtValueCOmg", (System.Convert.ToDouble(OnlineDataGrid.Rows(1).Cells(1).Value.ToString) * 1.25 * Faktor).ToString + EinheitText1)
        Parameter(45) = New ReportParameter("txtValueNOmg", (System.Convert.ToDouble(OnlineDataGrid.Rows(3).Cells(1).Value.ToString) * 1.34 * Faktor).ToString + EinheitText1)
        Parameter(46) = New ReportParameter("txtValueNO2mg", (System.Convert.ToDouble(OnlineDataGrid.Rows(5).Cells(1).Value.ToString) * 2.05 * Faktor).ToString + EinheitText1)
        Parameter(47) = New ReportParameter("txtValueSO2mg", (System.Convert.ToDouble(OnlineDataGrid.Rows(8).Cells(1).Value.ToString) * 2.86 * Faktor).ToString + EinheitText1)
        Parameter(48) = New ReportParameter("txtValueCxHymg", (System.Convert.ToDouble(OnlineDataGrid.Rows(14).Cells(1).Value.ToString) * 1.96 * Faktor).ToString + EinheitText1)
        On Error GoTo 0

        ' The H2 and S6 mg values come straight from the device's converted rows, without a factor
        ' or O2 rescaling.
        Parameter(49) = New ReportParameter("txtValueH2mg", OnlineDataGrid.Rows(11).Cells(1).Value.ToString & EinheitText1)      'H2 mg
        Parameter(50) = New ReportParameter("txtValueS6mg", OnlineDataGrid.Rows(13).Cells(1).Value.ToString & EinheitText1)      'S6 mg

        Parameter(51) = New ReportParameter("txtValueBezugO2proz", (NOXReferenz / 10).ToString & "%")
        Parameter(52) = New ReportParameter("txtValueZug", OnlineDataGrid.Rows(23).Cells(1).Value.ToString & My.Resources.HPa)
        Parameter(53) = New ReportParameter("txtValueLuftdruck", OnlineDataGrid.Rows(17).Cells(1).Value.ToString & My.Resources.HPa)
        Parameter(54) = New ReportParameter("txtValueTaupunkt", OnlineDataGrid.Rows(22).Cells(1).Value.ToString & My.Resources.DegreesC)
        Parameter(55) = New ReportParameter("txtValueFlow", OnlineDataGrid.Rows(24).Cells(1).Value.ToString & My.Resources.MS)            'Flow einfüllen
    End Sub 'Einstellungen nicht in Report übernehmen 
    Private Sub GetMeasurementDiagramm() 'Nur Export
        Dim memoryImage As Drawing.Bitmap
        Dim Bild As Rectangle
        memoryImage = New Drawing.Bitmap(MeasurementsChart.Width, MeasurementsChart.Height)
        Bild.Size = MeasurementsChart.Size
        MeasurementsChart.DrawToBitmap(memoryImage, Bild)
        ' Both diagram methods write the same file in the startup folder, so each export
        ' overwrites the previous image. Path.Combine, because libgdiplus (Mono) takes a backslash as part of the name.
        memoryImage.Save(IO.Path.Combine(System.Windows.Forms.Application.StartupPath, "Diagramm.Bmp"))
    End Sub
    Private Sub GetOnlineDiagramm()  'Nur Export
        Dim memoryImage As Drawing.Bitmap
        Dim Bild As Rectangle
        memoryImage = New Drawing.Bitmap(OnlineChart.Width, OnlineChart.Height)
        Bild.Size = OnlineChart.Size
        OnlineChart.DrawToBitmap(memoryImage, Bild)
        memoryImage.Save(IO.Path.Combine(System.Windows.Forms.Application.StartupPath, "Diagramm.Bmp"))
    End Sub
    Public Function GetFormular_Report1() As String
        ' A culture tag containing "de" selects German, then one containing "fr" selects French;
        ' any other tag falls back to English. For example, "fr-CH" gives French and "en-US" gives
        ' English.
        If Thread.CurrentThread.CurrentUICulture.IetfLanguageTag.Contains("de") Then
            Return "DAS5.Report1.rdlc"
        ElseIf Thread.CurrentThread.CurrentUICulture.IetfLanguageTag.Contains("fr") Then
            Return "DAS5.Report1_fr.rdlc"
        Else
            Return "DAS5.Report1_en.rdlc"
        End If
    End Function
    ''' <summary>
    ''' This handler serves both export buttons; the sender's Name decides which chart image and
    ''' title are used.
    ''' </summary>
    Private Sub ButtonPdfExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPdfExport.Click, ButtonOnlinePdfExport.Click
        Dim ReportViewer As New Microsoft.Reporting.WinForms.ReportViewer
        Dim ReportDataSource As New Microsoft.Reporting.WinForms.ReportDataSource("Gasmessung", MessdatenBindingSource)
        Dim parameters(31) As Microsoft.Reporting.WinForms.ReportParameter
        Dim bytes As Byte()
        Dim stream As IO.Stream

        ' The seconds timer is paused for the whole export and switched back on only at the end of
        ' this handler, unless the display is paused.
        SekundenTimer.Enabled = False
        PrepareExportOnlineMessung(parameters)
        Dim dlg As New System.Windows.Forms.SaveFileDialog
        dlg.AddExtension = True
        dlg.DefaultExt = My.Resources.PdfExtension
        dlg.Filter = My.Resources.PdfAllFilesFilter
        dlg.RestoreDirectory = True
        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim ButtonPdfExport As Button = CType(sender, Button)
            If ButtonPdfExport.Name = "ButtonPdfExport" Then
                ' The chart image is saved before rendering. EnableExternalImages is set below so
                ' the report may load images from outside the report file.
                GetMeasurementDiagramm()
            Else
                GetOnlineDiagramm()
                ' The online export replaces the title parameter with the chart's first title;
                ' this throws if the chart has no title.
                parameters(28) = New ReportParameter("txtReportTitle", OnlineChart.Titles.Item(0).Text)
            End If
            ReportViewer.LocalReport.ReportEmbeddedResource = GetFormular_Report1() ' ReportNamespace. ... . Rdlc file
            ReportViewer.LocalReport.DataSources.Add(ReportDataSource)
            ReportViewer.LocalReport.EnableExternalImages = True
            ReportViewer.LocalReport.SetParameters(parameters)
            ReportViewer.LocalReport.Refresh()

            bytes = ReportViewer.LocalReport.Render(My.Resources.PdfExtension)
            Dim docMap As Microsoft.Reporting.WinForms.DocumentMapNode = ReportViewer.LocalReport.GetDocumentMap()
            Dim totalPages As Integer = ReportViewer.LocalReport.GetTotalPages()
            ' Rendering is finished at this point, so the report's sandbox AppDomain is released
            ' before the file is written.
            ReportViewer.LocalReport.ReleaseSandboxAppDomain()

            ' OpenFile creates the file chosen in the dialog, or truncates it if it exists. Any
            ' failure while writing, closing or launching is reported as the file being already
            ' open.
            stream = dlg.OpenFile()
            Try
                If Not (stream Is Nothing) Then
                    stream.Write(bytes, 0, bytes.Length)
                    stream.Close()
                    ' Opens the saved PDF with the program registered for its extension; under Mono
                    ' (Win32Exception) with the desktop's opener.
                    Try
                        System.Diagnostics.Process.Start(dlg.FileName)
                    Catch ex As System.ComponentModel.Win32Exception
                        Process.Start("xdg-open", """" & dlg.FileName & """")
                    End Try
                End If
            Catch
                MessageBox.Show(My.Resources.FileAlreadyOpen, My.Resources.ErrorString, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        bytes = Nothing

        SekundenTimer.Enabled = Not IsPause
    End Sub

    Public Function GetFormular_Messung() As String
        If Thread.CurrentThread.CurrentUICulture.IetfLanguageTag.Contains("de") Then
            Return "DAS5.Messung.rdlc"    ' ReportNamespace. ... . Rdlc file
        ElseIf Thread.CurrentThread.CurrentUICulture.IetfLanguageTag.Contains("fr") Then
            Return "DAS5.Messung_fr.rdlc"    ' ReportNamespace. ... . Rdlc file
        Else
            Return "DAS5.Messung_en.rdlc"    ' ReportNamespace. ... . Rdlc file
        End If
    End Function
    Public Function GetFormular_Report3() As String
        If Thread.CurrentThread.CurrentUICulture.IetfLanguageTag.Contains("de") Then
            Return "DAS5.Report3.rdlc"    ' ReportNamespace. ... . Rdlc file
        ElseIf Thread.CurrentThread.CurrentUICulture.IetfLanguageTag.Contains("fr") Then
            Return "DAS5.Report3_fr.rdlc"    ' ReportNamespace. ... . Rdlc file
        Else
            Return "DAS5.Report3_en.rdlc"    ' ReportNamespace. ... . Rdlc file
        End If
    End Function
End Class
