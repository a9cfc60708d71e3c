' Stand-in for the Windows file manager (explorer.exe), which isn't here: it opens the folder it
' is given ("/e,/root,<folder>" or just "<folder>") with the desktop's file manager, through
' xdg-open.
Imports System
Imports System.Diagnostics

Module Explorer

    Function Main(args As String()) As Integer
        ' The arguments come split at spaces; a folder's name may hold some.
        Dim folder As String = String.Join(" ", args)
        For Each switch As String In {"/e,", "/root,"}
            If folder.StartsWith(switch, StringComparison.OrdinalIgnoreCase) Then folder = folder.Substring(switch.Length)
        Next
        If folder = "" Then folder = Environment.CurrentDirectory
        Try
            Dim psi As New ProcessStartInfo("xdg-open", """" & folder & """")
            psi.UseShellExecute = False
            Dim opener As Process = Process.Start(psi)
            opener.WaitForExit()
            Return opener.ExitCode
        Catch ex As Exception
            Console.Error.WriteLine("explorer: cannot open " & folder & ": " & ex.Message)
            Return 1
        End Try
    End Function

End Module
