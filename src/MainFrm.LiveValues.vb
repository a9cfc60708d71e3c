' Reads a fixed list of measurement codes from the connected device on a background worker and
' shows the results live in a grid, a scrolling chart and optional large labels. The read step
' stores each value with the protocol object and relabels the concentration units from the
' device's unit index. The display methods take an array of values and pair each shown value with
' one grid row, with the chart series at the same position and with the big-display label at that
' row index. Rows are built only when the grid is empty, so later calls match values to rows
' purely by counting shown entries, and the order of shown values must not change between calls. A
' hidden filler series holds the chart's x-range at the selected time window.
Imports System.Threading
Imports System.Data.SqlServerCe
Imports System.Management
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The first call after the grid is emptied builds the rows and series. Every call then writes
    ''' the current values and appends one point to each drawn series.
    ''' </summary>
    Private Sub DisplayValuesInGraph(ByVal Data() As J2KProtocol.DataStructure)


        ' A Nothing array skips the whole method, so no rows, series or points are touched.
        If Data Is Nothing = False Then 'Messung muss gestartet sein
            ' Setup runs only while the grid has no rows, so clearing the grid elsewhere forces a
            ' full rebuild of rows and series on the next call.
            If OnlineDataGrid.Rows.Count < 1 Then  'wenn keine Zeilen vorhanden
                OnlineDataGrid.Rows.Clear()
                OnlineChart.Series.Clear()
                ' X labels are turned off because X values are point positions, not times; each
                ' point's capture time is kept as its second Y value instead.
                OnlineChart.ChartAreas(0).AxisX.IntervalAutoMode = DataVisualization.Charting.IntervalAutoMode.VariableCount
                OnlineChart.ChartAreas(0).AxisX.IntervalType = DataVisualization.Charting.DateTimeIntervalType.Auto
                OnlineChart.ChartAreas(0).AxisX.Interval = 10
                OnlineChart.ChartAreas(0).AxisX.LabelStyle.Enabled = False
                OnlineChart.ChartAreas(0).AxisX.MinorGrid.Enabled = False
                OnlineChart.ChartAreas(0).AxisY.MinorGrid.Enabled = False
                OnlineChart.ChartAreas(0).AxisX.IsInterlaced = False
                OnlineChart.ChartAreas(0).AxisX.IsLabelAutoFit = True
                OnlineChart.ChartAreas(0).AxisX.IsMarginVisible = True
                OnlineChart.ChartAreas(0).AxisX.IsStartedFromZero = False

                OnlineChart.ChartAreas(0).CursorX.IsUserSelectionEnabled = True
                OnlineChart.ChartAreas(0).CursorY.IsUserSelectionEnabled = True
                OnlineChart.ChartAreas(0).CursorY.Interval = 1

                ' Only shown values get a row and a series, so row n and series n belong to the
                ' same value; the filler series is added after this loop so it takes the last
                ' index and does not shift that pairing.
                For i = 0 To Data.Length - 1
                    If Data(i).Shown Then
                        OnlineDataGrid.Rows.Add()
                        OnlineDataGrid.Item("ValueName", OnlineDataGrid.Rows.Count - 1).Value = Data(i).Name
                        OnlineDataGrid.Item("ValueUnit", OnlineDataGrid.Rows.Count - 1).Value = Data(i).Unit
                        OnlineDataGrid.Rows(OnlineDataGrid.Rows.Count - 1).Visible = Data(i).Shown
                        OnlineDataGrid.Rows(OnlineDataGrid.Rows.Count - 1).Tag = Data(i).Name

                        Dim Serie As New System.Windows.Forms.DataVisualization.Charting.Series(OnlineDataGrid.Rows(OnlineDataGrid.Rows.Count - 1).Cells("ValueName").Value) 'Neue Serie anlegen mit dem Namen der Messreihe
                        Serie.LegendText = Data(i).Name & " [" & Data(i).Unit & "]"
                        ' A fresh GUID hash seeds each Random, so series created within the same
                        ' clock tick still get different colours; colours change on every rebuild.
                        Dim Rdm As New Random(Guid.NewGuid().GetHashCode())
                        Call GenerateOnlineSeries(Serie, Color.FromArgb(Rdm.Next(256), Rdm.Next(256), Rdm.Next(256)), DataVisualization.Charting.AxisType.Primary, OnlineDataGrid.Rows.Count - 1)

                        Serie.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
                        ' Two Y values per point: the measured value and the capture time as an
                        ' OLE date, which the title reads back from the oldest point.
                        Serie.YValuesPerPoint = 2
                        OnlineChart.Series.Add(Serie)
                    End If
                Next

                'Damit der Chart nicht automatisch sein "Gesichtsfeld verschiebt"
                Dim oSerie As New Series(My.Resources.NULL)
                ' The filler series is black, kept out of the legend and holds only zero points at
                ' x = 0..window, so the x-axis spans the whole window before the real series have
                ' filled it.
                oSerie.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
                oSerie.BorderWidth = 1
                oSerie.XValueType = ChartValueType.Time
                oSerie.YValueType = ChartValueType.Single
                oSerie.YValueType = DataVisualization.Charting.ChartValueType.Double
                oSerie.YValuesPerPoint = 2
                oSerie.Color = Color.Black
                oSerie.IsVisibleInLegend = False
                oSerie.IsValueShownAsLabel = False
                oSerie.ToolTip = ""
                OnlineChart.Series.Add(oSerie)
                ' Each rebuild selects the second-to-last entry of the window list, e.g. index 2
                ' when the list has four entries; the entries must be numeric text for the integer
                ' conversion below.
                domainTimeList.SelectedIndex = domainTimeList.Items.Count - 2
                ' Adds window+1 points, e.g. a window of 60 gives x = 0..60 (61 points); the trim
                ' at the end of the method cuts this to 60.
                For x = 0 To CInt(domainTimeList.SelectedItem)
                    OnlineChart.Series(My.Resources.NULL).Points.AddXY(x, 0, 0)
                Next
            End If
            ' y counts shown values and serves as the row and series index, while x walks the
            ' whole array.
            Dim y As Int32 = 0
            For x = 0 To Data.Length - 1
                ' The condition means y < RowCount, so shown values beyond the built rows are
                ' skipped instead of indexing past the grid.
                If y >= OnlineDataGrid.RowCount = False AndAlso Data(x).Shown Then
                    ' Deci is the number of implied decimal places in the integer raw value, e.g.
                    ' 215 with Deci 1 shows "21.5" and with Deci 2 shows "2.15". Deci 4 divides by
                    ' 10000 but formats three places; Deci above 4 leaves the cell unchanged.
                    If Data(x).Deci > 0 Then
                        If Data(x).Deci = 1 Then
                            OnlineDataGrid.Item("ValueValue", y).Value = (Data(x).Value / 10).ToString("0.0")

                        End If
                        If Data(x).Deci = 2 Then
                            OnlineDataGrid.Item("ValueValue", y).Value = (Data(x).Value / 100).ToString("0.00")

                        End If
                        If Data(x).Deci = 3 Then
                            OnlineDataGrid.Item("ValueValue", y).Value = (Data(x).Value / 1000).ToString("0.000")

                        End If
                        If Data(x).Deci = 4 Then
                            OnlineDataGrid.Item("ValueValue", y).Value = (Data(x).Value / 10000).ToString("0.000")

                        End If
                    Else
                        OnlineDataGrid.Item("ValueValue", y).Value = Data(x).Value
                    End If

                    ' The unit is rewritten on every call, so a unit changed by the read step
                    ' appears without rebuilding the grid.
                    OnlineDataGrid.Item("ValueUnit", y).Value = Data(x).Unit

                    ' Runs after formatting so that an invalid reading overwrites the number with
                    ' the empty-value text.
                    If Protocol.NotValidValue(Data(x).Value, Data(x).Index) Then
                        OnlineDataGrid.Item("ValueValue", y).Value = My.Resources.EmptyValue
                    End If

                    ' Only rows with the draw box checked get new points; unchecked rows keep
                    ' their series, which simply stops growing.
                    If OnlineDataGrid.Rows(y).Cells("ValueDraw").Value = True Then

                        ' When a series holds more points than the window, the oldest are removed
                        ' and the rest renumbered 0..n-1, so the new point lands at x = count.
                        ' Example: window 60 with 61 points removes one, renumbers 0..59, then
                        ' adds at x = 60.
                        If OnlineChart.Series(y).Points.Count > domainTimeList.SelectedItem Then 'deletion N+1
                            While OnlineChart.Series(y).Points.Count > domainTimeList.SelectedItem
                                OnlineChart.Series(y).Points.RemoveAt(0)
                                ' Recomputes the axis auto minimum and maximum after each removal
                                ' so the view follows the remaining points.
                                OnlineChart.ResetAutoValues()
                            End While
                            'und anschließneden Wert nach oben verschieben
                            For od = 0 To OnlineChart.Series(y).Points.Count - 1
                                OnlineChart.Series(y).Points(od).XValue = od
                            Next
                        End If
                        OnlineChart.Series(y).IsVisibleInLegend = True
                        OnlineChart.Series(y).LegendText = Data(x).Name & " [" & Data(x).Unit & "]"

                        If Protocol.NotValidValue(Data(x).Value, Data(x).Index) Then
                            ' An invalid reading is plotted as 0 but still carries the current
                            ' time, so the title range stays correct.
                            OnlineChart.Series(y).Points.AddXY(OnlineChart.Series(y).Points.Count, 0.0, DateTime.Now.ToOADate)
                        Else
                            ' Parses the formatted grid text back, so the plot shows the scaled
                            ' value (21.5, not 215); formatting and parsing both use the current
                            ' culture, so the decimal separator round-trips.
                            OnlineChart.Series(y).Points.AddXY(OnlineChart.Series(y).Points.Count, Convert.ToSingle(OnlineDataGrid.Item("ValueValue", y).Value), DateTime.Now.ToOADate)
                        End If
                        ' The title runs from the oldest point's stored time to now; it is
                        ' rewritten for each drawn row, so the last drawn row decides the start
                        ' time.
                        OnlineChart.Titles(0).Text = My.Resources.From & CDate(Date.FromOADate(OnlineChart.Series(y).Points(0).YValues(1))).ToString & My.Resources.UntilString & DateTime.Now.ToString

                    End If
                    y += 1
                End If
            Next
            ' The filler series is trimmed or padded to exactly the window size on every call, so
            ' picking another window resizes the x-range on the next update; when the count
            ' already equals the window, nothing changes.
            If OnlineChart.Series(My.Resources.NULL).Points.Count >= domainTimeList.SelectedItem Then   'deletion N+1
                While OnlineChart.Series(My.Resources.NULL).Points.Count > domainTimeList.SelectedItem
                    OnlineChart.Series(My.Resources.NULL).Points.RemoveAt(0)
                End While
            Else
                ' Padding points take x = current count and Y = 0, continuing the sequence without
                ' gaps.
                While OnlineChart.Series(My.Resources.NULL).Points.Count < domainTimeList.SelectedItem
                    OnlineChart.Series(My.Resources.NULL).Points.AddXY(OnlineChart.Series(My.Resources.NULL).Points.Count, 0, 0)

                End While
            End If

            ' Cells(1) is the second column. Rows 9 and 11 copy the "---" marker when rows 8 and
            ' 10 show it; this needs more than 10 rows, and row 11 needs more than 11.
            If OnlineDataGrid.RowCount > 10 Then
                If OnlineDataGrid.Rows(8).Cells(1).Value.ToString = "---" Then
                    OnlineDataGrid.Rows(9).Cells(1).Value = "---"
                End If
                If OnlineDataGrid.RowCount > 11 AndAlso OnlineDataGrid.Rows(10).Cells(1).Value.ToString = "---" Then
                    OnlineDataGrid.Rows(11).Cells(1).Value = "---"
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' For each grid row, creates a large label when its big-display box is checked and none exists
    ''' yet, and removes it when the box is unchecked; lblBigDisplays is indexed by grid row.
    ''' </summary>
    Private Sub DisplayValuesInBigdisplay(ByVal Data() As J2KProtocol.DataStructure)
        'Bigdisplay
        If Data Is Nothing = False Then
            For y = 0 To OnlineDataGrid.RowCount - 1
                If OnlineDataGrid.Rows(y).Cells("ValueBigDisplay").Value = True Then
                    ' The label gets no text here; its Paint event goes to OnlinePanel_Paint and
                    ' its Tag holds the row index, so drawing is left to that handler.
                    If lblBigDisplays(y) Is Nothing Then
                        lblBigDisplays(y) = New Label
                        lblBigDisplays(y).Dock = DockStyle.Fill
                        lblBigDisplays(y).AutoSize = False
                        ' The name "lbl" plus the value name is both the settings key and the key
                        ' used to find the control on removal, so two rows with the same name
                        ' would share one key.
                        lblBigDisplays(y).Name = "lbl" & OnlineDataGrid.Rows(y).Cells("ValueName").Value
                        lblBigDisplays(y).TabIndex = 1
                        lblBigDisplays(y).Tag = y
                        lblBigDisplays(y).BorderStyle = BorderStyle.Fixed3D
                        lblBigDisplays(y).BackColor = Color.White
                        lblBigDisplays(y).ForeColor = Color.Red
                        lblBigDisplays(y).TextAlign = ContentAlignment.TopCenter
                        lblBigDisplays(y).Enabled = True
                        lblBigDisplays(y).Visible = True
                        AddHandler lblBigDisplays(y).Paint, AddressOf OnlinePanel_Paint

                        OnlinePanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(SizeType.Percent, 100))
                        OnlinePanel.Controls.Add(lblBigDisplays(y))
                        ' Removing before adding keeps the name from piling up in the settings
                        ' list when the label is recreated.
                        My.Settings.BigDisplaySettings.Remove(lblBigDisplays(y).Name)
                        My.Settings.BigDisplaySettings.Add(lblBigDisplays(y).Name)
                        ' A panel row is added when the control count reaches 4, 7, 10 and so on,
                        ' i.e. whenever a label starts a new group of three; e.g. the fourth label
                        ' gives 4 Mod 3 = 1 and a second row.
                        If OnlinePanel.Controls.Count > 3 AndAlso OnlinePanel.Controls.Count Mod 3 = 1 Then
                            OnlinePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(SizeType.Percent, 100))
                            OnlinePanel.RowCount += 1
                        End If
                    End If
                Else
                    If OnlinePanel.Controls.Count > 0 Then
                        For i As Int32 = 0 To OnlinePanel.Controls.Count - 1
                            If OnlinePanel.Controls(i).Name = "lbl" & OnlineDataGrid.Rows(y).Cells("ValueName").Value Then
                                ' Mirrors the add rule using the count before removal: removing a
                                ' label while the count is 4 drops the row that was added for it.
                                If OnlinePanel.Controls.Count > 3 AndAlso OnlinePanel.Controls.Count Mod 3 = 1 Then
                                    OnlinePanel.RowCount -= 1
                                    OnlinePanel.RowStyles.RemoveAt(OnlinePanel.RowStyles.Count - 1)
                                End If
                                My.Settings.BigDisplaySettings.Remove(OnlinePanel.Controls(i).Name)
                                OnlinePanel.Controls.RemoveAt(i)
                                ' Clearing the slot lets the label be created again when the box
                                ' is checked later.
                                lblBigDisplays(y) = Nothing
                                Exit For
                            End If

                        Next
                    End If
                End If
            Next
        End If
    End Sub

    Public Sub BigDisplayMouseMoveHandler(ByVal sender As Label, ByVal e As System.Windows.Forms.MouseEventArgs)
    End Sub

    ' The device's reference O2 in tenths, kept from the last read for the live point report.
    Dim NOXReferenz As Int16

    ''' <summary>
    ''' Runs on the worker thread: fetches every listed code, stores each as a last read value, then
    ''' reads the reference O2 and unit index back and relabels seven concentration codes with the
    ''' matching unit text.
    ''' </summary>
    Private Sub ReadData_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles ReadData.DoWork
        'Alle Messwerte lesen und speichern
        Dim Kuerzel As String
        Dim Brennstoff As Int16
        ' The worker thread's own UI culture decides which language My.Resources returns, so it is
        ' set from the saved language before any resource is read.
        Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(My.Settings.Sprache)
        If IsOpen Then
            Kuerzel = "ppm"
            ' The codes are read in this order; C3 and C4 are in the list so their values are
            ' stored before they are looked up below.
            Dim CMDValuesToRead As String() = New String() {"03", "04", "21", "05", "28", "06", "29", "4E", "07", "2A", "2F", "4F", "30", "50", "08", "0B", "0A", "4D", "0F", "0D", "3D", "0E", "4C", "09", "2E", "0C", "24", "27", "C3", "C4", "49", "4A"}
            Dim Value(CMDValuesToRead.Length) As J2KProtocol.DataStructure

            For y As Int16 = 0 To CMDValuesToRead.Length - 1
                Value(y) = Protocol.GetValue(CMDValuesToRead(y))

                Protocol.AddLastReadValue(Value(y))

            Next

            ' The fuel text comes from a separate string read rather than from the value list.
            OnlineBrennstoff = Protocol.GetStringValue("B5")

            Brennstoff = 0
            NOXReferenz = 0
            Dim Temp As J2KProtocol.DataStructure
            Temp = Protocol.GetValueByIndex("C3")
            NOXReferenz = Temp.Value
            Temp = Protocol.GetValueByIndex("C4")
            Brennstoff = Temp.Value

            ' Maps the unit index to the unit text; 4 and 5 append the reference O2 in percent,
            ' e.g. NOXReferenz 30 gives "ppm/N 3%". Any other index keeps "ppm".
            If Brennstoff = 0 Then Kuerzel = "ppm"
            If Brennstoff = 1 Then Kuerzel = My.Resources.MgM3
            If Brennstoff = 2 Then Kuerzel = My.Resources.MgKwh0
            If Brennstoff = 3 Then Kuerzel = "mg/MJ 0%"
            If Brennstoff = 4 Then Kuerzel = "ppm/N " & (NOXReferenz / 10).ToString & "%"
            If Brennstoff = 5 Then Kuerzel = My.Resources.MgM3String & (NOXReferenz / 10).ToString & "%"

            ' Only these seven codes receive the computed unit; all other values keep their own
            ' unit.
            Protocol.SetLastReadValueBy("21", Kuerzel) 'Kuerzel für O2 setzen
            Protocol.SetLastReadValueBy("28", Kuerzel)
            Protocol.SetLastReadValueBy("29", Kuerzel)
            Protocol.SetLastReadValueBy("2A", Kuerzel)
            Protocol.SetLastReadValueBy("4E", Kuerzel)
            Protocol.SetLastReadValueBy("4F", Kuerzel)
            Protocol.SetLastReadValueBy("50", Kuerzel)

        Else
            ' When the port is not open, the connection is closed and nothing is read.
            Protocol.CloseConnection()
        End If
    End Sub

    ''' <summary>
    ''' An older read routine: after a bulk read it fetches the values one by one, but only for
    ''' devices where IsOld is False, and gives each a fixed index, display name, value, unit,
    ''' decimal count and flag through SetValues before storing it.
    ''' </summary>
    Private Sub ReadData_DoWork_BACKUP(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs)

        'Alle Messwerte lesen und speichern
        Dim NOXReferenz As J2KProtocol.DataStructure
        Dim O2 As J2KProtocol.DataStructure
        Dim Verluste As J2KProtocol.DataStructure
        Dim Abgas As J2KProtocol.DataStructure
        Dim Umgebungsluft As J2KProtocol.DataStructure
        Dim CO As J2KProtocol.DataStructure
        Dim O2Ring As J2KProtocol.DataStructure
        Dim NO As J2KProtocol.DataStructure
        Dim NO2 As J2KProtocol.DataStructure
        Dim SO2 As J2KProtocol.DataStructure
        Dim NOX As J2KProtocol.DataStructure
        Dim Luftdruck As J2KProtocol.DataStructure
        Dim Taupunkt As J2KProtocol.DataStructure
        Dim VGas As J2KProtocol.DataStructure
        Dim Brennstoff As J2KProtocol.DataStructure
        Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(My.Settings.Sprache)
        If IsOpen Then
            Protocol.GetAllValues()
            Dim Kuerzel As String = "ppm"
            Dim NOXKuerzel As String = "ppm"
            If Protocol.IsOld = False Then
                Brennstoff = Protocol.GetValue("C4")
                O2 = Protocol.GetValue("21")
                O2Ring = Protocol.GetValue("27")
                NO = Protocol.GetValue("28")
                NO2 = Protocol.GetValue("29")
                NOX = Protocol.GetValue("4E")
                SO2 = Protocol.GetValue("2A")
                Luftdruck = Protocol.GetValue("4D")
                Taupunkt = Protocol.GetValue("4C")
                Verluste = Protocol.GetValue("3D")
                CO = Protocol.GetValue("2F")
                Abgas = Protocol.GetValue("30")
                VGas = Protocol.GetValue("2E")
                NOXReferenz = Protocol.GetValue("C3")
                OnlineBrennstoff = Protocol.GetStringValue("B5")
                If Brennstoff.Value = 0 Then Kuerzel = "ppm"
                If Brennstoff.Value = 1 Then Kuerzel = My.Resources.MgM3
                If Brennstoff.Value = 2 Then Kuerzel = My.Resources.MgKwh0
                If Brennstoff.Value = 3 Then Kuerzel = "mg/MJ 0%"
                If Brennstoff.Value = 4 Then Kuerzel = "ppm/N " & (NOXReferenz.Value / 10).ToString & "%"
                If Brennstoff.Value = 5 Then Kuerzel = My.Resources.MgM3String & (NOXReferenz.Value / 10).ToString & "%"


                ' Reference O2 gets one decimal place, matching the tenths that the unit text
                ' divides by 10.
                Protocol.SetValues(NOXReferenz, 195, "Bezugs-O2", NOXReferenz.Value, Kuerzel, 1, False)
                Protocol.SetValues(CO, 47, My.Resources.H2, CO.Value, "ppm", 0, True)
                Protocol.SetValues(Abgas, 30, My.Resources.S6, Abgas.Value, "ppm", 0, True)
                Protocol.SetValues(O2Ring, 39, My.Resources.O2Ring, O2Ring.Value, "%", 1, False)
                Protocol.SetValues(Luftdruck, 76, My.Resources.Luftdruck, Luftdruck.Value, My.Resources.HPa, 0, True)
                Protocol.SetValues(Taupunkt, 77, My.Resources.Taupunkt, Taupunkt.Value, My.Resources.DegreesC, 0, True)
                Protocol.SetValues(VGas, 49, My.Resources.VGas, VGas.Value, My.Resources.MS, 2, True)

                Protocol.SetValues(Brennstoff, Brennstoff.Index, My.Resources.Einheit1Index, Brennstoff.Value, "", 0, False)
                Protocol.SetValues(Verluste, 61, My.Resources.Verluste, Verluste.Value, "%", 1, True)

                ' The concentration values take the unit text derived from the unit index.
                Protocol.SetValues(O2, 33, My.Resources.CO1, O2.Value, Kuerzel, 0, True)   'Kuerzel für O2 setzen
                Protocol.SetValues(NO, 40, My.Resources.NO1, NO.Value, Kuerzel, 0, True)  'Kuerzel für O2 setzen
                Protocol.SetValues(NO2, 41, My.Resources.NO21, NO2.Value, Kuerzel, 0, True)   'Kuerzel für O2 setzen
                Protocol.SetValues(NOX, 78, My.Resources.NOX1, NOX.Value, Kuerzel, 0, True)   'Kuerzel für O2 setzen
                Protocol.SetValues(SO2, 42, My.Resources.SO21, SO2.Value, Kuerzel, 0, True)   'Kuerzel für O2 setzen

                Protocol.AddLastReadValue(O2Ring)
                Protocol.AddLastReadValue(CO)
                Protocol.AddLastReadValue(Abgas)
                Protocol.AddLastReadValue(NOXReferenz)
                Protocol.AddLastReadValue(Luftdruck)
                Protocol.AddLastReadValue(Taupunkt)
                Protocol.AddLastReadValue(VGas)
                Protocol.AddLastReadValue(Verluste)
                Protocol.AddLastReadValue(Brennstoff)
                Protocol.AddLastReadValue(O2)
                Protocol.AddLastReadValue(NO)
                Protocol.AddLastReadValue(NO2)
                Protocol.AddLastReadValue(NOX)
                Protocol.AddLastReadValue(SO2)

            End If
            ' ReadyRead is set whenever the port is open, including for old devices where nothing
            ' was stored.
            ReadyRead = True
        Else
            Protocol.CloseConnection()
        End If
    End Sub
End Class
