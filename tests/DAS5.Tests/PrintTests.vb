Imports System.Drawing
Imports System.Drawing.Printing

''' <summary>
''' Printing (Datei › Drucken, through the virtual PDF printer that .ci/run sets up) and the
''' information dialog.
''' </summary>
<Collection("Program")>
Public Class PrintTests

    ''' <summary>Passes each page on to the printer and counts it.</summary>
    Private Class PageCounter
        Inherits StandardPrintController
        ''' <summary>
        ''' Counts the pages started. The base class does the rest, so the pages are still sent to
        ''' the printer.
        ''' </summary>
        Public Pages As Integer
        Public Overrides Function OnStartPage(document As PrintDocument, e As PrintPageEventArgs) As Graphics
            Pages += 1
            Return MyBase.OnStartPage(document, e)
        End Function
    End Class

    <Fact>
    Public Sub PrintMenuPrintsMeasurementsGridOnTwoPages()
        If File.Exists(DataFile) Then File.Delete(DataFile)
        Dim frm As DAS5.MainFrm = StartMainWindow()
        Dim ds As DAS5.DAS5DatabaseDataSet = frm.DAS5DatabaseDataSet
        Dim kunde As DAS5.DAS5DatabaseDataSet.KundenRow = ds.Kunden.NewKundenRow()
        ds.Kunden.AddKundenRow(kunde)
        Dim ort As DAS5.DAS5DatabaseDataSet.MessorteRow = ds.Messorte.NewMessorteRow()
        ' Rows are added straight to the data set and not through the forms. Each row is given the
        ' id of the row it belongs to.
        ort("KUNDENID") = kunde.KUNDENID
        ds.Messorte.AddMessorteRow(ort)
        ' An A4 page holds the title, the headers and 46 rows.
        For i As Integer = 1 To 80
            ' Eighty rows at 46 per page fill one page and leave 34 for a second, which gives the
            ' two pages counted below.
            Dim messung As DAS5.DAS5DatabaseDataSet.MessungenRow = ds.Messungen.NewMessungenRow()
            messung("MESSORTID") = ort.MESSORTID
            messung.Bemerkung = "Messung " & i
            ds.Messungen.AddMessungenRow(messung)
        Next
        frm.MainTabControl.SelectedTab = frm.MessungenTabPage
        Dim counter As New PageCounter()
        ' Putting the counter in as the print controller is what makes every printed page pass
        ' through OnStartPage.
        frm.PrintDocument2.PrintController = counter

        ' The only answer is OK for the print dialog. Any other window, such as an error message,
        ' would be closed and would show up in seen.
        Dim seen As List(Of String) = WithAnswers(Sub() frm.DruckenToolStripMenuItem.PerformClick(), Answer(DialogResult.OK))

        Assert.Equal(80, frm.MessungenDataGridView.Rows.Count)
        Assert.Equal(1, seen.Count) ' the print dialog, no error message
        Assert.Equal(2, counter.Pages)
        CloseMainWindow()
    End Sub

    <Fact>
    Public Sub InformationDialogListsSystemAndDatabaseAndSavesList()
        Dim saved As String = Path.Combine(Path.GetTempPath(), "DAS5 Information.txt")
        If File.Exists(saved) Then File.Delete(saved)
        Dim frm As DAS5.MainFrm = StartMainWindow()
        Dim systemList As New List(Of String), databaseList As New List(Of String)

        ' Drive runs the steps through BeginInvoke, after the answer has returned. The save
        ' click's file dialog therefore arrives as a new window and goes to AnswerFile.
        WithAnswers(Sub() frm.InformationToolStripMenuItem.PerformClick(),
                    Drive(Of DAS5.InfoFrm)(Sub(info)
                                               systemList.AddRange(info.ListBox1.Items.Cast(Of String)())
                                               databaseList.AddRange(info.ListBox2.Items.Cast(Of String)())
                                               info.SaveButton.PerformClick()
                                               ' Drive's steps must close the window themselves, or
                                               ' the menu click would not return.
                                               info.Close()
                                           End Sub),
                    AnswerFile(saved))
        CloseMainWindow()

        Assert.Contains(systemList, Function(s) s.StartsWith("Freier Speicher auf System-Laufwerk : " & vbTab) AndAlso s.EndsWith(" GB"))
        ' The system list must have exactly 18 lines, and one of them must be the free space on
        ' the system drive, given in GB.
        Assert.Equal(18, systemList.Count)
        Assert.Equal("CONNECT " & vbTab & "Open", databaseList(0))
        Assert.Contains(databaseList, Function(s) s.StartsWith("Datasorce " & vbTab) AndAlso s.EndsWith("DAS5Database.sdf"))
        ' The saved file holds the system list only, each line ending in a carriage return.
        Assert.Equal(String.Join(vbCr, systemList) & vbCr, File.ReadAllText(saved))
        File.Delete(saved)
    End Sub

End Class
