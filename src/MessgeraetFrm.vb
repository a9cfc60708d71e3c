' Lets the user pick the serial port, baud rate, device, CSV folder, Bluetooth use and temperature
' unit, and writes each choice to My.Settings. Load fills the port list from SerialFriendlyNames
' as "port friendly-name" entries, falling back to the plain `ports` list if the query throws. It
' then restores the saved selections. Change handlers keep MessgeraetCOM, MessgeraetName and the
' settings in step. ExtractCOMName reverses the entry format so that only the port part is
' compared and stored.
Imports System.Management
Imports System.IO.Ports
Imports System.IO

Public Class MessgeraetFrm

    ''' <summary>
    ''' Builds a map from port name to Windows device name by matching each device in the queried
    ''' class against the ports from GetPortNames. Add throws on a duplicate port key, which Load's
    ''' Catch absorbs.
    ''' </summary>
    Public Function SerialFriendlyNames() As Dictionary(Of String, String)

        Dim SerialDictionary As New Dictionary(Of String, String)
        Dim SerialPorts() As String = SerialPort.GetPortNames()

        Using Serial As Management.ManagementObjectSearcher =
         New Management.ManagementObjectSearcher("Select * from Win32_PnPEntity Where ClassGuid='{4D36E978-E325-11CE-BFC1-08002BE10318}'")

            Using SerialDevices As Management.ManagementObjectCollection = Serial.Get()

                For Each Device As ManagementObject In SerialDevices
                    Using Device
                        Dim DeviceName As String = CStr(Device("Name"))
                        For Each Port As String In SerialPorts
                            ' The closing parenthesis keeps ports apart: for port COM1, "Device
                            ' (COM10)" does not end with "(COM1)", so only an exact port match is
                            ' added.
                            If DeviceName.EndsWith(String.Format("({0})", Port)) Then
                                SerialDictionary.Add(Port, DeviceName)
                            End If
                        Next
                    End Using
                Next
            End Using
        End Using

        Return SerialDictionary
    End Function

    ' im PortComboBox.Item steht 'COMx <Beschreibung>'
    ' Da der Com-Port ganz am Anfang steht. Sonst, d.h. mit Suchproblemen behaftet, exakt extrahieren.
    Public Function ExtractCOMName(ByVal s As String) As String
        ' Returns the trimmed text before the first space. For example, "COM3 USB Serial Device
        ' (COM3)" gives "COM3". A string without a space comes back whole, and an empty string
        ' gives "".
        Dim c As String = s
        For i As Integer = 0 To s.Length - 1
            If s.Substring(i, 1) = " " Then
                c = s.Substring(0, i)
                Exit For
            End If
        Next

        Return Trim(c)
    End Function


    Private Sub MessgeraetFrm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the form's resources whenever it is closed.
        Me.Dispose()
    End Sub

    Private Sub MessgeraetFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim S As String = ""
        ' If the saved rate is not in the list, IndexOf gives -1 and nothing is selected.
        cmbBaudRates.SelectedIndex = cmbBaudRates.Items.IndexOf(My.Settings.MessgeraetBaudRate)

        Try
            Me.PortComboBox.Items.Clear()
            For Each kvp As KeyValuePair(Of String, String) In SerialFriendlyNames()
                Me.PortComboBox.Items.Add(kvp.Key + " " + kvp.Value)
            Next

        Catch ex As Exception
            ' Clears any entries already added before the failure, so the fallback list is not
            ' mixed with partial results.
            Me.PortComboBox.Items.Clear()
            For Each S In ports
                Me.PortComboBox.Items.Add(S)
            Next
        End Try


        Dim Found As Boolean = False
        For i As Integer = 0 To Me.PortComboBox.Items.Count - 1
            ' Compares only the port part, so a changed friendly name still finds the saved port.
            If MessgeraetCOM = ExtractCOMName(CStr(Me.PortComboBox.Items(i))) Then
                Found = True
                Me.PortComboBox.SelectedIndex = i
                Exit For
            End If
        Next i
        If Found = False Then
            ' Setting SelectedIndex fires the port change handler, which stores the first port as
            ' the new setting.
            If Me.PortComboBox.Items.Count > 0 Then Me.PortComboBox.SelectedIndex = 0
        End If

        ' Same restore rule as for the port: use the saved name if it is listed, else the first
        ' entry.
        If Me.MessgeraetComboBox.Items.IndexOf(MessgeraetName) > -1 Then
            Me.MessgeraetComboBox.SelectedIndex = Me.MessgeraetComboBox.Items.IndexOf(MessgeraetName)
        Else
            If Me.MessgeraetComboBox.Items.Count > 0 Then Me.MessgeraetComboBox.SelectedIndex = 0
        End If

        Me.FolderBrowserDialog.ShowNewFolderButton = False
        Me.CSVIOFolderTextBox.Text = My.Settings.CSVIOFolder

        Me.ChkBluetooth.Checked = My.Settings.WithBluetooth

        ' Cleared first so that any saved unit other than "F" shows as Celsius.
        Me.ChkFahrenheit.Checked = False
        If My.Settings.TemperatureUnit = "F" Then
            Me.ChkFahrenheit.Checked = True
        End If

        SetTooltips()

    End Sub

    Private Sub SetTooltips()
        ToolTip.SetToolTip(Me.MessgeraetComboBox, My.Resources.TTChooseDevice)
        ToolTip.SetToolTip(Me.cmbBaudRates, My.Resources.TTChooseSpeed)
        ToolTip.SetToolTip(PortComboBox, My.Resources.TTChoosePort)
        ToolTip.SetToolTip(CSVIOFolderSelectButton, My.Resources.TTChooseOfflineFolder)
        ToolTip.SetToolTip(SystemsteuerungButton, My.Resources.TTStartDevicemanager)
        ToolTip.SetToolTip(ChkBluetooth, My.Resources.TTUseBluetooth)
    End Sub

    Private Sub PortComboBox_SelectedValueChanged(sender As Object, e As EventArgs) Handles PortComboBox.SelectedValueChanged
        ' Stores only the port part, the same form that Load compares against.
        MessgeraetCOM = ExtractCOMName(CStr(Me.PortComboBox.Items(Me.PortComboBox.SelectedIndex)))
        My.Settings.MessgeraetCOM = MessgeraetCOM
    End Sub

    Private Sub MessgeraetComboBox_SelectedValueChanged(sender As Object, e As EventArgs) Handles MessgeraetComboBox.SelectedValueChanged
        MessgeraetName = CStr(Me.MessgeraetComboBox.Items(Me.MessgeraetComboBox.SelectedIndex))
    End Sub


    Private Sub SystemsteuerungButton_Click(sender As Object, e As EventArgs) Handles SystemsteuerungButton.Click
        ' Opens Device Manager through cmd so the user can look up port assignments.
        Shell("cmd /c devmgmt.msc", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub CSVIOFolderSelectButton_Click(sender As Object, e As EventArgs) Handles CSVIOFolderSelectButton.Click
        ' Starts the dialog at the saved folder only while it still exists.
        If Directory.Exists(My.Settings.CSVIOFolder) Then FolderBrowserDialog.SelectedPath = My.Settings.CSVIOFolder

        If Me.FolderBrowserDialog.ShowDialog = DialogResult.OK Then
            My.Settings.CSVIOFolder = Me.FolderBrowserDialog.SelectedPath
            Me.CSVIOFolderTextBox.Text = My.Settings.CSVIOFolder
        End If
    End Sub

    Private Sub FormatButton_Click(sender As Object, e As EventArgs)

        ' Stores the selected port the same way as the port change handler.
        MessgeraetCOM = ExtractCOMName(CStr(Me.PortComboBox.Items(Me.PortComboBox.SelectedIndex)))

        My.Settings.MessgeraetCOM = MessgeraetCOM

    End Sub

    Private Sub cmbBaudRates_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbBaudRates.SelectedIndexChanged
        ' Skips the -1 index that an unmatched rate leaves after Load.
        If cmbBaudRates.SelectedIndex >= 0 Then
            My.Settings.MessgeraetBaudRate = CStr(cmbBaudRates.Items(cmbBaudRates.SelectedIndex))
        End If
    End Sub

    ''' <summary>
    ''' Click fires only on user action, so setting Checked in Load does not write the value back.
    ''' </summary>
    Private Sub ChkBluetooth_Click(sender As Object, e As EventArgs) Handles ChkBluetooth.Click
        My.Settings.WithBluetooth = Me.ChkBluetooth.Checked
    End Sub

    Private Sub ChkFahrenheit_CheckedChanged(sender As Object, e As EventArgs) Handles ChkFahrenheit.CheckedChanged
        ' Defaults to "C" and switches to "F" only when the box is checked.
        My.Settings.TemperatureUnit = "C"
        If Me.ChkFahrenheit.Checked Then
            My.Settings.TemperatureUnit = "F"
        End If
    End Sub

End Class
