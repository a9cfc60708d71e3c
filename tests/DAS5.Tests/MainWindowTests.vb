''' <summary>
''' Drives the customer and site pages through the window's own buttons, search box and navigator,
''' and checks both the bound controls and the XML data file. Each test deletes that file first, so
''' the window starts with empty tables. AddCustomer and AddSite enter records the way a user would.
''' Sites reads back the site numbers that the site binding source currently shows, which are only
''' those of the customer the search box selected. Saved data is read back only after
''' CloseMainWindow, because closing is what writes the file.
''' </summary>
<Collection("Program")>
Public Class MainWindowTests

    <Fact>
    Public Sub SitesFollowTheirCustomerAndCopyTheOwnersAddress()
        If File.Exists(DataFile) Then File.Delete(DataFile)
        Dim frm As DAS5.MainFrm = StartMainWindow()
        AddCustomer(frm, "K-1", "Mueller", "Hauptstrasse 5")
        AddCustomer(frm, "K-2", "Schmidt", "Ringweg 12")
        AddSite(frm, "K-1", "M-1")
        AddSite(frm, "K-2", "S-1")
        ' The box is ticked while S-1 is still the current site, so S-1 takes K-2's street. S-2 is
        ' added afterwards and gets its own street typed on the next lines.
        frm.WieeigentümerCheckBox.CheckState = CheckState.Checked
        AddSite(frm, "K-2", "S-2")
        frm.StrasseTextBox1.Text = "Lagerweg 1"

        ' The navigator moves only among K-2's sites, so the first one is S-1, which shows the
        ' copied street "Ringweg 12".
        frm.MessorteBindingNavigator.MoveFirstItem.PerformClick()
        Assert.Equal("S-1", frm.AnlagennummerTextBox.Text)
        Assert.Equal("Ringweg 12", frm.StrasseTextBox1.Text)
        frm.MessorteBindingNavigator.MoveNextItem.PerformClick()
        Assert.Equal("Lagerweg 1", frm.StrasseTextBox1.Text)
        Assert.Equal({"S-1", "S-2"}, Sites(frm))
        ' Typing a customer number into the search box selects that customer. The site list then
        ' follows it, down to the single site M-1.
        frm.KundenSucheToolStripTextBox.Text = "K-1"
        Assert.Equal("Mueller", frm.NameTextBox.Text)
        Assert.Equal({"M-1"}, Sites(frm))

        CloseMainWindow()
        Dim saved As New DAS5.DAS5DatabaseDataSet()
        saved.ReadXml(DataFile)
        ' Single also checks that S-1 was saved exactly once. KundenRow follows the relation back
        ' to the owning customer, which must still be K-2.
        Dim copied As DAS5.DAS5DatabaseDataSet.MessorteRow = saved.Messorte.Single(Function(r) r.Anlagennummer = "S-1")
        Assert.Equal("K-2", copied.KundenRow.Kundennummer)
        Assert.Equal("Ringweg 12", copied.Strasse)
    End Sub

    <Fact>
    Public Sub LanguageSwitchSavesTheDataAndRebuildsAWorkingWindow()
        If File.Exists(DataFile) Then File.Delete(DataFile)
        Dim frm As DAS5.MainFrm = StartMainWindow()
        AddCustomer(frm, "K-1", "Mueller", "Hauptstrasse 5")
        AddSite(frm, "K-1", "M-1")
        Dim oldSites As BindingSource = frm.MessorteBindingSource

        ' The language switch asks first, and Yes lets it go ahead. It must write the data file
        ' before rebuilding the window, because the next lines read M-1 back from that file.
        WithAnswers(Sub()
                        frm.EnglishToolStripMenuItem.PerformClick()
                        Pump(1)
                    End Sub, Answer(DialogResult.Yes))
        Assert.Equal("en-US", DAS5.My.Settings.Sprache)
        Dim saved As New DAS5.DAS5DatabaseDataSet()
        saved.ReadXml(DataFile)
        Assert.Equal("M-1", saved.Messorte.Single().Anlagennummer)

        ' A different binding source shows the window's bindings were rebuilt. The text checks
        ' show the new texts and resources are in English, and the adds below show the rebuilt
        ' window still works.
        Assert.NotSame(oldSites, frm.MessorteBindingSource)
        Assert.Equal("M-1", frm.AnlagennummerTextBox.Text)
        Assert.Equal({"File", "Settings", "Customers", "Do you really want to delete the selected rows?"},
                     {frm.DateiToolStripMenuItem.Text, frm.EinstellungenToolStripMenuItem.Text, frm.KundenTabPage.Text.Trim(), DAS5.My.Resources.DeleteMarkedRows})
        AddCustomer(frm, "K-2", "Schmidt", "Ringweg 12")
        ' The new customer has no sites yet, so the rebuilt binding source shows none.
        Assert.Empty(Sites(frm))
        AddSite(frm, "K-2", "S-1")
        frm.KundenSucheToolStripTextBox.Text = "K-1"
        Assert.Equal({"M-1"}, Sites(frm))
        ' The controls of the old window are gone by now, not left to the finalizer.
        GC.Collect()
        GC.WaitForPendingFinalizers()

        ' Switching back to German, again confirmed with Yes, restores the German menu and tab
        ' texts.
        WithAnswers(Sub() frm.DeutschToolStripMenuItem.PerformClick(), Answer(DialogResult.Yes))
        Assert.Equal({"Datei", "Kunden"}, {frm.DateiToolStripMenuItem.Text, frm.KundenTabPage.Text.Trim()})
        CloseMainWindow()
    End Sub

    <Fact>
    Public Sub DeletingACustomerAsksFirstAndTakesItsSites()
        If File.Exists(DataFile) Then File.Delete(DataFile)
        Dim frm As DAS5.MainFrm = StartMainWindow()
        AddCustomer(frm, "K-1", "Mueller", "Hauptstrasse 5")
        AddCustomer(frm, "K-2", "Schmidt", "Ringweg 12")
        AddSite(frm, "K-1", "M-1")
        AddSite(frm, "K-2", "S-1")
        AddSite(frm, "K-2", "S-2")
        frm.MainTabControl.SelectedIndex = 0

        ' Cancel on the confirmation must keep K-2 and both of its sites. OK then deletes K-2, and
        ' the current record moves to Mueller.
        WithAnswers(Sub() frm.BtnDelCustomer.PerformClick(), Answer(DialogResult.Cancel))
        Assert.Equal({"S-1", "S-2"}, Sites(frm))
        WithAnswers(Sub() frm.BtnDelCustomer.PerformClick(), Answer(DialogResult.OK))
        Assert.Equal("Mueller", frm.NameTextBox.Text)

        CloseMainWindow()
        Dim saved As New DAS5.DAS5DatabaseDataSet()
        saved.ReadXml(DataFile)
        ' The saved file keeps only K-1 and M-1, so deleting the customer also removed S-1 and
        ' S-2.
        Assert.Equal({"K-1"}, saved.Kunden.Select(Function(r) r.Kundennummer).ToArray())
        Assert.Equal({"M-1"}, saved.Messorte.Select(Function(r) r.Anlagennummer).ToArray())
    End Sub

    ''' <summary>Neuer Kunde on the single-record page, the fields typed in, on to the sites tab.</summary>
    Private Sub AddCustomer(frm As DAS5.MainFrm, number As String, name As String, street As String)
        frm.MainTabControl.SelectedIndex = 0
        ' Pumping after the tab change lets its queued messages run before the button is clicked.
        Pump(0.2)
        frm.BtnAddCustomer.PerformClick()
        frm.KundennummerTextBox.Text = number
        frm.NameTextBox.Text = name
        frm.StrasseTextBox.Text = street
        frm.MainTabControl.SelectedIndex = 1
    End Sub

    ''' <summary>Finds the customer with the search box, then Neuer Messort on the sites tab.</summary>
    Private Sub AddSite(frm As DAS5.MainFrm, customer As String, number As String)
        ' The search box picks the customer before the sites tab is shown, so the site added next
        ' belongs to that customer.
        frm.MainTabControl.SelectedIndex = 0
        frm.KundenSucheToolStripTextBox.Text = customer
        frm.MainTabControl.SelectedIndex = 1
        Pump(0.2)
        frm.BtnAddMeasurementplace.PerformClick()
        frm.AnlagennummerTextBox.Text = number
    End Sub

    Private Function Sites(frm As DAS5.MainFrm) As String()
        ' Reads the binding source's current view, so the result follows the customer the search
        ' box selected.
        Return frm.MessorteBindingSource.Cast(Of DataRowView)().Select(Function(r) r("Anlagennummer").ToString()).ToArray()
    End Function

End Class
