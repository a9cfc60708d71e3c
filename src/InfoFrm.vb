' Shows a diagnostics dialog. On load it fills the first list box with operating system, memory,
' folder, free drive space, runtime, screen and executable details. It fills the second with the
' state of the SQL Server Compact database connection and the time of the last backup. Both lists
' use native tab stops so labels and values line up in columns. The first list's text can be saved
' to a chosen text file, printed, or put into the body of a new mail message. Printing goes
' through a temporary file that the print button opens into fields read by the page handler.
Imports DAS5.GlobalModule
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports System.Windows.Forms

Public Class InfoFrm
    ''' <summary>
    ''' Win32 list box message that sets tab stops; wParam is the number of stops and lParam points
    ''' to an array of them in dialog units.
    ''' </summary>
    Private Const LB_SETTABSTOPS As Integer = 402
    ''' <summary>
    ''' Set by the print button before printing; the page handler reads it line by line, continuing
    ''' on each page where the previous one stopped.
    ''' </summary>
    Private fileToPrint As IO.StreamReader
    Private printFont As Font
    Private Declare Function SendMessage Lib "user32.dll" Alias "SendMessage" _
        (ByVal hWnd As IntPtr, ByVal wMsg As Integer, _
         ByVal wParam As IntPtr, _
         ByVal lParam As IntPtr) As Integer
    ''' <summary>
    ''' Shortens a string to fit the given pixel width with the given font. TextRenderer with
    ''' ModifyString writes the shortened text back into the string it measured, so it works on a
    ''' copy and returns that. Empty or Nothing input gives an empty string. When a label is passed
    ''' in, the label and tab are part of the measured text, so they count against the width too.
    ''' </summary>
    Public Function SetCompactPath(ByVal s As String, ByVal Width As Integer, ByVal fnt As Font, ByVal flags As TextFormatFlags) As String
        If String.IsNullOrEmpty(s) Then Return String.Empty
        Dim result As String = String.Copy(s)
        ' With PathEllipsis, the middle of the text is replaced by an ellipsis, keeping the start
        ' and the last path segment.
        TextRenderer.MeasureText(result, fnt, New Drawing.Size(Width, 0), flags Or TextFormatFlags.ModifyString)
        Return result
    End Function

    Private Sub InfoFrm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' Frees the form's resources as soon as it closes, so it cannot be shown again and each
        ' opening needs a new instance.
        Me.Dispose()
    End Sub

    Private Sub InfoFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim nResult As Integer

        ' Tab stops at 150 and 260 dialog units; each item holds one tab, so its value starts at
        ' the first stop.
        Dim nTabs() As Integer = {150, 260}
        Dim hTabs As GCHandle
        Dim ptrTabs As IntPtr

        ' The array is pinned so its address stays valid while the native calls read it; both
        ' SendMessage calls return before the handle is freed.
        hTabs = GCHandle.Alloc(nTabs, GCHandleType.Pinned)
        ptrTabs = hTabs.AddrOfPinnedObject()
        nResult = SendMessage(ListBox1.Handle, LB_SETTABSTOPS, _
                              New IntPtr(nTabs.Length), ptrTabs)
        nResult = SendMessage(ListBox2.Handle, LB_SETTABSTOPS, _
                            New IntPtr(nTabs.Length), ptrTabs)

        hTabs.Free()
        Dim sValue As String
        Dim dBl As Double
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()

        ListBox1.Items.Add("Betriebssystem Name : " & Chr(9) & My.Computer.Info.OSFullName)
        ListBox1.Items.Add("Betriebssystem Plattform : " & Chr(9) & My.Computer.Info.OSPlatform)
        ListBox1.Items.Add("Betriebssystem Version : " & Chr(9) & My.Computer.Info.OSVersion)
        sValue = My.Computer.Info.InstalledUICulture.TwoLetterISOLanguageName
        ListBox1.Items.Add("Betriebssystem Sprache : " & Chr(9) & sValue)
        ' The unsigned byte count is converted to Long, and integer division truncates it to whole
        ' megabytes, e.g. 8,589,934,592 bytes gives 8192 MB.
        dBl = CLng(My.Computer.Info.TotalPhysicalMemory) \ (CLng(1024) * 1024)
        ListBox1.Items.Add("Speicher RAM physisch : " & Chr(9) & dBl.ToString & " MB")
        dBl = CLng(My.Computer.Info.TotalVirtualMemory) \ (CLng(1024) * 1024)
        ListBox1.Items.Add("Speicher RAM virtuell : " & Chr(9) & dBl.ToString & " MB")
        dBl = CLng(My.Computer.Info.AvailablePhysicalMemory) \ (CLng(1024) * 1024)
        ListBox1.Items.Add("Speicher RAM physisch verfügbar : " & Chr(9) & dBl.ToString & " MB")
        dBl = CLng(My.Computer.Info.AvailableVirtualMemory) \ (CLng(1024) * 1024)
        ListBox1.Items.Add("Speicher RAM virtuell verfügbar : " & Chr(9) & dBl.ToString & " MB")
        sValue = Environment.GetEnvironmentVariable("SystemRoot")
        ListBox1.Items.Add("Systemverzeichnis : " & Chr(9) & sValue)
        sValue = Application.StartupPath
        ' Only this item is shortened, to 400 pixels measured with the second list's font.
        ListBox1.Items.Add(SetCompactPath("Programmverzeichnis : " & Chr(9) & sValue, 400, ListBox2.Font, TextFormatFlags.PathEllipsis))
        sValue = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        ListBox1.Items.Add("Datenverzeichnis : " & Chr(9) & sValue)
        sValue = My.Settings.BackupPath
        ListBox1.Items.Add("Sicherungsverzeichnis Datenbank : " & Chr(9) & sValue)
        Dim nBl As Long
        ' Free space on the drive that holds the backup folder, truncated to whole gigabytes, e.g.
        ' 53,687,091,200 bytes gives 50 GB.
        nBl = My.Computer.FileSystem.GetDriveInfo(System.IO.Path.GetPathRoot(My.Settings.BackupPath)).AvailableFreeSpace \ (CLng(1024) * 1024 * 1024)
        sValue = nBl.ToString
        ListBox1.Items.Add("Freier Speicher auf Sicherungs-Laufwerk : " & Chr(9) & sValue & " GB")
        ' The system drive is the root of the common data folder ("C:\" on Windows, "/" under Mono,
        ' which has no drive letters).
        nBl = My.Computer.FileSystem.GetDriveInfo(System.IO.Path.GetPathRoot(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData))).AvailableFreeSpace \ (CLng(1024) * 1024 * 1024)
        sValue = nBl.ToString
        ListBox1.Items.Add("Freier Speicher auf System-Laufwerk : " & Chr(9) & sValue & " GB")
        sValue = System.Runtime.InteropServices.RuntimeEnvironment.GetSystemVersion
        ListBox1.Items.Add("NET Framework Version : " & Chr(9) & sValue)
        Dim rc As Rectangle = Screen.PrimaryScreen.Bounds
        Dim cx, cy As Integer
        cx = rc.Width
        cy = rc.Height
        sValue = cx.ToString & " x " & cy.ToString
        ListBox1.Items.Add("Bildschirmauflösung : " & Chr(9) & sValue)
        dBl = My.Computer.Screen.BitsPerPixel
        ListBox1.Items.Add("Farbtiefe : " & Chr(9) & dBl.ToString & " bit")
        sValue = Application.StartupPath & "\DAS5.exe"
        ' The version comes from the file named DAS5.exe in the startup folder.
        Dim versionInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(sValue)
        sValue = versionInfo.FileVersion()
        ListBox1.Items.Add("Dateiversion Executable :" & Chr(9) & sValue.ToString)

        Dim SqlConnection1 As New System.Data.SqlServerCe.SqlCeConnection
        SqlConnection1.ConnectionString = My.Settings.DAS5DatabaseConnectionString
        ' A failed open is only reported, and the lines below still run, so the state line then
        ' shows the connection as not open.
        Try
            SqlConnection1.Open()
        Catch ex As Exception
            ListBox2.Items.Add("Fehler beim Öffnen der DB")
        End Try

        ListBox2.Items.Add("CONNECT " & Chr(9) & SqlConnection1.State.ToString)
        ' The server version is read only when the connection opened; otherwise the value column
        ' stays empty.
        ListBox2.Items.Add("Version " & Chr(9) & If(SqlConnection1.State = System.Data.ConnectionState.Open, SqlConnection1.ServerVersion.ToString, String.Empty))
        ListBox2.Items.Add(SetCompactPath("Database name " & Chr(9) & SqlConnection1.Database.ToString, 400, ListBox2.Font, TextFormatFlags.PathEllipsis))
        ListBox2.Items.Add(SetCompactPath("Datasorce " & Chr(9) & SqlConnection1.DataSource.ToString, 400, ListBox2.Font, TextFormatFlags.PathEllipsis))

        ' Closed right after reading, so the dialog keeps no database connection open.
        SqlConnection1.Close()

        ' A DateTime that was never assigned has binary value 0, which here means no backup has
        ' been made.
        If GlobalModule.dtLetzteSicherung.ToBinary = 0 Then
            ListBox2.Items.Add("Letzte Sicherung" & Chr(9) & "nicht durchgeführt")
        Else
            ' Shown as day, month and year separated by spaces, then the 24-hour time with spaced
            ' colon.
            ListBox2.Items.Add("Letzte Sicherung " & Chr(9) & Format(GlobalModule.dtLetzteSicherung, "dd MM yyyy HH : mm"))
        End If

    End Sub
    Public Sub OpenExplorerWithFile(ByVal path As String)
        Dim psi As New System.Diagnostics.ProcessStartInfo
        ' Explorer's /e and /root switches open a window rooted at the given folder.
        psi.Arguments = "/e,/root," & path & ""
        psi.FileName = "explorer.exe"
        System.Diagnostics.Process.Start(psi)
    End Sub

    Private Sub DataDirButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataDirButton.Click
        OpenExplorerWithFile(My.Settings.BackupPath)
    End Sub
    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        SaveFileDialog.Title = "Datei speichern"
        SaveFileDialog.Filter = "Text-Datei (*.txt)|*.txt"
        SaveFileDialog.FilterIndex = 1
        SaveFileDialog.InitialDirectory = My.Settings.BackupPath
        SaveFileDialog.FileName = "DAS Infomation.txt"
        If SaveFileDialog.ShowDialog() = DialogResult.OK Then
            Dim outputFile As System.IO.StreamWriter = Nothing
            Try
                outputFile = New System.IO.StreamWriter(SaveFileDialog.FileName)
                ' Each item is followed by a carriage return only, so the saved file uses CR as
                ' its line separator.
                For nCount0 As Integer = 0 To ListBox1.Items.Count - 1
                    outputFile.Write(ListBox1.Items(nCount0) + ControlChars.Cr)
                Next
                outputFile.Close()

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                If outputFile IsNot Nothing Then outputFile.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Builds a URI query string: the first parameter gets a ? prefix and later ones get &amp;, so
    ''' a subject and then a body give ?subject=...&amp;body=....
    ''' </summary>
    Private Sub AddMailParam(ByRef sAllParam As String, ByVal sParam As String)
        If sAllParam = String.Empty Then
            sAllParam = "?" & sParam
        Else
            sAllParam = sAllParam & "&" & sParam
        End If
    End Sub
    Private Sub NeueNachricht(ByVal sRecipient As String, Optional ByVal sSubject As String = "", Optional ByVal sBody As String = "")
        Dim sAllParam As String = ""
        If sSubject.Length > 0 Then
            AddMailParam(sAllParam, "subject=" & sSubject)
        End If
        If sBody.Length > 0 Then
            ' Only line breaks are escaped, as %0d and %0a, so a multi-line body keeps its lines
            ' in the mailto URI.
            AddMailParam(sAllParam, "body=" & sBody.Replace(vbCr, "%0d").Replace(vbLf, "%0a"))
        End If
        ' Opens the mailto URI in the default mail program. Mono can't start a link itself
        ' (Win32Exception), so there it is handed to the desktop's opener.
        Try
            Process.Start("mailto: " & sRecipient & sAllParam)
        Catch ex As System.ComponentModel.Win32Exception
            ' For the fallback, the whole URI is quoted so it reaches the opener as a single
            ' argument.
            Process.Start("xdg-open", """mailto: " & sRecipient & sAllParam & """")
        End Try
    End Sub

    Private Sub EMailButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EMailButton.Click
        Dim outputString As String = ""
        For nCount0 As Integer = 0 To ListBox1.Items.Count - 1
            ' Items are joined with CRLF, which the body escaping turns into %0d%0a.
            outputString = outputString + ListBox1.Items(nCount0) + vbCrLf
        Next
        NeueNachricht("@vendor.example", "DAS Information", outputString)
    End Sub

    ''' <summary>
    ''' Draws one page from fileToPrint per call and sets HasMorePages while lines remain;
    ''' PrintDocument keeps calling it until that flag stays false.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, _
        ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
        Handles PrintDocument1.PrintPage
        Dim linesPerPage As Single = 0
        Dim yPos As Single = 0
        Dim count As Integer = 0
        Dim leftMargin As Single = e.MarginBounds.Left
        Dim topMargin As Single = e.MarginBounds.Top
        Dim line As String = Nothing

        ' Calculate the number of lines per page.
        linesPerPage = e.MarginBounds.Height / _
           printFont.GetHeight(e.Graphics)

        ' Print each line of the file.
        While count < linesPerPage
            ' The reader keeps its position between calls, so each page starts with the first line
            ' not yet printed.
            line = fileToPrint.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            ' Lines are stacked at fixed font-height steps below the top margin, e.g. with a
            ' 16-unit font height the third line sits at top margin plus 32.
            yPos = topMargin + (count * _
               printFont.GetHeight(e.Graphics))
            e.Graphics.DrawString(line, printFont, _
               Brushes.Black, leftMargin, yPos, New _
               StringFormat())
            count += 1
        End While

        ' If more lines exist, print another page.
        If Not (line Is Nothing) Then
            ' line is still non-null only when the loop stopped because the page was full, not
            ' because the file ran out.
            e.HasMorePages = True
        End If
    End Sub' PrintDocument1_PrintPage

    Private Sub PrnButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrnButton.Click
        Dim outputFile As System.IO.StreamWriter = Nothing
        ' GetTempFileName creates an empty file with a unique name; it is overwritten here and
        ' deleted after printing or on failure.
        Dim sTempName As String = System.IO.Path.GetTempFileName
        Try
            outputFile = New System.IO.StreamWriter(sTempName)
            For nCount0 As Integer = 0 To ListBox1.Items.Count - 1
                ' CR separators again, which ReadLine in the page handler treats as line ends, so
                ' each item prints as one line.
                outputFile.Write(ListBox1.Items(nCount0) + ControlChars.Cr)
            Next
            outputFile.Close()
        Catch ex As Exception
            If outputFile IsNot Nothing Then outputFile.Close()
            System.IO.File.Delete(sTempName)
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        Dim sPath As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)

        ' Open the file to print.
        fileToPrint = New System.IO.StreamReader(sTempName)

        ' The font and reader are held in fields because the page handler reads them while Print
        ' runs.
        printFont = New Font("Arial", 10)
        ' Print raises every PrintPage event before it returns, so the reader, font and temporary
        ' file are released only after the last page.
        Try
            ' Print the document.
            PrintDocument1.Print()
        Finally
            ' Clean up the file stream.
            fileToPrint.Close()
            printFont.Dispose()
            ' Delete the temporary file.
            System.IO.File.Delete(sTempName)
        End Try
    End Sub

End Class
