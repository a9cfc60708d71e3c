Imports System.Windows.Forms

''' <summary>
''' Starts the program's main window as the program does (the default instance of My.Forms) and
''' answers the modal windows the code opens while a test drives it.
''' </summary>
Public Module Harness

    ''' <summary>The program's folder, where it finds its shipped files.</summary>
    Public ReadOnly Property ProgramFolder As String
        Get
            Return Application.StartupPath
        End Get
    End Property

    ''' <summary>The XML data file the program reads at start and writes at close.</summary>
    Public ReadOnly Property DataFile As String
        Get
            Return Path.Combine(Application.LocalUserAppDataPath, DAS5.My.Settings.DBFilename)
        End Get
    End Property

    ''' <summary>Shows the main window; its Load event reads the data file and applies the settings.</summary>
    Public Function StartMainWindow() As DAS5.MainFrm
        Dim frm As DAS5.MainFrm = DAS5.My.MyProject.Forms.MainFrm
        frm.Show()
        Application.DoEvents()
        FreeFonts()
        Return frm
    End Function

    ''' <summary>
    ''' Closes the main window the way Datei › Beenden does, closing the message boxes it shows
    ''' (connection closed, backup written), and drops the default instance.
    ''' </summary>
    Public Sub CloseMainWindow()
        Dim frm As DAS5.MainFrm = DAS5.My.MyProject.Forms.MainFrm
        WithAnswers(Sub()
                        frm.BeendenToolStripMenuItem.PerformClick()
                        Dim until As Date = Date.Now.AddSeconds(30)
                        While Not frm.IsDisposed AndAlso Date.Now < until
                            Pump(0.2)
                        End While
                        Pump(0.5)
                    End Sub)
        DAS5.My.MyProject.Forms.MainFrm = Nothing
        FreeFonts()
    End Sub

    ''' <summary>
    ''' Mono's GDI+ corrupts its heap when the finalizer thread frees fonts while this thread draws text.
    ''' Mono's menus make a font for each item and drop it; with a large nursery (tests/run) no collection
    ''' runs meanwhile, and the fonts are freed here, while nothing draws.
    ''' </summary>
    Private Sub FreeFonts()
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    ''' <summary>Keeps the message loop running for the given seconds (workers report back through it).</summary>
    Public Sub Pump(seconds As Double)
        Dim until As Date = Date.Now.AddSeconds(seconds)
        While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' Runs action while each modal window that opens is handed to the next answer in turn; an
    ''' answer returns True once it has dealt with its window. Returns the titles of the windows met.
    ''' </summary>
    Public Function WithAnswers(action As Action, ParamArray answers() As Func(Of Form, Boolean)) As List(Of String)
        Dim seen As New List(Of String)
        Dim known As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim answered As New HashSet(Of Form)
        Dim queue As New Queue(Of Func(Of Form, Boolean))(answers)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If known.Contains(f) OrElse Not f.Visible Then Continue For
                                       ' A window answered before stays open while a nested one ran; close it again.
                                       If answered.Contains(f) OrElse queue.Count = 0 Then
                                           If answered.Add(f) Then seen.Add(f.Text)
                                           f.Close()
                                       ElseIf queue.Peek()(f) Then
                                           seen.Add(f.Text)
                                           known.Add(f)
                                           queue.Dequeue()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>
    ''' Puts a stand-in for the desktop's opener (xdg-open) first on PATH that writes the path it is
    ''' handed to a log, and returns a function that waits for that log's lines.
    ''' </summary>
    Public Function LogDesktopOpener() As Func(Of String())
        Dim folder As String = Path.Combine(Path.GetTempPath(), "das5-opener")
        Dim log As String = Path.Combine(folder, "opened.log")
        Directory.CreateDirectory(folder)
        File.Delete(log)
        File.WriteAllText(Path.Combine(folder, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & log & "'" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(folder, "xdg-open")).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", folder & ":" & Environment.GetEnvironmentVariable("PATH"))
        Return Function()
                   Dim until As Date = Date.Now.AddSeconds(5)
                   While Not File.Exists(log) AndAlso Date.Now < until
                       Pump(0.1)
                   End While
                   Return If(File.Exists(log), File.ReadAllLines(log), {})
               End Function
    End Function

    ''' <summary>An answer that closes the window with the given result (a message box's button).</summary>
    Public Function Answer(result As DialogResult) As Func(Of Form, Boolean)
        Return Function(f As Form)
                   f.DialogResult = result
                   Return True
               End Function
    End Function

    ''' <summary>
    ''' An answer that takes the window and then runs steps on it, such as clicking its buttons; the
    ''' windows that the steps open go to the next answers. The steps must close the window.
    ''' </summary>
    Public Function Drive(Of T As Form)(steps As Action(Of T)) As Func(Of Form, Boolean)
        Return Function(f As Form)
                   f.BeginInvoke(Sub() steps(CType(f, T)))
                   Return True
               End Function
    End Function

    ''' <summary>An answer to a file dialog: the user chose path and pressed Open or Save.</summary>
    Public Function AnswerFile(path As String) As Func(Of Form, Boolean)
        Return Function(f As Form)
                   Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                   Dim dialog As Object = f.GetType().GetField("owner", flags).GetValue(f)
                   CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(dialog), ComboBox).Text = path
                   CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(dialog), Button).PerformClick()
                   Return True
               End Function
    End Function

End Module
