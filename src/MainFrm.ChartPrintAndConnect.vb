' Builds the measurement chart from the visible columns of the measurement grid, with one checkbox
' per plotted column that shows or hides its series and is remembered in the user settings; prints
' the chart or one of the data grids; and connects to or disconnects from the measuring device.
' ZeigeChart creates the series and checkboxes, and each checkbox's CheckedChanged runs
' CheckHandler, which rescales the Y axis over the shown series. Grid printing needs
' SetupThePrinting first, because it fills PrintDocument2's settings and creates the
' MyDataGridViewPrinter that PrintDocument2_PrintPage draws from page by page. Connecting tries
' TCP, then the saved serial port and baud rate, then a scan of every serial port and baud rate.
Imports System.Threading

Imports System.Drawing.Printing
Imports System.Management

Imports System.ComponentModel

Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

    'Checkboxen für die aktuellen Messdaten

    Private Sub ZeigeChart()

        ' With an empty grid only the old series are removed, and the checkbox panel and its
        ' visibility are left as they were.
        If Me.MessdatenDataGridView.RowCount = 0 Then
            Me.MeasurementsChart.Series.Clear()
            Exit Sub
        End If

        chkAllPoints.Visible = True
        PanelPoints.Visible = True

        ' Series and checkboxes are rebuilt from scratch on every call, so nothing from an earlier
        ' grid layout stays in the chart or the panel.
        MeasurementsChart.Series.Clear()
        PanelPoints.Controls.Clear()

        ' Indexed by grid column index, so slots for column 0, skipped columns and the extra upper
        ' slot stay Nothing.
        Dim chartSeries(MessdatenDataGridView.ColumnCount) As Series
        Dim MaxWert As Double = 0
        Dim pos As Integer = 0

        ' Room for up to 200 checkboxes; the ReDim after the loop trims the array to the number
        ' actually created.
        ReDim Preserve chkMessdata(199)
        ' Column 0 is never plotted because the loop starts at 1.
        For i = 1 To MessdatenDataGridView.ColumnCount - 1

            ' Plots only visible columns whose DataPropertyName is not exactly "Pascal" or "H2"
            ' and does not contain "Kommentar", "ID" or "Seriennummer"; LastIndexOf returns -1
            ' when the text is absent, so a name like "MessungID" is skipped.
            If MessdatenDataGridView.Columns(i).Visible = True AndAlso MessdatenDataGridView.Columns(i).DataPropertyName <> "Pascal" AndAlso MessdatenDataGridView.Columns(i).DataPropertyName <> "H2" AndAlso MessdatenDataGridView.Columns(i).DataPropertyName.LastIndexOf("Kommentar") < 0 AndAlso MessdatenDataGridView.Columns(i).DataPropertyName.LastIndexOf("ID") < 0 AndAlso MessdatenDataGridView.Columns(i).DataPropertyName.LastIndexOf("Seriennummer") < 0 Then
                ' The series is named after DataPropertyName; the lookups below and CheckHandler
                ' find it again by that name.
                chartSeries(i) = New Series(MessdatenDataGridView.Columns(i).DataPropertyName)

                ' The seed is the current second plus the column index, so columns built in the
                ' same call get different colours; e.g. second 12 and column 3 give seed 15, and
                ' the same column gets the same colour whenever it is rebuilt in a minute at that
                ' same second.
                Dim zuf As New Random(Date.Now.Second + i)


                GenerateSeries(chartSeries(i), Color.FromArgb(zuf.Next(256), zuf.Next(256), zuf.Next(256)), DataVisualization.Charting.AxisType.Primary, MessdatenDataGridView.Columns(i).Name)

                MeasurementsChart.Series.Add(chartSeries(i))
                ' Any exception while finding the series maximum is swallowed and leaves MaxWert
                ' unchanged.
                Try
                    Dim MaxWertNeu As Double = chartSeries(i).Points.FindMaxByValue.YValues(0)
                    If MaxWertNeu > MaxWert Then MaxWert = MaxWertNeu
                Catch

                End Try


                chkMessdata(pos) = New CheckBox
                chkMessdata(pos).Anchor = (AnchorStyles.Left Or AnchorStyles.Top)
                chkMessdata(pos).AutoSize = True
                ' Boxes are stacked 17 pixels apart starting at y = 4, so the third box (pos 2)
                ' sits at y = 38.
                chkMessdata(pos).Location = New Point(2, 2 + (17 * pos) + 2)
                ' The "chk" prefix is exactly three characters, which CheckHandler strips with
                ' Remove(0, 3) to get back the series name.
                chkMessdata(pos).Name = "chk" + Me.MessdatenDataGridView.Columns(i).DataPropertyName
                chkMessdata(pos).Size = New System.Drawing.Size(78, 17)
                chkMessdata(pos).TabIndex = 1
                chkMessdata(pos).Text = Me.MessdatenDataGridView.Columns(i).HeaderText
                chkMessdata(pos).UseVisualStyleBackColor = True
                chkMessdata(pos).Checked = False
                ' The handler is attached before the box may be checked from the settings, so that
                ' check raises CheckedChanged and runs CheckHandler, which also rescales the Y
                ' axis.
                AddHandler chkMessdata(pos).CheckedChanged, New EventHandler(AddressOf CheckHandler)

                ' Every new series starts disabled and out of the legend; only columns listed in
                ' DiagramCheckSettings are switched on again below.
                MeasurementsChart.Series(Me.MessdatenDataGridView.Columns(i).DataPropertyName).IsVisibleInLegend = False
                MeasurementsChart.Series(Me.MessdatenDataGridView.Columns(i).DataPropertyName).Enabled = False
                MeasurementsChart.Series(Me.MessdatenDataGridView.Columns(i).DataPropertyName).LegendText = Me.MessdatenDataGridView.Columns(i).HeaderText
                ' IndexOf matches whole entries of the saved list, so the check state carries over
                ' each time the chart is rebuilt.
                If My.Settings.DiagramCheckSettings.IndexOf(Me.MessdatenDataGridView.Columns(i).DataPropertyName) >= 0 Then
                    chkMessdata(pos).Checked = True
                    MeasurementsChart.Series(Me.MessdatenDataGridView.Columns(i).DataPropertyName).IsVisibleInLegend = True
                    MeasurementsChart.Series(Me.MessdatenDataGridView.Columns(i).DataPropertyName).Enabled = True
                End If

                PanelPoints.Controls.Add(chkMessdata(pos))
                pos += 1

            End If


        Next

        ' With no plotted columns pos is 0, and ReDim to -1 leaves an empty array.
        ReDim Preserve chkMessdata(pos - 1)

        ' Series and checkboxes are built whatever tab is selected, but the axis, cursor and 3D
        ' setup below runs only while the graphic tab is shown.
        If MessdatenTabControl.SelectedTab.Name <> "MessdatenGrafischTabPage" Then Exit Sub


        MeasurementsChart.ChartAreas("ChartArea1").AxisY.RoundAxisValues()

        MeasurementsChart.ChartAreas("ChartArea1").AxisY.IsStartedFromZero = False

        MeasurementsChart.ChartAreas("ChartArea1").Area3DStyle.Enable3D = False
        MeasurementsChart.ChartAreas("ChartArea1").Area3DStyle.Rotation = 30
        MeasurementsChart.ChartAreas("ChartArea1").Area3DStyle.PointDepth = 100
        MeasurementsChart.ChartAreas("ChartArea1").Area3DStyle.PointGapDepth = 100


        ' X labels take two lines: day/month above hours:minutes:seconds.
        MeasurementsChart.ChartAreas("ChartArea1").AxisX.LabelStyle.Format = "dd/MM" & vbCrLf & "HH:mm:ss"

        MeasurementsChart.ChartAreas("ChartArea1").AxisX.LabelStyle.IntervalType = DataVisualization.Charting.DateTimeIntervalType.Seconds

        ' The X cursor moves freely with interval 0, while the Y cursor snaps to steps of 1; both
        ' let the user select a range with the mouse.
        MeasurementsChart.ChartAreas("ChartArea1").CursorX.Interval = 0
        MeasurementsChart.ChartAreas("ChartArea1").CursorX.IsUserEnabled = True
        MeasurementsChart.ChartAreas("ChartArea1").CursorX.IsUserSelectionEnabled = True

        MeasurementsChart.ChartAreas("ChartArea1").CursorY.Interval = 1
        MeasurementsChart.ChartAreas("ChartArea1").CursorY.IsUserEnabled = True
        MeasurementsChart.ChartAreas("ChartArea1").CursorY.IsUserSelectionEnabled = True


        Dim ddPrint As New PrintDocument
        AddHandler ddPrint.PrintPage, AddressOf PrintPage
        ddPrint.DocumentName = My.Resources.DAS5Graphics
        ddPrint.PrinterSettings.DefaultPageSettings.Landscape = False

    End Sub
    Private Sub MessdatenTabControl_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles MessdatenTabControl.Selected
        ' Tab index 1 rebuilds the chart and swaps which PDF export button is shown; any other tab
        ' hides the checkbox panel, chkAllPoints and btnMedianvalue.
        If MessdatenTabControl.SelectedIndex = 1 Then
            ZeigeChart()
            ButtonPdfExport.Visible = True
            ButtonPdfExportPunkt.Visible = False
        Else
            chkAllPoints.Visible = False
            PanelPoints.Visible = False
            btnMedianvalue.Visible = False
            ButtonPdfExport.Visible = False
            ButtonPdfExportPunkt.Visible = True
        End If


    End Sub

    Private Sub DruckenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem.Click
        ' Each If tests the selected tab pair on its own, and the tab names differ per branch, so
        ' at most one branch prints; Print(True) shows the chart's own print dialog first.
        If MainTabControl.SelectedTab.Name = "MessdatenTabpage" And MessdatenTabControl.SelectedTab.Name = "MessdatenGrafischTabPage" Then
            MeasurementsChart.Printing.Print(True)
        End If

        If MainTabControl.SelectedTab.Name = "MessdatenTabpage" And MessdatenTabControl.SelectedTab.Name = "MessdatenNumerischTabPage" Then
            ' PrintDocument2.Print only runs when SetupThePrinting returned True, meaning the
            ' dialog was confirmed and MyDataGridViewPrinter was created for this grid.
            If SetupThePrinting(Me.MessdatenDataGridView) Then PrintDocument2.Print()
        End If

        If MainTabControl.SelectedTab.Name = "KundenTabPage" Then
            If SetupThePrinting(Me.KundenDataGridView) Then PrintDocument2.Print()
        End If

        If MainTabControl.SelectedTab.Name = "MessorteTabPage" Then
            If SetupThePrinting(Me.MessorteDataGridView) Then PrintDocument2.Print()
        End If

        If MainTabControl.SelectedTab.Name = "MessungenTabPage" Then
            If SetupThePrinting(Me.MessungenDataGridView) Then PrintDocument2.Print()
        End If

    End Sub

    Private Sub PrintPage(ByVal sender As System.Object, ByVal ev As PrintPageEventArgs)
        With Me.MeasurementsChart
            ' The chart is drawn into a rectangle the size of the control, starting at the page's
            ' top-left corner.
            .Printing.PrintPaint(ev.Graphics, New Rectangle(0, 0, .Size.Width, .Size.Height))
        End With
    End Sub


    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim graphics1 As Graphics = e.Graphics
        ' Takes a snapshot of the grid as it is currently displayed, so only what is on screen
        ' appears; the bitmap is disposed once drawn at offset 50,50.
        Using bmp As New Bitmap(Me.MessdatenDataGridView.Width, Me.MessdatenDataGridView.Height)
            Dim formRect As New Rectangle(0, 0, Me.MessdatenDataGridView.Width, Me.MessdatenDataGridView.Height)
            Me.MessdatenDataGridView.DrawToBitmap(bmp, formRect)
            graphics1.DrawImage(bmp, 50, 50)
        End Using
    End Sub
    Private Function SetupThePrinting(ByVal aGridView As DataGridView) As Boolean
        Dim MyPrintDialog As PrintDialog = New PrintDialog()
        ' Only page ranges can be chosen; current page, selection and print-to-file are turned
        ' off.
        MyPrintDialog.AllowCurrentPage = False
        MyPrintDialog.AllowPrintToFile = False
        MyPrintDialog.AllowSelection = False
        MyPrintDialog.AllowSomePages = True
        MyPrintDialog.PrintToFile = False
        MyPrintDialog.ShowHelp = False
        MyPrintDialog.ShowNetwork = False

        ' Cancelling returns False before PrintDocument2 or MyDataGridViewPrinter are touched, so
        ' the caller does not print.
        If Not (MyPrintDialog.ShowDialog() = DialogResult.OK) Then
            Return False
        End If

        PrintDocument2.DocumentName = My.Resources.DAS5Tableprint
        ' The chosen printer and its default page settings are copied to PrintDocument2 before the
        ' printer object is created from it.
        PrintDocument2.PrinterSettings = MyPrintDialog.PrinterSettings
        PrintDocument2.DefaultPageSettings = MyPrintDialog.PrinterSettings.DefaultPageSettings

        ' MyDataGridViewPrinter holds the paging state that PrintDocument2_PrintPage advances; a
        ' new one replaces it on every confirmed setup.
        MyDataGridViewPrinter = New DataGridViewPrinter(aGridView, PrintDocument2, True, True, "", New Font("Tahoma", 18, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
        Return True
    End Function

    Private Sub PreviewButton_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub PrintDocument2_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        Dim More As Boolean

        Try
            ' DrawDataGridView returns True while rows remain; HasMorePages then makes
            ' PrintDocument2 raise PrintPage again for the next page.
            More = MyDataGridViewPrinter.DrawDataGridView(e.Graphics)
            If More = True Then e.HasMorePages = True
        Catch ex As Exception
            ' After an exception HasMorePages stays False, so the print job ends once the message
            ' and stack trace are shown.
            MessageBox.Show(ex.Message & vbNewLine & ex.StackTrace, My.Resources.ErrorString, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ButtonWordExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWordExport.Click
        If OpenFileDialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub
        Dim wordDoc As String = OpenFileDialog1.FileName
        Dim bookmarks As String = "Value1"
        Dim bookmarkvalues As String = "1234"

        ' The chosen file is passed to dok together with one bookmark name and its value.
        dok(wordDoc, bookmarks, bookmarkvalues)
    End Sub

    Private Sub MeasurementsChart_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MeasurementsChart.MouseClick

        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            Exit Sub
        End If
    End Sub

    Private Sub chk3DView_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk3DView.CheckedChanged

        ' Turning 3D on sets lighting, perspective and depth before enabling it; turning it off
        ' only clears Enable3D, so these values remain for the next time.
        If chk3DView.Checked = True Then

            MeasurementsChart.ChartAreas(0).Area3DStyle.LightStyle = DataVisualization.Charting.LightStyle.None
            MeasurementsChart.ChartAreas(0).Area3DStyle.IsRightAngleAxes = False
            MeasurementsChart.ChartAreas(0).Area3DStyle.Perspective = 10
            MeasurementsChart.ChartAreas(0).Area3DStyle.PointDepth = 200
            MeasurementsChart.ChartAreas(0).Area3DStyle.Enable3D = True

        Else
            MeasurementsChart.ChartAreas(0).Area3DStyle.Enable3D = False
        End If

    End Sub

    Private Sub MeasurementsChart_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MeasurementsChart.MouseWheel
        ' Fixed step, in X axis units, by which one wheel notch moves an axis edge.
        Dim zoom As Double = 0.001
        ' Wheel events are ignored while the form is hidden.
        If Not Me.Visible Then Exit Sub


        If e.Delta > 0 Then
            ' Scrolling up narrows the X range, but only while Maximum minus the step stays above
            ' Minimum; e.g. Minimum 10.000 and Maximum 10.001 give 10.000 > 10.000, which is
            ' False, so nothing changes.
            If MeasurementsChart.ChartAreas(0).AxisX.Maximum - zoom > MeasurementsChart.ChartAreas(0).AxisX.Minimum Then

                ' The pointer's screen X minus the form's left edge is compared with the chart's
                ' horizontal midpoint: on the right half the left edge moves in, on the left half
                ' the right edge moves in.
                If Control.MousePosition.X - Me.Left > MeasurementsChart.Left + MeasurementsChart.Width / 2 Then
                    MeasurementsChart.ChartAreas(0).AxisX.Minimum = MeasurementsChart.ChartAreas(0).AxisX.Minimum + zoom
                Else
                    MeasurementsChart.ChartAreas(0).AxisX.Maximum = MeasurementsChart.ChartAreas(0).AxisX.Maximum - zoom
                End If
            End If
        Else
            ' Scrolling down widens the range by the same left/right rule, with no limit.
            If Control.MousePosition.X - Me.Left > MeasurementsChart.Left + MeasurementsChart.Width / 2 Then
                MeasurementsChart.ChartAreas(0).AxisX.Minimum = MeasurementsChart.ChartAreas(0).AxisX.Minimum - zoom
            Else
                MeasurementsChart.ChartAreas(0).AxisX.Maximum = MeasurementsChart.ChartAreas(0).AxisX.Maximum + zoom
            End If
        End If
    End Sub

    Public Sub CheckHandler(ByVal sender As Object, ByVal e As System.EventArgs)
        'Aktuelle Messdaten
        On Error Resume Next

        ' Strips the "chk" prefix set in ZeigeChart, e.g. "chkTemperatur" gives the series name
        ' "Temperatur".
        Dim name As String = CType(sender, CheckBox).Name.Remove(0, 3)
        If CType(sender, CheckBox).Checked = False Then
            MeasurementsChart.Series(name).IsVisibleInLegend = False
            MeasurementsChart.Series(name).Enabled = False

            ' Settings saved earlier can hold the same name more than once, so every copy is removed,
            ' not just the first.
            Do While My.Settings.DiagramCheckSettings.IndexOf(name) >= 0
                My.Settings.DiagramCheckSettings.Remove(name)
            Loop
        Else
            MeasurementsChart.Series(name).IsVisibleInLegend = True
            MeasurementsChart.Series(name).Enabled = True
            ' The name is added only when absent, so checking a box repeatedly stores a single
            ' entry.
            If My.Settings.DiagramCheckSettings.IndexOf(name) < 0 Then My.Settings.DiagramCheckSettings.Add(name)
        End If

        ' MaxWert is an Integer, so each Double maximum is rounded on assignment; a peak of 49.6
        ' is stored as 50.
        Dim MaxWert As Integer = 0

        For i = 0 To MeasurementsChart.Series.Count - 1
            ' Only series shown in the legend count, and this handler keeps that flag in step with
            ' Enabled.
            If MeasurementsChart.Series(i).IsVisibleInLegend Then
                Dim MaxWertNeu As Double = MeasurementsChart.Series(i).Points.FindMaxByValue.YValues(0)
                If MaxWertNeu > MaxWert Then MaxWert = MaxWertNeu
            End If
        Next


        ' The Y maximum is the largest visible peak plus 10%: a peak of 50 gives 55, and with no
        ' visible series it becomes 0.
        MeasurementsChart.ChartAreas("ChartArea1").AxisY.Maximum = MaxWert + (MaxWert * 0.1)

        MeasurementsChart.ResetAutoValues()
        MeasurementsChart.ChartAreas("ChartArea1").AxisY.RoundAxisValues()


    End Sub

    Private Sub chkAllPoints_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAllPoints.CheckedChanged
        ' Each assignment that changes a box raises CheckHandler, so the settings list and the Y
        ' axis are updated once per changed box; slots that are Nothing are skipped.
        For Each chk As CheckBox In chkMessdata
            If Not chk Is Nothing Then chk.Checked = chkAllPoints.Checked
        Next
    End Sub

    Private Sub PrintDocument3_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

    End Sub

    ''' <summary>
    ''' Keeping focus on the chart keeps the mouse wheel events coming to MeasurementsChart_MouseWheel.
    ''' </summary>
    Private Sub MeasurementsChart_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MeasurementsChart.Leave
        MeasurementsChart.Focus()
    End Sub

    Private Sub btnVerbinden_Click(ByVal sender As System.Windows.Forms.Button, ByVal e As System.EventArgs) Handles btnVerbinden.Click
        ' Every click, whether it connects or disconnects, resets the pause state and the pause
        ' button text.
        btnBreak.Enabled = True
        IsPause = False
        btnBreak.Text = My.Resources.Pause

        'Connect or Disconnect from or to the Device
        If Protocol.IsOpen = False Or IsOpen = False Then

            If chkNetworkConnection.Checked Then

                ' The TCP connection always uses port 4000.
                TryConnectOnTcp(txtIpAddress.Text, 4000)

            ElseIf My.Settings.MessgeraetCOM <> "" Then

                ' The saved port and baud rate are tried first, and the full scan runs only if
                ' that attempt leaves the protocol closed.
                TryConnectOn(My.Settings.MessgeraetCOM, My.Settings.MessgeraetBaudRate)

                If Not Protocol.IsOpen Then TryConnect()
            Else
                TryConnect()
            End If

        Else
            'Disconnect from Device
            NeueMessungFrm.VerlaufOnlineStopButton_Click(Nothing, Nothing)
            Me.ToolStripStatusLabel1.Text = My.Resources.DisconnectConnection
            IsOpen = False
            btnVerbinden.Enabled = False

            ' RunWorkerAsync throws while the worker is still busy, so this loop waits, pumping
            ' messages so the UI and the worker's completion keep running.
            While ReadData.IsBusy
                Application.DoEvents()
            End While

            ReadData.RunWorkerAsync()

            ' After restarting the worker, the display is cleared through btnClear_Click.
            btnClear_Click(Nothing, Nothing)

        End If


    End Sub

    Private Sub TryConnectOnTcp(Hostname As String, Port As Integer)

        Me.ToolStripStatusLabel1.Text = My.Resources.ConnectingToDeviceOn & Hostname
        ' DoEvents lets the status label repaint before the blocking connect call.
        Application.DoEvents()

        If Protocol.ConnectToJ2KNOnTcp(Hostname, Port) Then
            btnVerbinden.Text = My.Resources.Disconnect
            Me.EnableTCPIPSettings(False)
            Me.ToolStripStatusLabel1.Text = My.Resources.ConnectedOn & Hostname
            Me.lblSetup.Text = My.Resources.SerialNumberString & Protocol.Serialnumber

            Me.IsOpen = True
            ' After a TCP connection the timer ticks every 5 ms; the serial paths start it with
            ' whatever interval it already has.
            Me.SekundenTimer.Interval = 5

            Me.SekundenTimer.Start()

        Else
            ' A failed TCP attempt closes the protocol connection and re-enables the connect
            ' button.
            Protocol.CloseConnection()
            btnVerbinden.Enabled = True
            Me.ToolStripStatusLabel1.Text = My.Resources.NotConnected
        End If
    End Sub

    Private Sub TryConnectOn(Port As String, Baud As Integer)
        Me.ToolStripStatusLabel1.Text = My.Resources.ConnectingToDeviceOn & Port & My.Resources.WithString & Baud.ToString & My.Resources.Baud
        Application.DoEvents()
        Dim TmpBaud As Integer = Baud
        Dim TmpPort As String = Port

        ' Waits one second before the serial attempt.
        System.Threading.Thread.Sleep(1000)

        If Protocol.ConnectToJ2KNOn(TmpPort, TmpBaud) Then
            btnVerbinden.Text = My.Resources.Disconnect
            Me.EnableTCPIPSettings(False)
            Me.ToolStripStatusLabel1.Text = My.Resources.ConnectedOn & Port & My.Resources.WithString & Baud.ToString & My.Resources.Baud
            Me.lblSetup.Text = My.Resources.SerialNumberString & Protocol.Serialnumber

            Me.IsOpen = True
            Me.SekundenTimer.Start()
        Else
            btnVerbinden.Enabled = True
            Me.ToolStripStatusLabel1.Text = My.Resources.NotConnected
        End If
    End Sub

    Private Sub TryConnect()
        ' The button stays disabled during the scan and is enabled again only when no connection
        ' is made.
        btnVerbinden.Enabled = False

        Dim Baudrates() As Integer = {38400, 19200, 14400, 9600, 4800, 2400, 1200}
        Dim Ports() As String = System.IO.Ports.SerialPort.GetPortNames
        ' Friendly names keyed by port name, used to recognise Bluetooth ports.
        Dim Bezeichner As Dictionary(Of String, String) = MessgeraetFrm.SerialFriendlyNames

        FortschrittFrm.Show(Me)
        FortschrittFrm.Button.Visible = True
        FortschrittFrm.Button.Enabled = True
        FortschrittFrm.Button.Text = My.Resources.Cancel
        FortschrittFrm.ButtonClicked = False
        FortschrittFrm.ProgressBar.Minimum = 0
        ' One step per port plus one per baud rate of the full list, plus one: 3 ports give 3 × 7
        ' + 1 = 22.
        FortschrittFrm.ProgressBar.Maximum = (Ports.Count * (Baudrates.Length)) + 1
        FortschrittFrm.Text = My.Resources.ConnectWithDevice

        For i As Integer = 0 To Ports.Count - 1
            ' Cancelling through FortschrittFrm.ButtonClicked is checked before each port and
            ' before each baud rate.
            If FortschrittFrm.ButtonClicked = True Then Exit For

            Dim value As String = ""
            ' TryGetValue leaves value as Nothing for a port without a friendly name, which the
            ' IsNot Nothing checks handle.
            Bezeichner.TryGetValue(Ports(i), value)

            If value IsNot Nothing AndAlso value.IndexOf(My.Resources.BluetoothDeviceString) > -1 Then
                ' Bluetooth ports are skipped entirely unless WithBluetooth is set.
                If Not My.Settings.WithBluetooth Then GoTo nextport
            End If

            Me.ToolStripStatusLabel1.Text = My.Resources.ConnectingToDeviceOn & Ports(i) & My.Resources.WithString & Baudrates(0).ToString & My.Resources.Baud
            FortschrittFrm.Label.Text = Me.ToolStripStatusLabel1.Text
            FortschrittFrm.ProgressBar.Value += 1

            If value IsNot Nothing AndAlso value.IndexOf(My.Resources.BluetoothDeviceString) > -1 Then
                ' Bluetooth ports are tried only at 9600 baud; other ports go through the full
                ' list from fastest to slowest.
                Baudrates = {9600}
            Else
                Baudrates = {38400, 19200, 14400, 9600, 4800, 2400, 1200}
            End If

            For x As Integer = 0 To Baudrates.Length - 1
                FortschrittFrm.Label.Text = My.Resources.ConnectingToDeviceOn & Ports(i) & My.Resources.WithString & Baudrates(x).ToString & My.Resources.Baud
                ' Cancel jumps to the end of the port loop body, and the check at the top of the
                ' next port then leaves the loop.
                If FortschrittFrm.ButtonClicked = True Then GoTo exit_conloop

                If FortschrittFrm.ProgressBar.Value < FortschrittFrm.ProgressBar.Maximum - 1 Then
                    FortschrittFrm.ProgressBar.Value += 1
                End If

                Application.DoEvents()
                Dim TmpBaud As Integer = Baudrates(x)
                Dim TmpPort As String = Ports(i)

                ' With this one-second pause per attempt, 3 non-Bluetooth ports that all fail take
                ' at least 21 seconds.
                System.Threading.Thread.Sleep(1000)

                If Protocol.ConnectToJ2KNOn(TmpPort, TmpBaud) Then
                    btnVerbinden.Text = My.Resources.Disconnect
                    Me.EnableTCPIPSettings(False)
                    Me.ToolStripStatusLabel1.Text = My.Resources.ConnectedOn & Ports(i) & My.Resources.WithString & Baudrates(x).ToString & My.Resources.Baud
                    Me.lblSetup.Text = My.Resources.SerialNumberString & Protocol.Serialnumber

                    ' The working pair is saved so the next connect click tries it directly before
                    ' any scan.
                    My.Settings.MessgeraetCOM = TmpPort
                    My.Settings.MessgeraetBaudRate = TmpBaud

                    Me.IsOpen = True
                    Me.SekundenTimer.Start()
                    FortschrittFrm.Close()
                    ' Returning here means the code after the loop runs only when no port and baud
                    ' rate worked or the scan was cancelled.
                    Exit Sub

                End If
            Next
exit_conloop:
nextport:
        Next

        FortschrittFrm.Close()
        btnVerbinden.Enabled = True
        Me.ToolStripStatusLabel1.Text = My.Resources.NotConnected


    End Sub

End Class
