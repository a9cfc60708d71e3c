Imports DAS5.My.Resources

''' <summary>
''' The online jobs against the device stand-in (stubs/J2KDevice), which the test starts on TCP
''' port 4000, the port the program always uses.
''' </summary>
<Collection("Program")>
Public Class DeviceTests

    Friend Shared Function StartDevice() As Process
        Dim p As Process = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(ProgramFolder, "J2KDevice.exe") & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        p.StandardOutput.ReadLine()     ' "listening on ..."
        Return p
    End Function

    Friend Shared Sub StopDevice(p As Process)
        If Not p.HasExited Then p.Kill()
        p.WaitForExit()
    End Sub

    ''' <summary>Online tab as its user does it: TCP box ticked, IP typed, Verbinden.</summary>
    Friend Shared Sub ConnectOverTcp(frm As DAS5.MainFrm)
        frm.MainTabControl.SelectedTab = frm.OnlineTabpage
        frm.chkNetworkConnection.Checked = True
        frm.txtIpAddress.Text = "127.0.0.1"
        frm.btnVerbinden.PerformClick()
        Pump(3)
    End Sub

    <Fact>
    Public Sub ConnectOverTcpFillsOnlineGridWithLiveValues()
        Dim device As Process = StartDevice()
        Dim frm As DAS5.MainFrm = StartMainWindow()
        Try
            ConnectOverTcp(frm)
            Assert.Equal(Resources.ConnectedOn & "127.0.0.1", frm.ToolStripStatusLabel1.Text)
            Assert.Equal(Resources.SerialNumberString & &H1234, frm.lblSetup.Text)
            Assert.Equal("Heizöl EL", frm.LblOnlineBrennstoff.Text)

            Dim o2 As DataGridViewRow = frm.OnlineDataGrid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) r.Cells("ValueName").Value = Resources.Value03)
            Assert.Equal("%", o2.Cells("ValueUnit").Value)
            Assert.InRange(CDbl(o2.Cells("ValueValue").Value), 2.0, 6.0)

            ' A second click on the same button disconnects. The one window this opens is closed
            ' with OK, and the protocol is then checked to be closed.
            WithAnswers(Sub()
                            frm.btnVerbinden.PerformClick()
                            Pump(2)
                        End Sub, Answer(DialogResult.OK))
            Assert.Equal(Resources.Disconnected, frm.ToolStripStatusLabel1.Text)
            Assert.False(frm.Protocol.IsOpen)
        Finally
            CloseMainWindow()
            StopDevice(device)
        End Try
    End Sub

    <Fact>
    Public Sub PointMeasurementAddsMessungAndMessdatenRowWithDeviceValues()
        ' With no data file, the window starts with empty tables, so the counts of 1 below count
        ' only this test's rows.
        If File.Exists(DataFile) Then File.Delete(DataFile)
        Dim device As Process = StartDevice()
        Dim frm As DAS5.MainFrm = StartMainWindow()
        Try
            ConnectOverTcp(frm)
            frm.MainTabControl.SelectedTab = frm.KundenTabPage
            frm.BtnAddCustomer.PerformClick()
            ' EndEdit commits the new customer row to its table before the measurement page uses
            ' it.
            frm.KundenBindingSource.EndEdit()
            Dim ds As DAS5.DAS5DatabaseDataSet = frm.DAS5DatabaseDataSet

            frm.MainTabControl.SelectedTab = frm.MessungenTabPage
            ' No site yet: the program offers the standard one, then the dialog takes a point.
            WithAnswers(Sub()
                            frm.NeueMessungButton.PerformClick()
                            Pump(2)
                        End Sub, Answer(DialogResult.Yes), Function(f)
                                                               ' The first window gets Yes to the standard site.
                                                               ' The dialog then gets its first type, and its
                                                               ' add-from-online button is clicked. The asserts
                                                               ' below show this yields one point measurement
                                                               ' holding one data row of live values.
                                                               Dim dlg As DAS5.NeueMessungFrm = f
                                                               dlg.TypComboBox.SelectedIndex = 0
                                                               dlg.PunktOnlineDataAddButton.PerformClick()
                                                               Return True
                                                           End Function)

            Assert.Equal(1, ds.Messungen.Count)
            Assert.Equal(Resources.PointMeasurement, ds.Messungen(0)("TypMessung"))
            Assert.Equal(1, ds.Messdaten.Count)
            Dim row As DataRow = ds.Messdaten(0)
            ' The data row's MESSUNGID must match the new measurement's, which links the row to
            ' that measurement.
            Assert.Equal(ds.Messungen(0)("MESSUNGID"), row("MESSUNGID"))
            Assert.Equal(CStr(&H1234), row("Seriennummer"))
            Assert.InRange(CDbl(row("O2")), 2.0, 6.0)
            Assert.InRange(CDbl(row("Temp_Gas")), 130.0, 190.0)
            Assert.Equal("Heizöl EL", row("Brennstoff_Text"))
        Finally
            CloseMainWindow()
            StopDevice(device)
        End Try
    End Sub

    <Fact>
    Public Sub DeviceThatDropsTheLineEndsTheConnectionWithAMessage()
        Dim device As Process = StartDevice()
        Dim frm As DAS5.MainFrm = StartMainWindow()
        Try
            ConnectOverTcp(frm)
            StopDevice(device)
            Assert.Equal({Resources.Disconnected}, WithAnswers(Sub() Pump(5), Answer(DialogResult.OK)))
            Assert.Equal(Resources.Disconnected, frm.ToolStripStatusLabel1.Text)
            Assert.True(frm.btnVerbinden.Enabled)
        Finally
            CloseMainWindow()
        End Try
    End Sub

    <Fact>
    Public Sub ConnectWhereNoDeviceAnswersEndsNotConnected()
        Dim frm As DAS5.MainFrm = StartMainWindow()
        Try
            ConnectOverTcp(frm)
            Assert.Equal(Resources.NotConnected, frm.ToolStripStatusLabel1.Text)

            ' Then the serial scan over this machine's ports, no port saved; its progress window's
            ' Abbrechen ends it after the first try.
            DAS5.My.Settings.MessgeraetCOM = ""
            frm.chkNetworkConnection.Checked = False
            ' WithAnswers does not pump messages itself, so its timer can only answer while the
            ' click's own work runs a message loop. Answering the progress window is what lets the
            ' click return.
            WithAnswers(Sub() frm.btnVerbinden.PerformClick(), Function(f)
                                                                   DirectCast(f, DAS5.FortschrittFrm).Button.PerformClick()
                                                                   Return True
                                                               End Function)
            Assert.Equal(Resources.NotConnected, frm.ToolStripStatusLabel1.Text)
            Assert.True(frm.btnVerbinden.Enabled)
        Finally
            CloseMainWindow()
        End Try
    End Sub

End Class
