''' <summary>
''' Checks that starting the program opens the main window with its menus, tabs and customer
''' binding, and that closing writes the data file, shows the disconnect message while the window is
''' still open, and passes the help file to the desktop opener. Each test starts the window through
''' shared helpers and then closes it or clears the form reference.
''' </summary>
<Collection("Program")>
Public Class StartTests

    <Fact>
    Public Sub StartLoadsMainWindowAndCloseWritesDataFile()
        ' Deleting the file first lets the later existence check prove that closing wrote it.
        If File.Exists(DataFile) Then File.Delete(DataFile)
        Dim frm As DAS5.MainFrm = StartMainWindow()

        Assert.True(frm.Visible)
        Assert.Equal({"Datei", "Einstellungen", "Punktmessungen", "Hilfe"}, frm.MainProgramMenuStrip.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text).Take(4).ToArray())
        Assert.Equal(6, frm.MainTabControl.TabPages.Count)
        ' The binding source's list is a DataView over the data set's own Kunden table.
        Assert.Same(frm.DAS5DatabaseDataSet.Kunden, CType(frm.KundenBindingSource.List, DataView).Table)

        CloseMainWindow()

        Assert.True(File.Exists(DataFile))
        Dim saved As New DAS5.DAS5DatabaseDataSet()
        saved.ReadXml(DataFile)
        ' No customers were added, so the saved file holds zero Kunden rows.
        Assert.Equal(0, saved.Kunden.Count)
    End Sub

    ''' <summary>
    ''' Under Mono a message box shown after the main window has closed keeps the program from
    ''' ending, and the settings are never saved: the disconnect message must come while it closes.
    ''' </summary>
    <Fact>
    Public Sub CloseShowsTheDisconnectMessageWhileTheWindowIsStillOpen()
        Dim frm As DAS5.MainFrm = StartMainWindow()
        Dim windowOpen As New List(Of Boolean)
        Dim okay As Func(Of Form, Boolean) = Function(f)
                                                 ' Only the disconnect dialog records whether the
                                                 ' form is still undisposed; every dialog is answered
                                                 ' OK.
                                                 If f.Text = DAS5.My.Resources.Disconnected Then windowOpen.Add(Not frm.IsDisposed)
                                                 f.DialogResult = DialogResult.OK
                                                 Return True
                                             End Function
        WithAnswers(Sub()
                        frm.BeendenToolStripMenuItem.PerformClick()
                        Pump(2)
                    End Sub, okay, okay)
        ' The window was closed from its menu, not through CloseMainWindow, so the default form
        ' reference is cleared here.
        DAS5.My.MyProject.Forms.MainFrm = Nothing
        ' Exactly one disconnect message appeared, and it came before the form was disposed.
        Assert.Equal({True}, windowOpen)
    End Sub

    <Fact>
    Public Sub HelpHandsTheShippedHelpFileToTheDesktopOpener()
        Dim opened = LogDesktopOpener()
        Dim frm As DAS5.MainFrm = StartMainWindow()
        frm.HilfeToolStripMenuItem.PerformClick()
        Assert.Equal({Path.Combine(ProgramFolder, DAS5.My.Resources.HELPPDF)}, opened())
        ' The path must name a help file that actually exists in the program folder.
        Assert.True(File.Exists(opened()(0)))
        CloseMainWindow()
    End Sub

End Class
