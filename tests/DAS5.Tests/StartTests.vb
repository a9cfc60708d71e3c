<Collection("Program")>
Public Class StartTests

    <Fact>
    Public Sub StartLoadsMainWindowAndCloseWritesDataFile()
        If File.Exists(DataFile) Then File.Delete(DataFile)
        Dim frm As DAS5.MainFrm = StartMainWindow()

        Assert.True(frm.Visible)
        Assert.Equal({"Datei", "Einstellungen", "Punktmessungen", "Hilfe"}, frm.MainProgramMenuStrip.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text).Take(4).ToArray())
        Assert.Equal(6, frm.MainTabControl.TabPages.Count)
        Assert.Same(frm.DAS5DatabaseDataSet.Kunden, CType(frm.KundenBindingSource.List, DataView).Table)

        CloseMainWindow()

        Assert.True(File.Exists(DataFile))
        Dim saved As New DAS5.DAS5DatabaseDataSet()
        saved.ReadXml(DataFile)
        Assert.Equal(0, saved.Kunden.Count)
    End Sub

End Class
