' Switches the form's display language, saves and loads the measurement dataset as XML, and
' handles grid keys and add/delete buttons for the customer and measurement-place lists.
' ChangeLanguage is the longest path. It asks for confirmation, stops the connection, writes
' pending edits to file and stores tab, grid and binding positions in My.Settings. It then
' destroys and rebuilds every control and runs MainFrm_Load again. SaveDatabase and LoadDatabase
' share one default path: the per-user local application data folder joined with
' My.Settings.DBFilename.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.IO.Ports
Imports System.Threading
Imports System.ComponentModel
Imports System.IO
Imports System.Management
Imports System.Globalization


Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Connection flag; ChangeLanguage clears it before restarting the ReadData worker.
    ''' </summary>
    Private IsOpen As Boolean = False
    Private chkMessdata(200) As CheckBox ' Hält alle 201 Kontrollkästchen
    Public Protocol As J2KProtocol = New J2KProtocol

    ''' <summary>
    ''' Indices 0 to 100, so 101 slots; ChangeLanguage empties every slot before the form is
    ''' rebuilt.
    ''' </summary>
    Private lblBigDisplays(100) As Label

    Private MouseX As Integer = 0
    Private MouseY As Integer = 0
    Public ReadyRead As Boolean = False
    Private MaxMedianA = 5
    Private MedianA As New ArrayList
    Private TimeMedian As DateTime = DateTime.Now
    Private DisplayTime As DateTime = DateTime.Now

    Public OnlineBrennstoff As String = ""
    Public WantsToRead = False

    Private ShowedSelectionWarning As Boolean = False
    Private SelectionWarningCount As Integer = 0
    Private IsPause As Boolean = False

    Sub New()

        ' The UI culture must be set before InitializeComponent, because the designer code reads
        ' localized resources for the current culture; ChangeLanguage repeats this order.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(My.Settings.Sprache)
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

#Region "Ortssprache"
    '*********************************************************************************
    '*                                                                               *
    '*  Die Ortssprache wird eingerichtet                                            *
    '*                                                                               *
    '*********************************************************************************
    Private Sub DeutschToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeutschToolStripMenuItem.Click

        ' Each language item passes a culture name; ChangeLanguage stores it in
        ' My.Settings.Sprache, which the constructor reads on the next start.
        ChangeLanguage("de-DE")

    End Sub

    Private Sub EnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToolStripMenuItem.Click

        ChangeLanguage("en-US")

    End Sub

    Private Sub FrancaisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrancaisToolStripMenuItem.Click

        ChangeLanguage("fr-FR")

    End Sub


    Private Sub ChangeLanguage(ByVal lang As String)

        ' Answering No leaves the language setting, form, data and connection untouched.
        If System.Windows.Forms.MessageBox.Show(My.Resources.ReallyWantToChangeLanguage, _
                                                My.Resources.Warning, _
                                                System.Windows.Forms.MessageBoxButtons.YesNo, _
                                                System.Windows.Forms.MessageBoxIcon.Exclamation _
                                                ) = Windows.Forms.DialogResult.No Then Exit Sub
        ' Saved right after confirmation, so the choice persists even if a later step fails.
        My.Settings.Sprache = lang

        ' The label is set before the wait loop so the user sees the disconnect while the worker
        ' finishes.
        ToolStripStatusLabel1.Text = My.Resources.DisconnectConnection
        IsOpen = False
        btnVerbinden.Enabled = False
        ' RunWorkerAsync throws InvalidOperationException on a busy BackgroundWorker. The loop
        ' pumps messages until the previous run ends, keeping the window responsive, and the new
        ' run starts with IsOpen already False.
        While ReadData.IsBusy
            Application.DoEvents()
        End While
        ReadData.RunWorkerAsync()
        ' Reuses the clear button's handler; it is called with Nothing for sender and arguments.
        btnClear_Click(Nothing, Nothing)
        ' The loop bound is Length - 1, which is 100, so all 101 slots are reset.
        For i As Short = 0 To lblBigDisplays.Length - 1
            lblBigDisplays(i) = Nothing
        Next

        ' Switches the culture before InitializeComponent below, so the rebuilt controls load the
        ' new language's texts.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(lang)

        ' Writes the current data to file before the rebuild, rows still being added included.
        KundenBindingSource.EndEdit()
        MessorteBindingSource.EndEdit()
        MessungenBindingSource.EndEdit()
        MessdatenBindingSource.EndEdit()
        ' Called without a path, so it writes to the default file in the local application data
        ' folder.
        SaveDatabase()

        ' Each tab control's SelectedIndex is kept as an integer in settings.
        My.Settings.MainTabControlIndex = MainTabControl.SelectedIndex
        My.Settings.KundenTabControlIndex = KundenTabControl.SelectedIndex
        My.Settings.MessorteTabControlIndex = MessorteTabControl.SelectedIndex
        My.Settings.MessungenTabControlIndex = MessungenTabControl.SelectedIndex
        My.Settings.MessdatenTabControlIndex = MessdatenTabControl.SelectedIndex

        SaveGridSettings()
        SaveGlobalVars()

        ' Only the customer, place and measurement positions are stored; the Messdaten position is
        ' not kept.
        My.Settings.KundenPosition = KundenBindingSource.Position
        My.Settings.MessortePosition = MessorteBindingSource.Position
        My.Settings.MessungenPosition = MessungenBindingSource.Position

        ' Removing and re-creating all controls discards every current selection and binding
        ' position, which is why the data, tab indices, grid settings and positions are all stored
        ' first.
        ' Disposed rather than left to Mono's finalizer, whose ToolStripTextBox cleanup ends the program.
        For Each c As Control In Me.Controls.Cast(Of Control)().ToList()
            ' ToList copies the collection first, because disposing a control removes it from
            ' Me.Controls and would change the collection during the loop.
            c.Dispose()
        Next
        Me.Controls.Clear()
        InitializeComponent()

        ' Called with Nothing arguments, so the load logic runs again against the newly created
        ' controls.
        MainFrm_Load(Nothing, Nothing)
    End Sub
#End Region

#Region "Database"

    '*********************************************************************************
    '*                                                                               *
    '*  Speichert und lädt die Datenbank und die Datagridviews                       *
    '*                                                                               *
    '*                                                                               *
    '*                                                                               *
    '*********************************************************************************
    Public Sub [SaveDatabase](Optional ByVal Path As String = "")

        ' An empty argument selects the default, for example the app data folder, a backslash,
        ' then the configured file name.
        If Path = "" Then Path = Application.LocalUserAppDataPath & "\" & My.Settings.DBFilename

        ' ------------------------------------------------------------------------------------------------------
        ' Datenbank speichern
        ' ------------------------------------------------------------------------------------------------------

        Dim stwr As StreamWriter = File.CreateText(Path)
        ' File.CreateText truncates any existing file. GetXml returns the rows as XML without the
        ' schema, so loading relies on the typed dataset's own schema.
        stwr.Write(DAS5DatabaseDataSet.GetXml())
        stwr.Flush()
        ' Close flushes too; the explicit Flush only makes the order visible.
        stwr.Close()

    End Sub

    Public Sub [LoadDatabase](Optional ByVal Path As String = "")

        ' Same default-path rule as SaveDatabase, so a save and a load without arguments use the
        ' same file.
        If Path = "" Then Path = Application.LocalUserAppDataPath & "\" & My.Settings.DBFilename

        Try
            ' On any failure the same file name is tried in the program's startup folder. An error
            ' there is not caught and reaches the caller.
            DAS5DatabaseDataSet.ReadXml(Path)

        Catch
            ' ... Try it this way
            DAS5DatabaseDataSet.ReadXml(Application.StartupPath & "\" & My.Settings.DBFilename)
        End Try

    End Sub


#End Region

#Region "DatagridView"
    '*********************************************************************************
    '*                                                                               *
    '*  Verhindert Löschen des Inhalts von DataGridView                              *
    '*                                                                               *
    '*                                                                               *
    '*                                                                               *
    '*********************************************************************************
    Private Sub MessdatenBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MessdatenBindingSource.CurrentChanged
        ' CurrentChanged can fire with no grid row selected, for example when the list is empty or
        ' being rebuilt; UpdateInfofelder is then skipped.
        If MessdatenDataGridView.CurrentRow Is Nothing Then Exit Sub

        UpdateInfofelder()
    End Sub


    Private Sub MessdatenDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MessdatenDataGridView.KeyDown

        ' Marking Delete as handled stops the grid from removing the row itself; deletion only
        ' goes through the delete buttons and navigator items. The three handlers below do the
        ' same for their grids.
        If e.KeyValue = Keys.Delete Then e.Handled = True

    End Sub

    Private Sub MessungenDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MessungenDataGridView.KeyDown

        If e.KeyValue = Keys.Delete Then e.Handled = True

    End Sub

    Private Sub MessorteDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MessorteDataGridView.KeyDown

        If e.KeyValue = Keys.Delete Then e.Handled = True

    End Sub

    Private Sub KundenDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles KundenDataGridView.KeyDown

        If e.KeyValue = Keys.Delete Then e.Handled = True

    End Sub

    Private Sub BtnAddCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddCustomer.Click

        ' AddNew appends a new row and makes it current, which raises CurrentChanged on the
        ' binding source.
        KundenBindingSource.AddNew()

    End Sub


    Private Sub BtnAddMeasurementplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddMeasurementplace.Click

        MessorteBindingSource.AddNew()

    End Sub
#End Region

    Private Sub MessorteBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MessorteBindingSource.CurrentChanged

        ' Runs PrüfeEingabefreigabeMessorte again each time another measurement place becomes
        ' current.
        PrüfeEingabefreigabeMessorte()

    End Sub

    ' Öffnet das Hilfepdf bzw. bei Fehler ein Pdf auf englisch
    Private Sub HilfeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeToolStripMenuItem.Click

        ' The item is disabled while the viewer is being started, so repeated clicks cannot launch
        ' it several times at once.
        HilfeToolStripMenuItem.Enabled = False
        Try
            ' If the language-specific help file cannot be opened, the English PDF is tried. Mono
            ' can't start a document itself (Win32Exception), so there it is handed to the desktop's opener.
            Try
                Diagnostics.Process.Start(Application.StartupPath & "\" & My.Resources.HELPPDF)
            Catch ex As System.ComponentModel.Win32Exception
                ' The full path is wrapped in quotes, so a folder name with spaces reaches
                ' xdg-open as one argument.
                Process.Start("xdg-open", """" & IO.Path.GetFullPath(Application.StartupPath & "\" & My.Resources.HELPPDF) & """")
            End Try
        Catch ex As Exception
            ' Falls back to a fixed English file name in the startup folder.
            Diagnostics.Process.Start(Application.StartupPath & "\pelnetix-DAS5-e.pdf")
        End Try
        HilfeToolStripMenuItem.Enabled = True

    End Sub

    Private Sub BtnDelMeasurementplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelMeasurementplace.Click
        ' The button only deletes when the navigator's delete item is enabled, so both controls
        ' obey the same rule.
        If MessorteBindingNavigatorMessorteDelete.Enabled Then MessorteBindingNavigatorOwnDelete_Click(Nothing, Nothing)
    End Sub

    Private Sub BtnDelCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelCustomer.Click
        ' Same gating as the measurement-place delete, using the customer navigator's own delete
        ' item.
        If KundenBindingNavigatorOwnDeleteItem.Enabled Then KundenBindingNavigatorOwnDeleteItem_Click(Nothing, Nothing)
    End Sub

    Private Sub btnVerbinden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerbinden.Click

    End Sub
    Private Sub MessungenBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MessungenBindingSource.CurrentChanged

    End Sub

    Private Sub MainProgramMenuStrip_ItemClicked(sender As System.Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MainProgramMenuStrip.ItemClicked

    End Sub


End Class
