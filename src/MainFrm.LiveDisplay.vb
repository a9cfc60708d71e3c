' Drives the main form's live display after each background read. When the connection is open, it
' either averages a rolling history of reads or uses the latest read, then sends the result to the
' chart and the large-display panels. It also re-ticks grid checkboxes from the saved name lists
' and restarts a 250 ms timer unless paused. When the connection is closed, it clears the history
' and resets the connection controls. Grid clicks keep the checkboxes and saved lists in step, and
' each large-display panel paints its grid row scaled to its own size.
Imports System.Threading
Imports DAS5.CValueSettingsList
Imports DAS5.Value

Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Two paths depend on Protocol.IsOpen: open refreshes every display from the newest data,
    ''' closed tears the connection down and warns the user.
    ''' </summary>
    Private Sub ReadData_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles ReadData.RunWorkerCompleted

        Dim Buff2() As J2KProtocol.DataStructure
        Dim Buff As J2KProtocol.DataStructure()
        Dim i As Integer
        Dim SumVal As Long
        Dim k As Integer
        Dim j As Integer
        Dim l As Integer
        Dim m As Integer
        Dim n As Integer
        Dim CountNotValid As Integer

        If Protocol.IsOpen Then

            ReadyRead = True

            btnClear.Enabled = False
            LblOnlineBrennstoff.Text = OnlineBrennstoff

            If ChkMedian.Checked Then
                'Create Average
                ReDim Buff(19)
                ' Each history entry gets its own array, so the stored entry does not share the
                ' LastReadValues array itself.
                ReDim Buff2(Protocol.LastReadValues.Length)

                For i = 0 To Protocol.LastReadValues.Length - 1
                    Buff2(i) = Protocol.LastReadValues(i)
                Next


                ' MedianA works as a first-in, first-out window: new reads are appended and the
                ' oldest are trimmed from the front.
                MedianA.Add(Buff2)

                While MedianA.Count > MaxMedianA
                    MedianA.RemoveAt(0)
                End While

                ' The last list entry means a 360-entry window; any other entry's text is
                ' converted to the count. The new size only takes effect at the next trim, because
                ' trimming has already happened above.
                If domainTimeList.SelectedIndex = domainTimeList.Items.Count - 1 Then
                    MaxMedianA = 360
                Else
                    MaxMedianA = domainTimeList.Text
                End If

                ' Buff has 20 slots (0 to 19), so only the first 20 channels are averaged; name,
                ' unit and other metadata come from the oldest stored read.
                For k = 0 To Buff.Length - 1
                    SumVal = 0
                    Buff(k).Deci = MedianA(0)(k).Deci
                    Buff(k).Index = MedianA(0)(k).Index
                    Buff(k).Name = MedianA(0)(k).Name
                    Buff(k).Shown = MedianA(0)(k).Shown
                    Buff(k).Unit = MedianA(0)(k).Unit

                    CountNotValid = 0
                    For j = 0 To MedianA.Count - 1
                        ' Invalid readings are left out of both the sum and the divisor. For
                        ' example, five reads of 10, 12, invalid, 14, invalid give 36 / 3 = 12.
                        If Protocol.NotValidValue(MedianA(j)(k).Value, MedianA(j)(k).Index) Then
                            CountNotValid = CountNotValid + 1
                        Else
                            SumVal = SumVal + MedianA(j)(k).Value
                        End If
                    Next

                    ' If every stored reading of a channel is invalid, the value is set to 0
                    ' instead of dividing by zero.
                    If MedianA.Count <= CountNotValid Then
                        Buff(k).Value = 0
                    Else
                        Buff(k).Value = SumVal / (MedianA.Count - CountNotValid)
                    End If
                Next
                DisplayValuesInGraph(Buff)
                DisplayValuesInBigdisplay(Buff)

            End If

            ' TimeMedian is updated on every open completion, whether or not averaging is on.
            TimeMedian = DateTime.Now

            If ChkMedian.Checked = False Then
                DisplayValuesInGraph(Protocol.LastReadValues)
                DisplayValuesInBigdisplay(Protocol.LastReadValues)
                DisplayTime = DateTime.Now
            End If


            'DataPointsWhichAreLargeDisplayed
            If My.Settings.BigDisplaySettings IsNot Nothing Then
                ' This pass only sets checkboxes to True for names in the saved list; it never
                ' clears them.
                For l = 0 To My.Settings.BigDisplaySettings.Count - 1
                    For m = 0 To OnlineDataGrid.Rows.Count - 1
                        If My.Settings.BigDisplaySettings(l) = OnlineDataGrid.Rows(m).Cells("ValueName").Value Then
                            OnlineDataGrid.Rows(m).Cells("ValueBigDisplay").Value = True
                        End If
                    Next
                Next

            End If

            'DataPointsDisPlayedInChart
            If My.Settings.ChartValueSettings IsNot Nothing Then
                For l = 0 To My.Settings.ChartValueSettings.Count - 1
                    For m = 0 To OnlineDataGrid.Rows.Count - 1
                        If My.Settings.ChartValueSettings(l) = OnlineDataGrid.Item("ValueName", m).Value Then
                            OnlineDataGrid.Rows(m).Cells("ValueDraw").Value = True
                        End If
                    Next
                Next
            End If

            btnVerbinden.Enabled = True
            ButtonPunktPdfExport.Enabled = True
        Else

            ' Clearing the history means a reconnect starts a fresh average instead of mixing in
            ' old reads.
            MedianA.Clear()

            ButtonPunktPdfExport.Enabled = False
            btnVerbinden.Text = My.Resources.Connect
            EnableTCPIPSettings(True)
            ToolStripStatusLabel1.Text = My.Resources.Disconnected
            btnClear.Enabled = True
            btnVerbinden.Enabled = True
            IsOpen = False
            Protocol.CloseConnection()

            MessageBox.Show(My.Resources.Disconnected, My.Resources.Disconnected, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If

        ' This runs on both the open and closed paths.
        If WantsToRead Then
            NeueMessungFrm.AddWerte()
        End If

        ' Invalidating each child control makes the panels repaint through OnlinePanel_Paint with
        ' the new grid values.
        For i = 0 To OnlinePanel.Controls.Count - 1
            OnlinePanel.Controls(i).Invalidate()
        Next

        ' StartTimer checks IsPause again, so calling it from elsewhere is also a no-op while
        ' paused.
        If Not IsPause Then
            StartTimer()

        End If

    End Sub

    Public Sub StartTimer()
        If Not IsPause Then
            ' The last read values are reset before the timer is armed; the interval is in
            ' milliseconds.
            Protocol.ResetLastReadValue()

            SekundenTimer.Interval = 250
            SekundenTimer.Start()
        End If
    End Sub


    Private Sub OnlineDataGrid_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OnlineDataGrid.CellContentClick
        ' A negative RowIndex is the header row, which has no data.
        If e.RowIndex < 0 Then Exit Sub

        ' Column 3 is the chart toggle and column 4 the large-display toggle, matched by position.
        ' Each click flips the cell and then adds or removes the row's name in the matching saved
        ' list.
        If e.ColumnIndex = 3 Then

            OnlineDataGrid.Rows(e.RowIndex).Cells("ValueDraw").Value = Not OnlineDataGrid.Rows(e.RowIndex).Cells("ValueDraw").Value
            If Not OnlineDataGrid.Rows(e.RowIndex).Cells("ValueDraw").Value = True Then

                ' Series are indexed by grid row, so row n's curve is OnlineChart.Series(n).
                If OnlineChart.Series(e.RowIndex).Points.Count > 0 Then
                    OnlineChart.Series(e.RowIndex).IsVisibleInLegend = False

                    OnlineChart.Series(e.RowIndex).Points.Clear()
                End If

                My.Settings.ChartValueSettings.Remove(OnlineDataGrid.Item("ValueName", e.RowIndex).Value)
            Else
                If Not IsPause Then
                    ' Turning a curve on clears the whole chart unless the display is paused.
                    ClearOnlinechart()
                End If

                My.Settings.ChartValueSettings.Add(OnlineDataGrid.Item("ValueName", e.RowIndex).Value)
            End If
        End If
        If e.ColumnIndex = 4 Then

            OnlineDataGrid.Rows(e.RowIndex).Cells("ValueBigDisplay").Value = Not OnlineDataGrid.Rows(e.RowIndex).Cells("ValueBigDisplay").Value
            If Not OnlineDataGrid.Rows(e.RowIndex).Cells("ValueBigDisplay").Value = True Then

                My.Settings.BigDisplaySettings.Remove(OnlineDataGrid.Item("ValueName", e.RowIndex).Value)
            Else

                My.Settings.BigDisplaySettings.Add(OnlineDataGrid.Item("ValueName", e.RowIndex).Value)
            End If
        End If

    End Sub


    Private Sub chkDisplayMenu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDisplayMenu.CheckedChanged
        MainProgramMenuStrip.Visible = chkDisplayMenu.Checked

        ' Hiding the menu also removes the window border, and showing it makes the window sizable
        ' again.
        If Not chkDisplayMenu.Checked Then Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        If chkDisplayMenu.Checked Then Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable

    End Sub


    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' The grid rows, chart series and fuel label are cleared together, so no series is left
        ' without its row.
        OnlineDataGrid.Rows.Clear()
        OnlineChart.Series.Clear()
        LblOnlineBrennstoff.Text = ""
    End Sub

    'Paint
    Private Sub OnlinePanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        ' The FlowLayoutPanel container draws nothing itself; only its child panels are painted.
        If sender.GetType.FullName = "System.Windows.Forms.FlowLayoutPanel" Then

        Else
            If Not Protocol.IsOpen() Then Exit Sub

            Dim f As Font
            Dim fname As Font
            Dim fontSmall As Font

            Dim clock As New clsDigitalClock(e.Graphics)
            Dim h As Integer = sender.ClientSize.Height
            Dim w As Integer = sender.ClientSize.Width
            Dim nA As Object
            Dim fontSize As Integer
            Dim PosX As Integer
            Dim PosY As Integer
            Dim sA As String
            Dim sB As String
            Dim sR As String
            Dim ss As SizeF
            Dim sN As String

            ' Each panel's Tag holds the grid row index it displays.
            nA = sender.Tag
            sN = OnlineDataGrid.Rows(CInt(nA)).Cells("ValueName").Value
            sR = OnlineDataGrid.Rows(CInt(nA)).Cells("ValueValue").Value

            sB = OnlineDataGrid.Rows(CInt(nA)).Cells("ValueUnit").Value

            sender.Text = ""
            clock.DrawRoundedRectangle(sender.ClientSize)

            If sR = Nothing Then
                sR = "0"
            End If

            ' The value font is a third of the smaller side. With h = 90 and w = 300 it is 30 px;
            ' with w = 60 and h = 90 it is 20 px.
            fontSize = h / 3
            ' If the height < width / 3 the next if statement is necessary
            If (w < h) Then fontSize = w / 3


            f = New Font(Me.Font.FontFamily, fontSize, FontStyle.Regular, GraphicsUnit.Pixel)
            ss = clock.MeasureString(sR, f)
            ' The value is right-aligned with a margin of a tenth of the width. With w = 300 and a
            ' text width of 100, PosX = 300 - 30 - 100 = 170.
            PosX = w - (w / 10) - ss.Width
            PosY = (h / 10)

            clock.DrawSegmentString(sR, f, Brushes.Red, PosX, PosY)
            sA = sN + " " + sB

            fontSize = h / 8
            fname = New Font(Me.Font.FontFamily, fontSize, FontStyle.Regular, GraphicsUnit.Pixel)
            ss = e.Graphics.MeasureString(sA, fname)
            ' The name and unit are centred horizontally near the bottom, starting at h minus
            ' h/4.5.
            PosX = (w / 2) - (ss.Width / 2)
            PosY = h - (h / 4.5)

            e.Graphics.DrawString(sA, fname, Brushes.White, PosX, PosY)
            ' The row index is drawn small and gray in the top-left corner.
            sA = nA.ToString()

            fontSize = h / 12
            fontSmall = New Font(Me.Font.FontFamily, fontSize, FontStyle.Regular, GraphicsUnit.Pixel)
            ss = e.Graphics.MeasureString(sA, fontSmall)
            PosX = (w / 20)
            PosY = (h / 30)

            e.Graphics.DrawString(sA, fontSmall, Brushes.Gray, PosX, PosY)
            ' The three fonts are created on every paint, so they are disposed here to avoid
            ' piling up GDI handles.
            f.Dispose()
            fname.Dispose()
            fontSmall.Dispose()

        End If
    End Sub

End Class
