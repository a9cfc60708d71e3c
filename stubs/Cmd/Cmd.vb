' Stand-in for Windows' command shell (cmd.exe) with its device manager, host programs that
' aren't here: "cmd /c devmgmt.msc" opens a window that lists this machine's serial ports
' (SerialPort.GetPortNames), the devices the user looks for there; any other command is refused.
Imports System
Imports System.IO.Ports
Imports System.Windows.Forms

Module Cmd

    Function Main(args As String()) As Integer
        Dim command As String = String.Join(" ", args)
        If Not String.Equals(command, "/c devmgmt.msc", StringComparison.OrdinalIgnoreCase) Then
            Console.Error.WriteLine("cmd: not supported here: " & command)
            Return 1
        End If
        Dim ports As New ListBox With {.Dock = DockStyle.Fill}
        ports.Items.AddRange(SerialPort.GetPortNames())
        Dim manager As New Form With {.Text = "Device Manager: Ports (COM & LPT)"}
        manager.Controls.Add(ports)
        Application.Run(manager)
        Return 0
    End Function

End Module
