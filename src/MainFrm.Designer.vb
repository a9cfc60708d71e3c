Partial Class MainFrm
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NameLabel As System.Windows.Forms.Label
        Dim StrasseLabel As System.Windows.Forms.Label
        Dim PLZLabel As System.Windows.Forms.Label
        Dim TelefonLabel As System.Windows.Forms.Label
        Dim TelefaxLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim AnsprechpartnerLabel As System.Windows.Forms.Label
        Dim KundennummerLabel As System.Windows.Forms.Label
        Dim AnredeLabel As System.Windows.Forms.Label
        Dim MobiltelefonLabel As System.Windows.Forms.Label
        Dim BemerkungLabel As System.Windows.Forms.Label
        Dim AnlagennummerLabel As System.Windows.Forms.Label
        Dim MessortnameLabel As System.Windows.Forms.Label
        Dim WieeigentümerLabel As System.Windows.Forms.Label
        Dim StrasseLabel1 As System.Windows.Forms.Label
        Dim PLZLabel1 As System.Windows.Forms.Label
        Dim AnsprechpartnerLabel1 As System.Windows.Forms.Label
        Dim TelefonLabel1 As System.Windows.Forms.Label
        Dim TelefaxLabel1 As System.Windows.Forms.Label
        Dim EmailLabel1 As System.Windows.Forms.Label
        Dim MobiltelefonLabel1 As System.Windows.Forms.Label
        Dim BemerkungLabel1 As System.Windows.Forms.Label
        Dim ZählernummerLabel As System.Windows.Forms.Label
        Dim WerksnummerLabel As System.Windows.Forms.Label
        Dim BrennstoffLabel As System.Windows.Forms.Label
        Dim Düsengröße_ÖlLabel As System.Windows.Forms.Label
        Dim Sprühwinkel_ÖlLabel As System.Windows.Forms.Label
        Dim Öldruck_ÖlLabel As System.Windows.Forms.Label
        Dim Leitungsart_GasLabel As System.Windows.Forms.Label
        Dim Leitungsvolumen_GasLabel As System.Windows.Forms.Label
        Dim Betriebsdruck_GasLabel As System.Windows.Forms.Label
        Dim Kessel_HerstellerLabel As System.Windows.Forms.Label
        Dim Kessel_TypLabel As System.Windows.Forms.Label
        Dim Kessel_LeistungLabel As System.Windows.Forms.Label
        Dim Kessel_HerstellungsjahrLabel As System.Windows.Forms.Label
        Dim Brenner_HerstellerLabel As System.Windows.Forms.Label
        Dim Brenner_TypLabel As System.Windows.Forms.Label
        Dim Brenner_LeistungLabel As System.Windows.Forms.Label
        Dim Brenner_HerstellungsjahrLabel As System.Windows.Forms.Label
        Dim Brenner_SeriennummerLabel As System.Windows.Forms.Label
        Dim Brenner_ArtikelnummerLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainFrm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.MainProgramMenuStrip = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EinstellungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EigeneDatenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatenbankToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MessgerätToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpracheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeutschToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrancaisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PunktmessungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerlaufsmessungVonKarteEinlesenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportKundenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainStatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.KundenTabPage = New System.Windows.Forms.TabPage()
        Me.BtnDelCustomer = New System.Windows.Forms.Button()
        Me.BtnAddCustomer = New System.Windows.Forms.Button()
        Me.KundenTabControl = New System.Windows.Forms.TabControl()
        Me.KundenEinzelnTabPage = New System.Windows.Forms.TabPage()
        Me.BemerkungTextBox = New System.Windows.Forms.TextBox()
        Me.KundenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAS5DatabaseDataSet = New DAS5.DAS5DatabaseDataSet()
        Me.MobiltelefonTextBox = New System.Windows.Forms.TextBox()
        Me.KundenAnredeComboBox = New System.Windows.Forms.ComboBox()
        Me.KundennummerTextBox = New System.Windows.Forms.TextBox()
        Me.AnsprechpartnerTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.TelefaxTextBox = New System.Windows.Forms.TextBox()
        Me.TelefonTextBox = New System.Windows.Forms.TextBox()
        Me.OrtTextBox = New System.Windows.Forms.TextBox()
        Me.PLZTextBox = New System.Windows.Forms.TextBox()
        Me.StrasseTextBox = New System.Windows.Forms.TextBox()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.KundengesamtTabPage = New System.Windows.Forms.TabPage()
        Me.KundenDataGridView = New System.Windows.Forms.DataGridView()
        Me.Kundennummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Anrede = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mobiltelefon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundenDataGridViewContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ÜbertragenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KundenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.KundenBindingNavigatorOwnDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.KundenSucheToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MessorteTabPage = New System.Windows.Forms.TabPage()
        Me.BtnDelMeasurementplace = New System.Windows.Forms.Button()
        Me.BtnAddMeasurementplace = New System.Windows.Forms.Button()
        Me.MessorteBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.MessorteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MessorteBindingNavigatorMessorteDelete = New System.Windows.Forms.ToolStripButton()
        Me.MessorteInfoLabel = New System.Windows.Forms.Label()
        Me.MessorteTabControl = New System.Windows.Forms.TabControl()
        Me.MessorteEinzelnTabPage = New System.Windows.Forms.TabPage()
        Me.MessorteEinzelnTabControl = New System.Windows.Forms.TabControl()
        Me.MessorteEigentümerTabPage = New System.Windows.Forms.TabPage()
        Me.BemerkungTextBox1 = New System.Windows.Forms.TextBox()
        Me.MobiltelefonTextBox1 = New System.Windows.Forms.TextBox()
        Me.EmailTextBox1 = New System.Windows.Forms.TextBox()
        Me.TelefaxTextBox1 = New System.Windows.Forms.TextBox()
        Me.TelefonTextBox1 = New System.Windows.Forms.TextBox()
        Me.AnsprechpartnerTextBox1 = New System.Windows.Forms.TextBox()
        Me.OrtTextBox1 = New System.Windows.Forms.TextBox()
        Me.PLZTextBox1 = New System.Windows.Forms.TextBox()
        Me.StrasseTextBox1 = New System.Windows.Forms.TextBox()
        Me.WieeigentümerCheckBox = New System.Windows.Forms.CheckBox()
        Me.MessortnameTextBox = New System.Windows.Forms.TextBox()
        Me.AnlagennummerTextBox = New System.Windows.Forms.TextBox()
        Me.MessorteKesselTabPage = New System.Windows.Forms.TabPage()
        Me.Kessel_HerstellungsjahrTextBox = New System.Windows.Forms.TextBox()
        Me.Kessel_Leistung_EinheitComboBox = New System.Windows.Forms.ComboBox()
        Me.Kessel_LeistungTextBox = New System.Windows.Forms.TextBox()
        Me.Kessel_TypTextBox = New System.Windows.Forms.TextBox()
        Me.Kessel_HerstellerTextBox = New System.Windows.Forms.TextBox()
        Me.MessorteBrennerTabPage = New System.Windows.Forms.TabPage()
        Me.Brenner_Leistung_EinheitComboBox = New System.Windows.Forms.ComboBox()
        Me.Brenner_ArtikelnummerTextBox = New System.Windows.Forms.TextBox()
        Me.Brenner_SeriennummerTextBox = New System.Windows.Forms.TextBox()
        Me.Brenner_HerstellungsjahrTextBox = New System.Windows.Forms.TextBox()
        Me.Brenner_LeistungTextBox = New System.Windows.Forms.TextBox()
        Me.Brenner_TypTextBox = New System.Windows.Forms.TextBox()
        Me.Brenner_HerstellerTextBox = New System.Windows.Forms.TextBox()
        Me.MessorteGesamtTabPage = New System.Windows.Forms.TabPage()
        Me.MessorteDataGridView = New System.Windows.Forms.DataGridView()
        Me.MessungenTabPage = New System.Windows.Forms.TabPage()
        Me.ButtonPdfExportPunktMessungen = New System.Windows.Forms.Button()
        Me.MessungenInfoLabel = New System.Windows.Forms.Label()
        Me.NeueMessungButton = New System.Windows.Forms.Button()
        Me.MessungenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem1 = New System.Windows.Forms.ToolStripButton()
        Me.MessungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.MessungenBindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.MessungenTabControl = New System.Windows.Forms.TabControl()
        Me.MessungenGesamtTabPage = New System.Windows.Forms.TabPage()
        Me.MessungenDataGridView = New System.Windows.Forms.DataGridView()
        Me.Bemerkung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Techniker = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MessdatenTabpage = New System.Windows.Forms.TabPage()
        Me.btnMedianvalue = New System.Windows.Forms.Button()
        Me.ButtonPdfExportPunkt = New System.Windows.Forms.Button()
        Me.ButtonPdfExport = New System.Windows.Forms.Button()
        Me.chkAllPoints = New System.Windows.Forms.CheckBox()
        Me.PanelPoints = New System.Windows.Forms.Panel()
        Me.ButtonWordExport = New System.Windows.Forms.Button()
        Me.MessdatenTabControl = New System.Windows.Forms.TabControl()
        Me.MessdatenNumerischTabPage = New System.Windows.Forms.TabPage()
        Me.MessdatenDataGridView = New System.Windows.Forms.DataGridView()
        Me.DatumUhrzeitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Normiert = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KUNDENIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MESSORTIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MESSUNGIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MESSDATENIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CO_Einheit1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NO_Einheit1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NO2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NO2_Einheit1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NOx_Einheit1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SO2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SO2_Einheit1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H2_Einheit1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S6_Einheit1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CxHyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_Temp_Gas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_Temp_Luft = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_Temp_Kessel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Luftdruck = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CO2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LambdaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VerlusteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EtaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_Taupunkt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZugDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_CO_U = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Flow = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_Temp1_DeltaT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_Temp2_DeltaT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SeriennummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Einheit1_Index = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Reserved_N1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Reserved_N2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ölderivat_Index = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_Russzahl_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_Russzahl_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_Russzahl_3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MessdatenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MessdatenGrafischTabPage = New System.Windows.Forms.TabPage()
        Me.chk3DView = New System.Windows.Forms.CheckBox()
        Me.MeasurementsChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.MessdatenInfoLabel = New System.Windows.Forms.Label()
        Me.OnlineTabpage = New System.Windows.Forms.TabPage()
        Me.txtIpAddress = New System.Windows.Forms.TextBox()
        Me.chkNetworkConnection = New System.Windows.Forms.CheckBox()
        Me.btnBreak = New System.Windows.Forms.Button()
        Me.LblOnlineBrennstoff = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonPunktPdfExport = New System.Windows.Forms.Button()
        Me.ButtonOnlinePdfExport = New System.Windows.Forms.Button()
        Me.ChkMedian = New System.Windows.Forms.CheckBox()
        Me.btnVerbinden = New System.Windows.Forms.Button()
        Me.domainTimeList = New System.Windows.Forms.ComboBox()
        Me.Sekunden = New System.Windows.Forms.Label()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.lblSetup = New System.Windows.Forms.Label()
        Me.OnlineDataGrid = New System.Windows.Forms.DataGridView()
        Me.ValueName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueDraw = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ValueBigdisplay = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.OnlineChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.BigdisplayTabpage = New System.Windows.Forms.TabPage()
        Me.chkDisplayMenu = New System.Windows.Forms.CheckBox()
        Me.OnlinePanel = New System.Windows.Forms.TableLayoutPanel()
        Me.MessorteInstallationTabPage = New System.Windows.Forms.TabPage()
        Me.Betriebsdruck_GasTextBox = New System.Windows.Forms.TextBox()
        Me.Leitungsvolumen_GasComboBox = New System.Windows.Forms.ComboBox()
        Me.Leitungsart_GasComboBox = New System.Windows.Forms.ComboBox()
        Me.Öldruck_ÖlTextBox = New System.Windows.Forms.TextBox()
        Me.Sprühwinkel_ÖlTextBox = New System.Windows.Forms.TextBox()
        Me.Düsengröße_ÖlTextBox = New System.Windows.Forms.TextBox()
        Me.BrennstoffComboBox = New System.Windows.Forms.ComboBox()
        Me.WerksnummerTextBox = New System.Windows.Forms.TextBox()
        Me.ZählernummerTextBox = New System.Windows.Forms.TextBox()
        Me.SekundenTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort = New System.IO.Ports.SerialPort(Me.components)
        Me.DatumUhrzeit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KUNDENID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MESSORTID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MESSUNGID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MESSDATENID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NO2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SO2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Temp_Gas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Temp_Luft = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Zug = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CO2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Verluste = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lambda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Taupunkt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gift_Index = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O2_CO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CO_CO_0Prozent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CO_CO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O2_Ring = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Temp_Kessel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Temp_Sensor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O2_Bezug = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Brennstoff_Index = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Brennstoff_Text = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Russzahl_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Russzahl_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Russzahl_3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Text_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Text_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Text_3_KDNR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Seriennummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CO_Ring = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Zug_Ring = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CxHy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Temp1_DeltaT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Temp2_DeltaT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kommentar_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kommentar_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kommentar_3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kommentar_4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ReadData = New System.ComponentModel.BackgroundWorker()
        Me.DisplayData = New System.ComponentModel.BackgroundWorker()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.KundenTableAdapter = New DAS5.DAS5DatabaseDataSetTableAdapters.KundenTableAdapter()
        Me.TableAdapterManager = New DAS5.DAS5DatabaseDataSetTableAdapters.TableAdapterManager()
        Me.MessdatenTableAdapter = New DAS5.DAS5DatabaseDataSetTableAdapters.MessdatenTableAdapter()
        Me.MessorteTableAdapter = New DAS5.DAS5DatabaseDataSetTableAdapters.MessorteTableAdapter()
        Me.MessungenTableAdapter = New DAS5.DAS5DatabaseDataSetTableAdapters.MessungenTableAdapter()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        NameLabel = New System.Windows.Forms.Label()
        StrasseLabel = New System.Windows.Forms.Label()
        PLZLabel = New System.Windows.Forms.Label()
        TelefonLabel = New System.Windows.Forms.Label()
        TelefaxLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        AnsprechpartnerLabel = New System.Windows.Forms.Label()
        KundennummerLabel = New System.Windows.Forms.Label()
        AnredeLabel = New System.Windows.Forms.Label()
        MobiltelefonLabel = New System.Windows.Forms.Label()
        BemerkungLabel = New System.Windows.Forms.Label()
        AnlagennummerLabel = New System.Windows.Forms.Label()
        MessortnameLabel = New System.Windows.Forms.Label()
        WieeigentümerLabel = New System.Windows.Forms.Label()
        StrasseLabel1 = New System.Windows.Forms.Label()
        PLZLabel1 = New System.Windows.Forms.Label()
        AnsprechpartnerLabel1 = New System.Windows.Forms.Label()
        TelefonLabel1 = New System.Windows.Forms.Label()
        TelefaxLabel1 = New System.Windows.Forms.Label()
        EmailLabel1 = New System.Windows.Forms.Label()
        MobiltelefonLabel1 = New System.Windows.Forms.Label()
        BemerkungLabel1 = New System.Windows.Forms.Label()
        ZählernummerLabel = New System.Windows.Forms.Label()
        WerksnummerLabel = New System.Windows.Forms.Label()
        BrennstoffLabel = New System.Windows.Forms.Label()
        Düsengröße_ÖlLabel = New System.Windows.Forms.Label()
        Sprühwinkel_ÖlLabel = New System.Windows.Forms.Label()
        Öldruck_ÖlLabel = New System.Windows.Forms.Label()
        Leitungsart_GasLabel = New System.Windows.Forms.Label()
        Leitungsvolumen_GasLabel = New System.Windows.Forms.Label()
        Betriebsdruck_GasLabel = New System.Windows.Forms.Label()
        Kessel_HerstellerLabel = New System.Windows.Forms.Label()
        Kessel_TypLabel = New System.Windows.Forms.Label()
        Kessel_LeistungLabel = New System.Windows.Forms.Label()
        Kessel_HerstellungsjahrLabel = New System.Windows.Forms.Label()
        Brenner_HerstellerLabel = New System.Windows.Forms.Label()
        Brenner_TypLabel = New System.Windows.Forms.Label()
        Brenner_LeistungLabel = New System.Windows.Forms.Label()
        Brenner_HerstellungsjahrLabel = New System.Windows.Forms.Label()
        Brenner_SeriennummerLabel = New System.Windows.Forms.Label()
        Brenner_ArtikelnummerLabel = New System.Windows.Forms.Label()
        Me.MainProgramMenuStrip.SuspendLayout()
        Me.MainStatusStrip.SuspendLayout()
        Me.MainTabControl.SuspendLayout()
        Me.KundenTabPage.SuspendLayout()
        Me.KundenTabControl.SuspendLayout()
        Me.KundenEinzelnTabPage.SuspendLayout()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAS5DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KundengesamtTabPage.SuspendLayout()
        CType(Me.KundenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KundenDataGridViewContextMenuStrip.SuspendLayout()
        CType(Me.KundenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KundenBindingNavigator.SuspendLayout()
        Me.MessorteTabPage.SuspendLayout()
        CType(Me.MessorteBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MessorteBindingNavigator.SuspendLayout()
        CType(Me.MessorteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MessorteTabControl.SuspendLayout()
        Me.MessorteEinzelnTabPage.SuspendLayout()
        Me.MessorteEinzelnTabControl.SuspendLayout()
        Me.MessorteEigentümerTabPage.SuspendLayout()
        Me.MessorteKesselTabPage.SuspendLayout()
        Me.MessorteBrennerTabPage.SuspendLayout()
        Me.MessorteGesamtTabPage.SuspendLayout()
        CType(Me.MessorteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MessungenTabPage.SuspendLayout()
        CType(Me.MessungenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MessungenBindingNavigator.SuspendLayout()
        CType(Me.MessungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MessungenTabControl.SuspendLayout()
        Me.MessungenGesamtTabPage.SuspendLayout()
        CType(Me.MessungenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MessdatenTabpage.SuspendLayout()
        Me.MessdatenTabControl.SuspendLayout()
        Me.MessdatenNumerischTabPage.SuspendLayout()
        CType(Me.MessdatenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MessdatenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MessdatenGrafischTabPage.SuspendLayout()
        CType(Me.MeasurementsChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OnlineTabpage.SuspendLayout()
        CType(Me.OnlineDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OnlineChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BigdisplayTabpage.SuspendLayout()
        Me.MessorteInstallationTabPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'NameLabel
        '
        resources.ApplyResources(NameLabel, "NameLabel")
        NameLabel.ImageKey = My.Resources.Resources.Value00
        NameLabel.Name = "NameLabel"
        Me.ToolTip.SetToolTip(NameLabel, My.Resources.Resources.Value00)
        '
        'StrasseLabel
        '
        resources.ApplyResources(StrasseLabel, "StrasseLabel")
        StrasseLabel.ImageKey = My.Resources.Resources.Value00
        StrasseLabel.Name = "StrasseLabel"
        Me.ToolTip.SetToolTip(StrasseLabel, My.Resources.Resources.Value00)
        '
        'PLZLabel
        '
        resources.ApplyResources(PLZLabel, "PLZLabel")
        PLZLabel.ImageKey = My.Resources.Resources.Value00
        PLZLabel.Name = "PLZLabel"
        Me.ToolTip.SetToolTip(PLZLabel, My.Resources.Resources.Value00)
        '
        'TelefonLabel
        '
        resources.ApplyResources(TelefonLabel, "TelefonLabel")
        TelefonLabel.ImageKey = My.Resources.Resources.Value00
        TelefonLabel.Name = "TelefonLabel"
        Me.ToolTip.SetToolTip(TelefonLabel, My.Resources.Resources.Value00)
        '
        'TelefaxLabel
        '
        resources.ApplyResources(TelefaxLabel, "TelefaxLabel")
        TelefaxLabel.ImageKey = My.Resources.Resources.Value00
        TelefaxLabel.Name = "TelefaxLabel"
        Me.ToolTip.SetToolTip(TelefaxLabel, My.Resources.Resources.Value00)
        '
        'EmailLabel
        '
        resources.ApplyResources(EmailLabel, "EmailLabel")
        EmailLabel.ImageKey = My.Resources.Resources.Value00
        EmailLabel.Name = "EmailLabel"
        Me.ToolTip.SetToolTip(EmailLabel, My.Resources.Resources.Value00)
        '
        'AnsprechpartnerLabel
        '
        resources.ApplyResources(AnsprechpartnerLabel, "AnsprechpartnerLabel")
        AnsprechpartnerLabel.ImageKey = My.Resources.Resources.Value00
        AnsprechpartnerLabel.Name = "AnsprechpartnerLabel"
        Me.ToolTip.SetToolTip(AnsprechpartnerLabel, My.Resources.Resources.Value00)
        '
        'KundennummerLabel
        '
        resources.ApplyResources(KundennummerLabel, "KundennummerLabel")
        KundennummerLabel.ImageKey = My.Resources.Resources.Value00
        KundennummerLabel.Name = "KundennummerLabel"
        Me.ToolTip.SetToolTip(KundennummerLabel, My.Resources.Resources.Value00)
        '
        'AnredeLabel
        '
        resources.ApplyResources(AnredeLabel, "AnredeLabel")
        AnredeLabel.ImageKey = My.Resources.Resources.Value00
        AnredeLabel.Name = "AnredeLabel"
        Me.ToolTip.SetToolTip(AnredeLabel, My.Resources.Resources.Value00)
        '
        'MobiltelefonLabel
        '
        resources.ApplyResources(MobiltelefonLabel, "MobiltelefonLabel")
        MobiltelefonLabel.ImageKey = My.Resources.Resources.Value00
        MobiltelefonLabel.Name = "MobiltelefonLabel"
        Me.ToolTip.SetToolTip(MobiltelefonLabel, My.Resources.Resources.Value00)
        '
        'BemerkungLabel
        '
        resources.ApplyResources(BemerkungLabel, "BemerkungLabel")
        BemerkungLabel.ImageKey = My.Resources.Resources.Value00
        BemerkungLabel.Name = "BemerkungLabel"
        Me.ToolTip.SetToolTip(BemerkungLabel, My.Resources.Resources.Value00)
        '
        'AnlagennummerLabel
        '
        resources.ApplyResources(AnlagennummerLabel, "AnlagennummerLabel")
        AnlagennummerLabel.ImageKey = My.Resources.Resources.Value00
        AnlagennummerLabel.Name = "AnlagennummerLabel"
        Me.ToolTip.SetToolTip(AnlagennummerLabel, My.Resources.Resources.Value00)
        '
        'MessortnameLabel
        '
        resources.ApplyResources(MessortnameLabel, "MessortnameLabel")
        MessortnameLabel.ImageKey = My.Resources.Resources.Value00
        MessortnameLabel.Name = "MessortnameLabel"
        Me.ToolTip.SetToolTip(MessortnameLabel, My.Resources.Resources.Value00)
        '
        'WieeigentümerLabel
        '
        resources.ApplyResources(WieeigentümerLabel, "WieeigentümerLabel")
        WieeigentümerLabel.ImageKey = My.Resources.Resources.Value00
        WieeigentümerLabel.Name = "WieeigentümerLabel"
        Me.ToolTip.SetToolTip(WieeigentümerLabel, My.Resources.Resources.Value00)
        '
        'StrasseLabel1
        '
        resources.ApplyResources(StrasseLabel1, "StrasseLabel1")
        StrasseLabel1.ImageKey = My.Resources.Resources.Value00
        StrasseLabel1.Name = "StrasseLabel1"
        Me.ToolTip.SetToolTip(StrasseLabel1, My.Resources.Resources.Value00)
        '
        'PLZLabel1
        '
        resources.ApplyResources(PLZLabel1, "PLZLabel1")
        PLZLabel1.ImageKey = My.Resources.Resources.Value00
        PLZLabel1.Name = "PLZLabel1"
        Me.ToolTip.SetToolTip(PLZLabel1, My.Resources.Resources.Value00)
        '
        'AnsprechpartnerLabel1
        '
        resources.ApplyResources(AnsprechpartnerLabel1, "AnsprechpartnerLabel1")
        AnsprechpartnerLabel1.ImageKey = My.Resources.Resources.Value00
        AnsprechpartnerLabel1.Name = "AnsprechpartnerLabel1"
        Me.ToolTip.SetToolTip(AnsprechpartnerLabel1, My.Resources.Resources.Value00)
        '
        'TelefonLabel1
        '
        resources.ApplyResources(TelefonLabel1, "TelefonLabel1")
        TelefonLabel1.ImageKey = My.Resources.Resources.Value00
        TelefonLabel1.Name = "TelefonLabel1"
        Me.ToolTip.SetToolTip(TelefonLabel1, My.Resources.Resources.Value00)
        '
        'TelefaxLabel1
        '
        resources.ApplyResources(TelefaxLabel1, "TelefaxLabel1")
        TelefaxLabel1.ImageKey = My.Resources.Resources.Value00
        TelefaxLabel1.Name = "TelefaxLabel1"
        Me.ToolTip.SetToolTip(TelefaxLabel1, My.Resources.Resources.Value00)
        '
        'EmailLabel1
        '
        resources.ApplyResources(EmailLabel1, "EmailLabel1")
        EmailLabel1.ImageKey = My.Resources.Resources.Value00
        EmailLabel1.Name = "EmailLabel1"
        Me.ToolTip.SetToolTip(EmailLabel1, My.Resources.Resources.Value00)
        '
        'MobiltelefonLabel1
        '
        resources.ApplyResources(MobiltelefonLabel1, "MobiltelefonLabel1")
        MobiltelefonLabel1.ImageKey = My.Resources.Resources.Value00
        MobiltelefonLabel1.Name = "MobiltelefonLabel1"
        Me.ToolTip.SetToolTip(MobiltelefonLabel1, My.Resources.Resources.Value00)
        '
        'BemerkungLabel1
        '
        resources.ApplyResources(BemerkungLabel1, "BemerkungLabel1")
        BemerkungLabel1.ImageKey = My.Resources.Resources.Value00
        BemerkungLabel1.Name = "BemerkungLabel1"
        Me.ToolTip.SetToolTip(BemerkungLabel1, My.Resources.Resources.Value00)
        '
        'ZählernummerLabel
        '
        resources.ApplyResources(ZählernummerLabel, "ZählernummerLabel")
        ZählernummerLabel.ImageKey = My.Resources.Resources.Value00
        ZählernummerLabel.Name = "ZählernummerLabel"
        Me.ToolTip.SetToolTip(ZählernummerLabel, My.Resources.Resources.Value00)
        '
        'WerksnummerLabel
        '
        resources.ApplyResources(WerksnummerLabel, "WerksnummerLabel")
        WerksnummerLabel.ImageKey = My.Resources.Resources.Value00
        WerksnummerLabel.Name = "WerksnummerLabel"
        Me.ToolTip.SetToolTip(WerksnummerLabel, My.Resources.Resources.Value00)
        '
        'BrennstoffLabel
        '
        resources.ApplyResources(BrennstoffLabel, "BrennstoffLabel")
        BrennstoffLabel.ImageKey = My.Resources.Resources.Value00
        BrennstoffLabel.Name = "BrennstoffLabel"
        Me.ToolTip.SetToolTip(BrennstoffLabel, My.Resources.Resources.Value00)
        '
        'Düsengröße_ÖlLabel
        '
        resources.ApplyResources(Düsengröße_ÖlLabel, "Düsengröße_ÖlLabel")
        Düsengröße_ÖlLabel.ImageKey = My.Resources.Resources.Value00
        Düsengröße_ÖlLabel.Name = "Düsengröße_ÖlLabel"
        Me.ToolTip.SetToolTip(Düsengröße_ÖlLabel, My.Resources.Resources.Value00)
        '
        'Sprühwinkel_ÖlLabel
        '
        resources.ApplyResources(Sprühwinkel_ÖlLabel, "Sprühwinkel_ÖlLabel")
        Sprühwinkel_ÖlLabel.ImageKey = My.Resources.Resources.Value00
        Sprühwinkel_ÖlLabel.Name = "Sprühwinkel_ÖlLabel"
        Me.ToolTip.SetToolTip(Sprühwinkel_ÖlLabel, My.Resources.Resources.Value00)
        '
        'Öldruck_ÖlLabel
        '
        resources.ApplyResources(Öldruck_ÖlLabel, "Öldruck_ÖlLabel")
        Öldruck_ÖlLabel.ImageKey = My.Resources.Resources.Value00
        Öldruck_ÖlLabel.Name = "Öldruck_ÖlLabel"
        Me.ToolTip.SetToolTip(Öldruck_ÖlLabel, My.Resources.Resources.Value00)
        '
        'Leitungsart_GasLabel
        '
        resources.ApplyResources(Leitungsart_GasLabel, "Leitungsart_GasLabel")
        Leitungsart_GasLabel.ImageKey = My.Resources.Resources.Value00
        Leitungsart_GasLabel.Name = "Leitungsart_GasLabel"
        Me.ToolTip.SetToolTip(Leitungsart_GasLabel, My.Resources.Resources.Value00)
        '
        'Leitungsvolumen_GasLabel
        '
        resources.ApplyResources(Leitungsvolumen_GasLabel, "Leitungsvolumen_GasLabel")
        Leitungsvolumen_GasLabel.ImageKey = My.Resources.Resources.Value00
        Leitungsvolumen_GasLabel.Name = "Leitungsvolumen_GasLabel"
        Me.ToolTip.SetToolTip(Leitungsvolumen_GasLabel, My.Resources.Resources.Value00)
        '
        'Betriebsdruck_GasLabel
        '
        resources.ApplyResources(Betriebsdruck_GasLabel, "Betriebsdruck_GasLabel")
        Betriebsdruck_GasLabel.ImageKey = My.Resources.Resources.Value00
        Betriebsdruck_GasLabel.Name = "Betriebsdruck_GasLabel"
        Me.ToolTip.SetToolTip(Betriebsdruck_GasLabel, My.Resources.Resources.Value00)
        '
        'Kessel_HerstellerLabel
        '
        resources.ApplyResources(Kessel_HerstellerLabel, "Kessel_HerstellerLabel")
        Kessel_HerstellerLabel.ImageKey = My.Resources.Resources.Value00
        Kessel_HerstellerLabel.Name = "Kessel_HerstellerLabel"
        Me.ToolTip.SetToolTip(Kessel_HerstellerLabel, My.Resources.Resources.Value00)
        '
        'Kessel_TypLabel
        '
        resources.ApplyResources(Kessel_TypLabel, "Kessel_TypLabel")
        Kessel_TypLabel.ImageKey = My.Resources.Resources.Value00
        Kessel_TypLabel.Name = "Kessel_TypLabel"
        Me.ToolTip.SetToolTip(Kessel_TypLabel, My.Resources.Resources.Value00)
        '
        'Kessel_LeistungLabel
        '
        resources.ApplyResources(Kessel_LeistungLabel, "Kessel_LeistungLabel")
        Kessel_LeistungLabel.ImageKey = My.Resources.Resources.Value00
        Kessel_LeistungLabel.Name = "Kessel_LeistungLabel"
        Me.ToolTip.SetToolTip(Kessel_LeistungLabel, My.Resources.Resources.Value00)
        '
        'Kessel_HerstellungsjahrLabel
        '
        resources.ApplyResources(Kessel_HerstellungsjahrLabel, "Kessel_HerstellungsjahrLabel")
        Kessel_HerstellungsjahrLabel.ImageKey = My.Resources.Resources.Value00
        Kessel_HerstellungsjahrLabel.Name = "Kessel_HerstellungsjahrLabel"
        Me.ToolTip.SetToolTip(Kessel_HerstellungsjahrLabel, My.Resources.Resources.Value00)
        '
        'Brenner_HerstellerLabel
        '
        resources.ApplyResources(Brenner_HerstellerLabel, "Brenner_HerstellerLabel")
        Brenner_HerstellerLabel.ImageKey = My.Resources.Resources.Value00
        Brenner_HerstellerLabel.Name = "Brenner_HerstellerLabel"
        Me.ToolTip.SetToolTip(Brenner_HerstellerLabel, My.Resources.Resources.Value00)
        '
        'Brenner_TypLabel
        '
        resources.ApplyResources(Brenner_TypLabel, "Brenner_TypLabel")
        Brenner_TypLabel.ImageKey = My.Resources.Resources.Value00
        Brenner_TypLabel.Name = "Brenner_TypLabel"
        Me.ToolTip.SetToolTip(Brenner_TypLabel, My.Resources.Resources.Value00)
        '
        'Brenner_LeistungLabel
        '
        resources.ApplyResources(Brenner_LeistungLabel, "Brenner_LeistungLabel")
        Brenner_LeistungLabel.ImageKey = My.Resources.Resources.Value00
        Brenner_LeistungLabel.Name = "Brenner_LeistungLabel"
        Me.ToolTip.SetToolTip(Brenner_LeistungLabel, My.Resources.Resources.Value00)
        '
        'Brenner_HerstellungsjahrLabel
        '
        resources.ApplyResources(Brenner_HerstellungsjahrLabel, "Brenner_HerstellungsjahrLabel")
        Brenner_HerstellungsjahrLabel.ImageKey = My.Resources.Resources.Value00
        Brenner_HerstellungsjahrLabel.Name = "Brenner_HerstellungsjahrLabel"
        Me.ToolTip.SetToolTip(Brenner_HerstellungsjahrLabel, My.Resources.Resources.Value00)
        '
        'Brenner_SeriennummerLabel
        '
        resources.ApplyResources(Brenner_SeriennummerLabel, "Brenner_SeriennummerLabel")
        Brenner_SeriennummerLabel.ImageKey = My.Resources.Resources.Value00
        Brenner_SeriennummerLabel.Name = "Brenner_SeriennummerLabel"
        Me.ToolTip.SetToolTip(Brenner_SeriennummerLabel, My.Resources.Resources.Value00)
        '
        'Brenner_ArtikelnummerLabel
        '
        resources.ApplyResources(Brenner_ArtikelnummerLabel, "Brenner_ArtikelnummerLabel")
        Brenner_ArtikelnummerLabel.ImageKey = My.Resources.Resources.Value00
        Brenner_ArtikelnummerLabel.Name = "Brenner_ArtikelnummerLabel"
        Me.ToolTip.SetToolTip(Brenner_ArtikelnummerLabel, My.Resources.Resources.Value00)
        '
        'MainProgramMenuStrip
        '
        resources.ApplyResources(Me.MainProgramMenuStrip, "MainProgramMenuStrip")
        Me.MainProgramMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.EinstellungenToolStripMenuItem, Me.PunktmessungenToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MainProgramMenuStrip.Name = "MainProgramMenuStrip"
        Me.ToolTip.SetToolTip(Me.MainProgramMenuStrip, My.Resources.Resources.Value00)
        '
        'DateiToolStripMenuItem
        '
        resources.ApplyResources(Me.DateiToolStripMenuItem, "DateiToolStripMenuItem")
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DruckenToolStripMenuItem, Me.BeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        '
        'DruckenToolStripMenuItem
        '
        resources.ApplyResources(Me.DruckenToolStripMenuItem, "DruckenToolStripMenuItem")
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
        '
        'BeendenToolStripMenuItem
        '
        resources.ApplyResources(Me.BeendenToolStripMenuItem, "BeendenToolStripMenuItem")
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        '
        'EinstellungenToolStripMenuItem
        '
        resources.ApplyResources(Me.EinstellungenToolStripMenuItem, "EinstellungenToolStripMenuItem")
        Me.EinstellungenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EigeneDatenToolStripMenuItem, Me.DatenbankToolStripMenuItem, Me.InformationToolStripMenuItem, Me.MessgerätToolStripMenuItem, Me.SpracheToolStripMenuItem})
        Me.EinstellungenToolStripMenuItem.Name = "EinstellungenToolStripMenuItem"
        '
        'EigeneDatenToolStripMenuItem
        '
        resources.ApplyResources(Me.EigeneDatenToolStripMenuItem, "EigeneDatenToolStripMenuItem")
        Me.EigeneDatenToolStripMenuItem.Name = "EigeneDatenToolStripMenuItem"
        '
        'DatenbankToolStripMenuItem
        '
        resources.ApplyResources(Me.DatenbankToolStripMenuItem, "DatenbankToolStripMenuItem")
        Me.DatenbankToolStripMenuItem.Name = "DatenbankToolStripMenuItem"
        '
        'InformationToolStripMenuItem
        '
        resources.ApplyResources(Me.InformationToolStripMenuItem, "InformationToolStripMenuItem")
        Me.InformationToolStripMenuItem.Name = "InformationToolStripMenuItem"
        '
        'MessgerätToolStripMenuItem
        '
        resources.ApplyResources(Me.MessgerätToolStripMenuItem, "MessgerätToolStripMenuItem")
        Me.MessgerätToolStripMenuItem.Name = "MessgerätToolStripMenuItem"
        '
        'SpracheToolStripMenuItem
        '
        resources.ApplyResources(Me.SpracheToolStripMenuItem, "SpracheToolStripMenuItem")
        Me.SpracheToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeutschToolStripMenuItem, Me.EnglishToolStripMenuItem, Me.FrancaisToolStripMenuItem})
        Me.SpracheToolStripMenuItem.Name = "SpracheToolStripMenuItem"
        '
        'DeutschToolStripMenuItem
        '
        resources.ApplyResources(Me.DeutschToolStripMenuItem, "DeutschToolStripMenuItem")
        Me.DeutschToolStripMenuItem.Name = "DeutschToolStripMenuItem"
        '
        'EnglishToolStripMenuItem
        '
        resources.ApplyResources(Me.EnglishToolStripMenuItem, "EnglishToolStripMenuItem")
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        '
        'FrancaisToolStripMenuItem
        '
        resources.ApplyResources(Me.FrancaisToolStripMenuItem, "FrancaisToolStripMenuItem")
        Me.FrancaisToolStripMenuItem.Name = "FrancaisToolStripMenuItem"
        '
        'PunktmessungenToolStripMenuItem
        '
        resources.ApplyResources(Me.PunktmessungenToolStripMenuItem, "PunktmessungenToolStripMenuItem")
        Me.PunktmessungenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportToolStripMenuItem, Me.VerlaufsmessungVonKarteEinlesenToolStripMenuItem, Me.ExportKundenToolStripMenuItem})
        Me.PunktmessungenToolStripMenuItem.Name = "PunktmessungenToolStripMenuItem"
        '
        'ImportToolStripMenuItem
        '
        resources.ApplyResources(Me.ImportToolStripMenuItem, "ImportToolStripMenuItem")
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        '
        'VerlaufsmessungVonKarteEinlesenToolStripMenuItem
        '
        resources.ApplyResources(Me.VerlaufsmessungVonKarteEinlesenToolStripMenuItem, "VerlaufsmessungVonKarteEinlesenToolStripMenuItem")
        Me.VerlaufsmessungVonKarteEinlesenToolStripMenuItem.Name = "VerlaufsmessungVonKarteEinlesenToolStripMenuItem"
        '
        'ExportKundenToolStripMenuItem
        '
        resources.ApplyResources(Me.ExportKundenToolStripMenuItem, "ExportKundenToolStripMenuItem")
        Me.ExportKundenToolStripMenuItem.Name = "ExportKundenToolStripMenuItem"
        '
        'HilfeToolStripMenuItem
        '
        resources.ApplyResources(Me.HilfeToolStripMenuItem, "HilfeToolStripMenuItem")
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        '
        'MainStatusStrip
        '
        resources.ApplyResources(Me.MainStatusStrip, "MainStatusStrip")
        Me.MainStatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.MainStatusStrip.Name = "MainStatusStrip"
        Me.ToolTip.SetToolTip(Me.MainStatusStrip, My.Resources.Resources.Value00)
        '
        'ToolStripStatusLabel1
        '
        resources.ApplyResources(Me.ToolStripStatusLabel1, "ToolStripStatusLabel1")
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        '
        'MainTabControl
        '
        resources.ApplyResources(Me.MainTabControl, "MainTabControl")
        Me.MainTabControl.Controls.Add(Me.KundenTabPage)
        Me.MainTabControl.Controls.Add(Me.MessorteTabPage)
        Me.MainTabControl.Controls.Add(Me.MessungenTabPage)
        Me.MainTabControl.Controls.Add(Me.MessdatenTabpage)
        Me.MainTabControl.Controls.Add(Me.OnlineTabpage)
        Me.MainTabControl.Controls.Add(Me.BigdisplayTabpage)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.ToolTip.SetToolTip(Me.MainTabControl, My.Resources.Resources.Value00)
        '
        'KundenTabPage
        '
        resources.ApplyResources(Me.KundenTabPage, "KundenTabPage")
        Me.KundenTabPage.Controls.Add(Me.BtnDelCustomer)
        Me.KundenTabPage.Controls.Add(Me.BtnAddCustomer)
        Me.KundenTabPage.Controls.Add(Me.KundenTabControl)
        Me.KundenTabPage.Controls.Add(Me.KundenBindingNavigator)
        Me.KundenTabPage.Name = "KundenTabPage"
        Me.ToolTip.SetToolTip(Me.KundenTabPage, My.Resources.Resources.Value00)
        Me.KundenTabPage.ToolTipText = My.Resources.Resources.Value00
        Me.KundenTabPage.UseVisualStyleBackColor = True
        '
        'BtnDelCustomer
        '
        resources.ApplyResources(Me.BtnDelCustomer, "BtnDelCustomer")
        Me.BtnDelCustomer.ImageKey = My.Resources.Resources.Value00
        Me.BtnDelCustomer.Name = "BtnDelCustomer"
        Me.ToolTip.SetToolTip(Me.BtnDelCustomer, My.Resources.Resources.Value00)
        Me.BtnDelCustomer.UseVisualStyleBackColor = True
        '
        'BtnAddCustomer
        '
        resources.ApplyResources(Me.BtnAddCustomer, "BtnAddCustomer")
        Me.BtnAddCustomer.ImageKey = My.Resources.Resources.Value00
        Me.BtnAddCustomer.Name = "BtnAddCustomer"
        Me.ToolTip.SetToolTip(Me.BtnAddCustomer, My.Resources.Resources.Value00)
        Me.BtnAddCustomer.UseVisualStyleBackColor = True
        '
        'KundenTabControl
        '
        resources.ApplyResources(Me.KundenTabControl, "KundenTabControl")
        Me.KundenTabControl.Controls.Add(Me.KundenEinzelnTabPage)
        Me.KundenTabControl.Controls.Add(Me.KundengesamtTabPage)
        Me.KundenTabControl.Name = "KundenTabControl"
        Me.KundenTabControl.SelectedIndex = 0
        Me.ToolTip.SetToolTip(Me.KundenTabControl, My.Resources.Resources.Value00)
        '
        'KundenEinzelnTabPage
        '
        resources.ApplyResources(Me.KundenEinzelnTabPage, "KundenEinzelnTabPage")
        Me.KundenEinzelnTabPage.Controls.Add(BemerkungLabel)
        Me.KundenEinzelnTabPage.Controls.Add(Me.BemerkungTextBox)
        Me.KundenEinzelnTabPage.Controls.Add(MobiltelefonLabel)
        Me.KundenEinzelnTabPage.Controls.Add(Me.MobiltelefonTextBox)
        Me.KundenEinzelnTabPage.Controls.Add(Me.KundenAnredeComboBox)
        Me.KundenEinzelnTabPage.Controls.Add(AnredeLabel)
        Me.KundenEinzelnTabPage.Controls.Add(KundennummerLabel)
        Me.KundenEinzelnTabPage.Controls.Add(Me.KundennummerTextBox)
        Me.KundenEinzelnTabPage.Controls.Add(AnsprechpartnerLabel)
        Me.KundenEinzelnTabPage.Controls.Add(Me.AnsprechpartnerTextBox)
        Me.KundenEinzelnTabPage.Controls.Add(EmailLabel)
        Me.KundenEinzelnTabPage.Controls.Add(Me.EmailTextBox)
        Me.KundenEinzelnTabPage.Controls.Add(TelefaxLabel)
        Me.KundenEinzelnTabPage.Controls.Add(Me.TelefaxTextBox)
        Me.KundenEinzelnTabPage.Controls.Add(TelefonLabel)
        Me.KundenEinzelnTabPage.Controls.Add(Me.TelefonTextBox)
        Me.KundenEinzelnTabPage.Controls.Add(Me.OrtTextBox)
        Me.KundenEinzelnTabPage.Controls.Add(PLZLabel)
        Me.KundenEinzelnTabPage.Controls.Add(Me.PLZTextBox)
        Me.KundenEinzelnTabPage.Controls.Add(StrasseLabel)
        Me.KundenEinzelnTabPage.Controls.Add(Me.StrasseTextBox)
        Me.KundenEinzelnTabPage.Controls.Add(NameLabel)
        Me.KundenEinzelnTabPage.Controls.Add(Me.NameTextBox)
        Me.KundenEinzelnTabPage.Name = "KundenEinzelnTabPage"
        Me.ToolTip.SetToolTip(Me.KundenEinzelnTabPage, My.Resources.Resources.Value00)
        Me.KundenEinzelnTabPage.ToolTipText = My.Resources.Resources.Value00
        Me.KundenEinzelnTabPage.UseVisualStyleBackColor = True
        '
        'BemerkungTextBox
        '
        resources.ApplyResources(Me.BemerkungTextBox, "BemerkungTextBox")
        Me.BemerkungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Bemerkung", True))
        Me.BemerkungTextBox.Name = "BemerkungTextBox"
        Me.ToolTip.SetToolTip(Me.BemerkungTextBox, My.Resources.Resources.Value00)
        '
        'KundenBindingSource
        '
        Me.KundenBindingSource.AllowNew = True
        Me.KundenBindingSource.DataMember = "Kunden"
        Me.KundenBindingSource.DataSource = Me.DAS5DatabaseDataSet
        '
        'DAS5DatabaseDataSet
        '
        Me.DAS5DatabaseDataSet.DataSetName = "DAS5DatabaseDataSet"
        Me.DAS5DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MobiltelefonTextBox
        '
        resources.ApplyResources(Me.MobiltelefonTextBox, "MobiltelefonTextBox")
        Me.MobiltelefonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Mobiltelefon", True))
        Me.MobiltelefonTextBox.Name = "MobiltelefonTextBox"
        Me.ToolTip.SetToolTip(Me.MobiltelefonTextBox, My.Resources.Resources.Value00)
        '
        'KundenAnredeComboBox
        '
        resources.ApplyResources(Me.KundenAnredeComboBox, "KundenAnredeComboBox")
        Me.KundenAnredeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Anrede", True))
        Me.KundenAnredeComboBox.FormattingEnabled = True
        Me.KundenAnredeComboBox.Items.AddRange(New Object() {resources.GetString("KundenAnredeComboBox.Items"), resources.GetString("KundenAnredeComboBox.Items1"), resources.GetString("KundenAnredeComboBox.Items2")})
        Me.KundenAnredeComboBox.Name = "KundenAnredeComboBox"
        Me.ToolTip.SetToolTip(Me.KundenAnredeComboBox, My.Resources.Resources.Value00)
        '
        'KundennummerTextBox
        '
        resources.ApplyResources(Me.KundennummerTextBox, "KundennummerTextBox")
        Me.KundennummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Kundennummer", True))
        Me.KundennummerTextBox.Name = "KundennummerTextBox"
        Me.ToolTip.SetToolTip(Me.KundennummerTextBox, My.Resources.Resources.Value00)
        '
        'AnsprechpartnerTextBox
        '
        resources.ApplyResources(Me.AnsprechpartnerTextBox, "AnsprechpartnerTextBox")
        Me.AnsprechpartnerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Ansprechpartner", True))
        Me.AnsprechpartnerTextBox.Name = "AnsprechpartnerTextBox"
        Me.ToolTip.SetToolTip(Me.AnsprechpartnerTextBox, My.Resources.Resources.Value00)
        '
        'EmailTextBox
        '
        resources.ApplyResources(Me.EmailTextBox, "EmailTextBox")
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Email", True))
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.ToolTip.SetToolTip(Me.EmailTextBox, My.Resources.Resources.Value00)
        '
        'TelefaxTextBox
        '
        resources.ApplyResources(Me.TelefaxTextBox, "TelefaxTextBox")
        Me.TelefaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Telefax", True))
        Me.TelefaxTextBox.Name = "TelefaxTextBox"
        Me.ToolTip.SetToolTip(Me.TelefaxTextBox, My.Resources.Resources.Value00)
        '
        'TelefonTextBox
        '
        resources.ApplyResources(Me.TelefonTextBox, "TelefonTextBox")
        Me.TelefonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Telefon", True))
        Me.TelefonTextBox.Name = "TelefonTextBox"
        Me.ToolTip.SetToolTip(Me.TelefonTextBox, My.Resources.Resources.Value00)
        '
        'OrtTextBox
        '
        resources.ApplyResources(Me.OrtTextBox, "OrtTextBox")
        Me.OrtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Ort", True))
        Me.OrtTextBox.Name = "OrtTextBox"
        Me.ToolTip.SetToolTip(Me.OrtTextBox, My.Resources.Resources.Value00)
        '
        'PLZTextBox
        '
        resources.ApplyResources(Me.PLZTextBox, "PLZTextBox")
        Me.PLZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "PLZ", True))
        Me.PLZTextBox.Name = "PLZTextBox"
        Me.ToolTip.SetToolTip(Me.PLZTextBox, My.Resources.Resources.Value00)
        '
        'StrasseTextBox
        '
        resources.ApplyResources(Me.StrasseTextBox, "StrasseTextBox")
        Me.StrasseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Strasse", True))
        Me.StrasseTextBox.Name = "StrasseTextBox"
        Me.ToolTip.SetToolTip(Me.StrasseTextBox, My.Resources.Resources.Value00)
        '
        'NameTextBox
        '
        resources.ApplyResources(Me.NameTextBox, "NameTextBox")
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Name", True))
        Me.NameTextBox.Name = "NameTextBox"
        Me.ToolTip.SetToolTip(Me.NameTextBox, My.Resources.Resources.Value00)
        '
        'KundengesamtTabPage
        '
        resources.ApplyResources(Me.KundengesamtTabPage, "KundengesamtTabPage")
        Me.KundengesamtTabPage.Controls.Add(Me.KundenDataGridView)
        Me.KundengesamtTabPage.Name = "KundengesamtTabPage"
        Me.ToolTip.SetToolTip(Me.KundengesamtTabPage, My.Resources.Resources.Value00)
        Me.KundengesamtTabPage.ToolTipText = My.Resources.Resources.Value00
        Me.KundengesamtTabPage.UseVisualStyleBackColor = True
        '
        'KundenDataGridView
        '
        resources.ApplyResources(Me.KundenDataGridView, "KundenDataGridView")
        Me.KundenDataGridView.AllowUserToAddRows = False
        Me.KundenDataGridView.AllowUserToOrderColumns = True
        Me.KundenDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.KundenDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.KundenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KundenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Kundennummer, Me.Anrede, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.Mobiltelefon, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn5})
        Me.KundenDataGridView.ContextMenuStrip = Me.KundenDataGridViewContextMenuStrip
        Me.KundenDataGridView.DataSource = Me.KundenBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.KundenDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.KundenDataGridView.Name = "KundenDataGridView"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.KundenDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.KundenDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ToolTip.SetToolTip(Me.KundenDataGridView, My.Resources.Resources.Value00)
        '
        'Kundennummer
        '
        Me.Kundennummer.DataPropertyName = "Kundennummer"
        resources.ApplyResources(Me.Kundennummer, "Kundennummer")
        Me.Kundennummer.Name = "Kundennummer"
        Me.Kundennummer.ToolTipText = My.Resources.Resources.Value00
        '
        'Anrede
        '
        Me.Anrede.DataPropertyName = "Anrede"
        resources.ApplyResources(Me.Anrede, "Anrede")
        Me.Anrede.Name = "Anrede"
        Me.Anrede.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Name"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Ansprechpartner"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn10, "DataGridViewTextBoxColumn10")
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Strasse"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "PLZ"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Ort"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Telefon"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Telefax"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Email"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn8, "DataGridViewTextBoxColumn8")
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ToolTipText = My.Resources.Resources.Value00
        '
        'Mobiltelefon
        '
        Me.Mobiltelefon.DataPropertyName = "Mobiltelefon"
        resources.ApplyResources(Me.Mobiltelefon, "Mobiltelefon")
        Me.Mobiltelefon.Name = "Mobiltelefon"
        Me.Mobiltelefon.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Bemerkung"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn9, "DataGridViewTextBoxColumn9")
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "KUNDENID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.ToolTipText = My.Resources.Resources.Value00
        '
        'KundenDataGridViewContextMenuStrip
        '
        resources.ApplyResources(Me.KundenDataGridViewContextMenuStrip, "KundenDataGridViewContextMenuStrip")
        Me.KundenDataGridViewContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÜbertragenToolStripMenuItem})
        Me.KundenDataGridViewContextMenuStrip.Name = "KundenDataGridViewContextMenuStrip"
        Me.ToolTip.SetToolTip(Me.KundenDataGridViewContextMenuStrip, My.Resources.Resources.Value00)
        '
        'ÜbertragenToolStripMenuItem
        '
        resources.ApplyResources(Me.ÜbertragenToolStripMenuItem, "ÜbertragenToolStripMenuItem")
        Me.ÜbertragenToolStripMenuItem.Name = "ÜbertragenToolStripMenuItem"
        '
        'KundenBindingNavigator
        '
        resources.ApplyResources(Me.KundenBindingNavigator, "KundenBindingNavigator")
        Me.KundenBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.KundenBindingNavigator.BindingSource = Me.KundenBindingSource
        Me.KundenBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.KundenBindingNavigator.DeleteItem = Nothing
        Me.KundenBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.KundenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.KundenBindingNavigatorOwnDeleteItem, Me.KundenSucheToolStripTextBox})
        Me.KundenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.KundenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.KundenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.KundenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.KundenBindingNavigator.Name = "KundenBindingNavigator"
        Me.KundenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.KundenBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolTip.SetToolTip(Me.KundenBindingNavigator, My.Resources.Resources.Value00)
        '
        'BindingNavigatorAddNewItem
        '
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        '
        'BindingNavigatorCountItem
        '
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        '
        'BindingNavigatorMoveFirstItem
        '
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorSeparator
        '
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'BindingNavigatorMoveNextItem
        '
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMoveLastItem
        '
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorSeparator2
        '
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'KundenBindingNavigatorOwnDeleteItem
        '
        resources.ApplyResources(Me.KundenBindingNavigatorOwnDeleteItem, "KundenBindingNavigatorOwnDeleteItem")
        Me.KundenBindingNavigatorOwnDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.KundenBindingNavigatorOwnDeleteItem.Name = "KundenBindingNavigatorOwnDeleteItem"
        '
        'KundenSucheToolStripTextBox
        '
        resources.ApplyResources(Me.KundenSucheToolStripTextBox, "KundenSucheToolStripTextBox")
        Me.KundenSucheToolStripTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.KundenSucheToolStripTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.KundenSucheToolStripTextBox.Name = "KundenSucheToolStripTextBox"
        Me.KundenSucheToolStripTextBox.Text = My.Resources.Resources.Value00
        '
        'MessorteTabPage
        '
        resources.ApplyResources(Me.MessorteTabPage, "MessorteTabPage")
        Me.MessorteTabPage.Controls.Add(Me.BtnDelMeasurementplace)
        Me.MessorteTabPage.Controls.Add(Me.BtnAddMeasurementplace)
        Me.MessorteTabPage.Controls.Add(Me.MessorteBindingNavigator)
        Me.MessorteTabPage.Controls.Add(Me.MessorteInfoLabel)
        Me.MessorteTabPage.Controls.Add(Me.MessorteTabControl)
        Me.MessorteTabPage.Name = "MessorteTabPage"
        Me.ToolTip.SetToolTip(Me.MessorteTabPage, My.Resources.Resources.Value00)
        Me.MessorteTabPage.ToolTipText = My.Resources.Resources.Value00
        Me.MessorteTabPage.UseVisualStyleBackColor = True
        '
        'BtnDelMeasurementplace
        '
        resources.ApplyResources(Me.BtnDelMeasurementplace, "BtnDelMeasurementplace")
        Me.BtnDelMeasurementplace.ImageKey = My.Resources.Resources.Value00
        Me.BtnDelMeasurementplace.Name = "BtnDelMeasurementplace"
        Me.ToolTip.SetToolTip(Me.BtnDelMeasurementplace, My.Resources.Resources.Value00)
        Me.BtnDelMeasurementplace.UseVisualStyleBackColor = True
        '
        'BtnAddMeasurementplace
        '
        resources.ApplyResources(Me.BtnAddMeasurementplace, "BtnAddMeasurementplace")
        Me.BtnAddMeasurementplace.ImageKey = My.Resources.Resources.Value00
        Me.BtnAddMeasurementplace.Name = "BtnAddMeasurementplace"
        Me.ToolTip.SetToolTip(Me.BtnAddMeasurementplace, My.Resources.Resources.Value00)
        Me.BtnAddMeasurementplace.UseVisualStyleBackColor = True
        '
        'MessorteBindingNavigator
        '
        resources.ApplyResources(Me.MessorteBindingNavigator, "MessorteBindingNavigator")
        Me.MessorteBindingNavigator.AddNewItem = Me.ToolStripButton1
        Me.MessorteBindingNavigator.BindingSource = Me.MessorteBindingSource
        Me.MessorteBindingNavigator.CountItem = Me.ToolStripLabel1
        Me.MessorteBindingNavigator.DeleteItem = Nothing
        Me.MessorteBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MessorteBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.MessorteBindingNavigatorMessorteDelete})
        Me.MessorteBindingNavigator.MoveFirstItem = Me.ToolStripButton2
        Me.MessorteBindingNavigator.MoveLastItem = Me.ToolStripButton5
        Me.MessorteBindingNavigator.MoveNextItem = Me.ToolStripButton4
        Me.MessorteBindingNavigator.MovePreviousItem = Me.ToolStripButton3
        Me.MessorteBindingNavigator.Name = "MessorteBindingNavigator"
        Me.MessorteBindingNavigator.PositionItem = Me.ToolStripTextBox1
        Me.MessorteBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolTip.SetToolTip(Me.MessorteBindingNavigator, My.Resources.Resources.Value00)
        '
        'ToolStripButton1
        '
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'MessorteBindingSource
        '
        Me.MessorteBindingSource.AllowNew = True
        Me.MessorteBindingSource.DataMember = "Kunden_Messorte"
        Me.MessorteBindingSource.DataSource = Me.KundenBindingSource
        '
        'ToolStripLabel1
        '
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        '
        'ToolStripButton2
        '
        resources.ApplyResources(Me.ToolStripButton2, "ToolStripButton2")
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Name = "ToolStripButton2"
        '
        'ToolStripButton3
        '
        resources.ApplyResources(Me.ToolStripButton3, "ToolStripButton3")
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Name = "ToolStripButton3"
        '
        'ToolStripSeparator1
        '
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'ToolStripTextBox1
        '
        resources.ApplyResources(Me.ToolStripTextBox1, "ToolStripTextBox1")
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        '
        'ToolStripSeparator2
        '
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ToolStripButton4
        '
        resources.ApplyResources(Me.ToolStripButton4, "ToolStripButton4")
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Name = "ToolStripButton4"
        '
        'ToolStripButton5
        '
        resources.ApplyResources(Me.ToolStripButton5, "ToolStripButton5")
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Name = "ToolStripButton5"
        '
        'ToolStripSeparator3
        '
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'MessorteBindingNavigatorMessorteDelete
        '
        resources.ApplyResources(Me.MessorteBindingNavigatorMessorteDelete, "MessorteBindingNavigatorMessorteDelete")
        Me.MessorteBindingNavigatorMessorteDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MessorteBindingNavigatorMessorteDelete.Name = "MessorteBindingNavigatorMessorteDelete"
        '
        'MessorteInfoLabel
        '
        resources.ApplyResources(Me.MessorteInfoLabel, "MessorteInfoLabel")
        Me.MessorteInfoLabel.ImageKey = My.Resources.Resources.Value00
        Me.MessorteInfoLabel.Name = "MessorteInfoLabel"
        Me.ToolTip.SetToolTip(Me.MessorteInfoLabel, My.Resources.Resources.Value00)
        '
        'MessorteTabControl
        '
        resources.ApplyResources(Me.MessorteTabControl, "MessorteTabControl")
        Me.MessorteTabControl.Controls.Add(Me.MessorteEinzelnTabPage)
        Me.MessorteTabControl.Controls.Add(Me.MessorteGesamtTabPage)
        Me.MessorteTabControl.Name = "MessorteTabControl"
        Me.MessorteTabControl.SelectedIndex = 0
        Me.ToolTip.SetToolTip(Me.MessorteTabControl, My.Resources.Resources.Value00)
        '
        'MessorteEinzelnTabPage
        '
        resources.ApplyResources(Me.MessorteEinzelnTabPage, "MessorteEinzelnTabPage")
        Me.MessorteEinzelnTabPage.Controls.Add(Me.MessorteEinzelnTabControl)
        Me.MessorteEinzelnTabPage.Name = "MessorteEinzelnTabPage"
        Me.ToolTip.SetToolTip(Me.MessorteEinzelnTabPage, My.Resources.Resources.Value00)
        Me.MessorteEinzelnTabPage.ToolTipText = My.Resources.Resources.Value00
        Me.MessorteEinzelnTabPage.UseVisualStyleBackColor = True
        '
        'MessorteEinzelnTabControl
        '
        resources.ApplyResources(Me.MessorteEinzelnTabControl, "MessorteEinzelnTabControl")
        Me.MessorteEinzelnTabControl.Controls.Add(Me.MessorteEigentümerTabPage)
        Me.MessorteEinzelnTabControl.Controls.Add(Me.MessorteKesselTabPage)
        Me.MessorteEinzelnTabControl.Controls.Add(Me.MessorteBrennerTabPage)
        Me.MessorteEinzelnTabControl.Name = "MessorteEinzelnTabControl"
        Me.MessorteEinzelnTabControl.SelectedIndex = 0
        Me.ToolTip.SetToolTip(Me.MessorteEinzelnTabControl, My.Resources.Resources.Value00)
        '
        'MessorteEigentümerTabPage
        '
        resources.ApplyResources(Me.MessorteEigentümerTabPage, "MessorteEigentümerTabPage")
        Me.MessorteEigentümerTabPage.Controls.Add(BemerkungLabel1)
        Me.MessorteEigentümerTabPage.Controls.Add(Me.BemerkungTextBox1)
        Me.MessorteEigentümerTabPage.Controls.Add(MobiltelefonLabel1)
        Me.MessorteEigentümerTabPage.Controls.Add(Me.MobiltelefonTextBox1)
        Me.MessorteEigentümerTabPage.Controls.Add(EmailLabel1)
        Me.MessorteEigentümerTabPage.Controls.Add(Me.EmailTextBox1)
        Me.MessorteEigentümerTabPage.Controls.Add(TelefaxLabel1)
        Me.MessorteEigentümerTabPage.Controls.Add(Me.TelefaxTextBox1)
        Me.MessorteEigentümerTabPage.Controls.Add(TelefonLabel1)
        Me.MessorteEigentümerTabPage.Controls.Add(Me.TelefonTextBox1)
        Me.MessorteEigentümerTabPage.Controls.Add(AnsprechpartnerLabel1)
        Me.MessorteEigentümerTabPage.Controls.Add(Me.AnsprechpartnerTextBox1)
        Me.MessorteEigentümerTabPage.Controls.Add(Me.OrtTextBox1)
        Me.MessorteEigentümerTabPage.Controls.Add(PLZLabel1)
        Me.MessorteEigentümerTabPage.Controls.Add(Me.PLZTextBox1)
        Me.MessorteEigentümerTabPage.Controls.Add(StrasseLabel1)
        Me.MessorteEigentümerTabPage.Controls.Add(Me.StrasseTextBox1)
        Me.MessorteEigentümerTabPage.Controls.Add(WieeigentümerLabel)
        Me.MessorteEigentümerTabPage.Controls.Add(Me.WieeigentümerCheckBox)
        Me.MessorteEigentümerTabPage.Controls.Add(MessortnameLabel)
        Me.MessorteEigentümerTabPage.Controls.Add(Me.MessortnameTextBox)
        Me.MessorteEigentümerTabPage.Controls.Add(AnlagennummerLabel)
        Me.MessorteEigentümerTabPage.Controls.Add(Me.AnlagennummerTextBox)
        Me.MessorteEigentümerTabPage.Name = "MessorteEigentümerTabPage"
        Me.ToolTip.SetToolTip(Me.MessorteEigentümerTabPage, My.Resources.Resources.Value00)
        Me.MessorteEigentümerTabPage.ToolTipText = My.Resources.Resources.Value00
        Me.MessorteEigentümerTabPage.UseVisualStyleBackColor = True
        '
        'BemerkungTextBox1
        '
        resources.ApplyResources(Me.BemerkungTextBox1, "BemerkungTextBox1")
        Me.BemerkungTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Bemerkung", True))
        Me.BemerkungTextBox1.Name = "BemerkungTextBox1"
        Me.ToolTip.SetToolTip(Me.BemerkungTextBox1, My.Resources.Resources.Value00)
        '
        'MobiltelefonTextBox1
        '
        resources.ApplyResources(Me.MobiltelefonTextBox1, "MobiltelefonTextBox1")
        Me.MobiltelefonTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Mobiltelefon", True))
        Me.MobiltelefonTextBox1.Name = "MobiltelefonTextBox1"
        Me.ToolTip.SetToolTip(Me.MobiltelefonTextBox1, My.Resources.Resources.Value00)
        '
        'EmailTextBox1
        '
        resources.ApplyResources(Me.EmailTextBox1, "EmailTextBox1")
        Me.EmailTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Email", True))
        Me.EmailTextBox1.Name = "EmailTextBox1"
        Me.ToolTip.SetToolTip(Me.EmailTextBox1, My.Resources.Resources.Value00)
        '
        'TelefaxTextBox1
        '
        resources.ApplyResources(Me.TelefaxTextBox1, "TelefaxTextBox1")
        Me.TelefaxTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Telefax", True))
        Me.TelefaxTextBox1.Name = "TelefaxTextBox1"
        Me.ToolTip.SetToolTip(Me.TelefaxTextBox1, My.Resources.Resources.Value00)
        '
        'TelefonTextBox1
        '
        resources.ApplyResources(Me.TelefonTextBox1, "TelefonTextBox1")
        Me.TelefonTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Telefon", True))
        Me.TelefonTextBox1.Name = "TelefonTextBox1"
        Me.ToolTip.SetToolTip(Me.TelefonTextBox1, My.Resources.Resources.Value00)
        '
        'AnsprechpartnerTextBox1
        '
        resources.ApplyResources(Me.AnsprechpartnerTextBox1, "AnsprechpartnerTextBox1")
        Me.AnsprechpartnerTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Ansprechpartner", True))
        Me.AnsprechpartnerTextBox1.Name = "AnsprechpartnerTextBox1"
        Me.ToolTip.SetToolTip(Me.AnsprechpartnerTextBox1, My.Resources.Resources.Value00)
        '
        'OrtTextBox1
        '
        resources.ApplyResources(Me.OrtTextBox1, "OrtTextBox1")
        Me.OrtTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Ort", True))
        Me.OrtTextBox1.Name = "OrtTextBox1"
        Me.ToolTip.SetToolTip(Me.OrtTextBox1, My.Resources.Resources.Value00)
        '
        'PLZTextBox1
        '
        resources.ApplyResources(Me.PLZTextBox1, "PLZTextBox1")
        Me.PLZTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "PLZ", True))
        Me.PLZTextBox1.Name = "PLZTextBox1"
        Me.ToolTip.SetToolTip(Me.PLZTextBox1, My.Resources.Resources.Value00)
        '
        'StrasseTextBox1
        '
        resources.ApplyResources(Me.StrasseTextBox1, "StrasseTextBox1")
        Me.StrasseTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Strasse", True))
        Me.StrasseTextBox1.Name = "StrasseTextBox1"
        Me.ToolTip.SetToolTip(Me.StrasseTextBox1, My.Resources.Resources.Value00)
        '
        'WieeigentümerCheckBox
        '
        resources.ApplyResources(Me.WieeigentümerCheckBox, "WieeigentümerCheckBox")
        Me.WieeigentümerCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MessorteBindingSource, "Wieeigentümer", True))
        Me.WieeigentümerCheckBox.ImageKey = My.Resources.Resources.Value00
        Me.WieeigentümerCheckBox.Name = "WieeigentümerCheckBox"
        Me.ToolTip.SetToolTip(Me.WieeigentümerCheckBox, My.Resources.Resources.Value00)
        Me.WieeigentümerCheckBox.UseVisualStyleBackColor = True
        '
        'MessortnameTextBox
        '
        resources.ApplyResources(Me.MessortnameTextBox, "MessortnameTextBox")
        Me.MessortnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Messortname", True))
        Me.MessortnameTextBox.Name = "MessortnameTextBox"
        Me.ToolTip.SetToolTip(Me.MessortnameTextBox, My.Resources.Resources.Value00)
        '
        'AnlagennummerTextBox
        '
        resources.ApplyResources(Me.AnlagennummerTextBox, "AnlagennummerTextBox")
        Me.AnlagennummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Anlagennummer", True))
        Me.AnlagennummerTextBox.Name = "AnlagennummerTextBox"
        Me.ToolTip.SetToolTip(Me.AnlagennummerTextBox, My.Resources.Resources.Value00)
        '
        'MessorteKesselTabPage
        '
        resources.ApplyResources(Me.MessorteKesselTabPage, "MessorteKesselTabPage")
        Me.MessorteKesselTabPage.Controls.Add(Kessel_HerstellungsjahrLabel)
        Me.MessorteKesselTabPage.Controls.Add(Me.Kessel_HerstellungsjahrTextBox)
        Me.MessorteKesselTabPage.Controls.Add(Me.Kessel_Leistung_EinheitComboBox)
        Me.MessorteKesselTabPage.Controls.Add(Kessel_LeistungLabel)
        Me.MessorteKesselTabPage.Controls.Add(Me.Kessel_LeistungTextBox)
        Me.MessorteKesselTabPage.Controls.Add(Kessel_TypLabel)
        Me.MessorteKesselTabPage.Controls.Add(Me.Kessel_TypTextBox)
        Me.MessorteKesselTabPage.Controls.Add(Kessel_HerstellerLabel)
        Me.MessorteKesselTabPage.Controls.Add(Me.Kessel_HerstellerTextBox)
        Me.MessorteKesselTabPage.Name = "MessorteKesselTabPage"
        Me.ToolTip.SetToolTip(Me.MessorteKesselTabPage, My.Resources.Resources.Value00)
        Me.MessorteKesselTabPage.ToolTipText = My.Resources.Resources.Value00
        Me.MessorteKesselTabPage.UseVisualStyleBackColor = True
        '
        'Kessel_HerstellungsjahrTextBox
        '
        resources.ApplyResources(Me.Kessel_HerstellungsjahrTextBox, "Kessel_HerstellungsjahrTextBox")
        Me.Kessel_HerstellungsjahrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Kessel_Herstellungsjahr", True))
        Me.Kessel_HerstellungsjahrTextBox.Name = "Kessel_HerstellungsjahrTextBox"
        Me.ToolTip.SetToolTip(Me.Kessel_HerstellungsjahrTextBox, My.Resources.Resources.Value00)
        '
        'Kessel_Leistung_EinheitComboBox
        '
        resources.ApplyResources(Me.Kessel_Leistung_EinheitComboBox, "Kessel_Leistung_EinheitComboBox")
        Me.Kessel_Leistung_EinheitComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Kessel_Leistung_Einheit", True))
        Me.Kessel_Leistung_EinheitComboBox.FormattingEnabled = True
        Me.Kessel_Leistung_EinheitComboBox.Items.AddRange(New Object() {resources.GetString("Kessel_Leistung_EinheitComboBox.Items"), resources.GetString("Kessel_Leistung_EinheitComboBox.Items1"), resources.GetString("Kessel_Leistung_EinheitComboBox.Items2"), resources.GetString("Kessel_Leistung_EinheitComboBox.Items3"), resources.GetString("Kessel_Leistung_EinheitComboBox.Items4")})
        Me.Kessel_Leistung_EinheitComboBox.Name = "Kessel_Leistung_EinheitComboBox"
        Me.ToolTip.SetToolTip(Me.Kessel_Leistung_EinheitComboBox, My.Resources.Resources.Value00)
        '
        'Kessel_LeistungTextBox
        '
        resources.ApplyResources(Me.Kessel_LeistungTextBox, "Kessel_LeistungTextBox")
        Me.Kessel_LeistungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Kessel_Leistung", True))
        Me.Kessel_LeistungTextBox.Name = "Kessel_LeistungTextBox"
        Me.ToolTip.SetToolTip(Me.Kessel_LeistungTextBox, My.Resources.Resources.Value00)
        '
        'Kessel_TypTextBox
        '
        resources.ApplyResources(Me.Kessel_TypTextBox, "Kessel_TypTextBox")
        Me.Kessel_TypTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Kessel_Typ", True))
        Me.Kessel_TypTextBox.Name = "Kessel_TypTextBox"
        Me.ToolTip.SetToolTip(Me.Kessel_TypTextBox, My.Resources.Resources.Value00)
        '
        'Kessel_HerstellerTextBox
        '
        resources.ApplyResources(Me.Kessel_HerstellerTextBox, "Kessel_HerstellerTextBox")
        Me.Kessel_HerstellerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Kessel_Hersteller", True))
        Me.Kessel_HerstellerTextBox.Name = "Kessel_HerstellerTextBox"
        Me.ToolTip.SetToolTip(Me.Kessel_HerstellerTextBox, My.Resources.Resources.Value00)
        '
        'MessorteBrennerTabPage
        '
        resources.ApplyResources(Me.MessorteBrennerTabPage, "MessorteBrennerTabPage")
        Me.MessorteBrennerTabPage.Controls.Add(Me.Brenner_Leistung_EinheitComboBox)
        Me.MessorteBrennerTabPage.Controls.Add(Brenner_ArtikelnummerLabel)
        Me.MessorteBrennerTabPage.Controls.Add(Me.Brenner_ArtikelnummerTextBox)
        Me.MessorteBrennerTabPage.Controls.Add(Brenner_SeriennummerLabel)
        Me.MessorteBrennerTabPage.Controls.Add(Me.Brenner_SeriennummerTextBox)
        Me.MessorteBrennerTabPage.Controls.Add(Brenner_HerstellungsjahrLabel)
        Me.MessorteBrennerTabPage.Controls.Add(Me.Brenner_HerstellungsjahrTextBox)
        Me.MessorteBrennerTabPage.Controls.Add(Brenner_LeistungLabel)
        Me.MessorteBrennerTabPage.Controls.Add(Me.Brenner_LeistungTextBox)
        Me.MessorteBrennerTabPage.Controls.Add(Brenner_TypLabel)
        Me.MessorteBrennerTabPage.Controls.Add(Me.Brenner_TypTextBox)
        Me.MessorteBrennerTabPage.Controls.Add(Brenner_HerstellerLabel)
        Me.MessorteBrennerTabPage.Controls.Add(Me.Brenner_HerstellerTextBox)
        Me.MessorteBrennerTabPage.Name = "MessorteBrennerTabPage"
        Me.ToolTip.SetToolTip(Me.MessorteBrennerTabPage, My.Resources.Resources.Value00)
        Me.MessorteBrennerTabPage.ToolTipText = My.Resources.Resources.Value00
        Me.MessorteBrennerTabPage.UseVisualStyleBackColor = True
        '
        'Brenner_Leistung_EinheitComboBox
        '
        resources.ApplyResources(Me.Brenner_Leistung_EinheitComboBox, "Brenner_Leistung_EinheitComboBox")
        Me.Brenner_Leistung_EinheitComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Brenner_Leistung_Einheit", True))
        Me.Brenner_Leistung_EinheitComboBox.FormattingEnabled = True
        Me.Brenner_Leistung_EinheitComboBox.Items.AddRange(New Object() {resources.GetString("Brenner_Leistung_EinheitComboBox.Items"), resources.GetString("Brenner_Leistung_EinheitComboBox.Items1"), resources.GetString("Brenner_Leistung_EinheitComboBox.Items2"), resources.GetString("Brenner_Leistung_EinheitComboBox.Items3"), resources.GetString("Brenner_Leistung_EinheitComboBox.Items4")})
        Me.Brenner_Leistung_EinheitComboBox.Name = "Brenner_Leistung_EinheitComboBox"
        Me.ToolTip.SetToolTip(Me.Brenner_Leistung_EinheitComboBox, My.Resources.Resources.Value00)
        '
        'Brenner_ArtikelnummerTextBox
        '
        resources.ApplyResources(Me.Brenner_ArtikelnummerTextBox, "Brenner_ArtikelnummerTextBox")
        Me.Brenner_ArtikelnummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Brenner_Artikelnummer", True))
        Me.Brenner_ArtikelnummerTextBox.Name = "Brenner_ArtikelnummerTextBox"
        Me.ToolTip.SetToolTip(Me.Brenner_ArtikelnummerTextBox, My.Resources.Resources.Value00)
        '
        'Brenner_SeriennummerTextBox
        '
        resources.ApplyResources(Me.Brenner_SeriennummerTextBox, "Brenner_SeriennummerTextBox")
        Me.Brenner_SeriennummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Brenner_Seriennummer", True))
        Me.Brenner_SeriennummerTextBox.Name = "Brenner_SeriennummerTextBox"
        Me.ToolTip.SetToolTip(Me.Brenner_SeriennummerTextBox, My.Resources.Resources.Value00)
        '
        'Brenner_HerstellungsjahrTextBox
        '
        resources.ApplyResources(Me.Brenner_HerstellungsjahrTextBox, "Brenner_HerstellungsjahrTextBox")
        Me.Brenner_HerstellungsjahrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Brenner_Herstellungsjahr", True))
        Me.Brenner_HerstellungsjahrTextBox.Name = "Brenner_HerstellungsjahrTextBox"
        Me.ToolTip.SetToolTip(Me.Brenner_HerstellungsjahrTextBox, My.Resources.Resources.Value00)
        '
        'Brenner_LeistungTextBox
        '
        resources.ApplyResources(Me.Brenner_LeistungTextBox, "Brenner_LeistungTextBox")
        Me.Brenner_LeistungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Brenner_Leistung", True))
        Me.Brenner_LeistungTextBox.Name = "Brenner_LeistungTextBox"
        Me.ToolTip.SetToolTip(Me.Brenner_LeistungTextBox, My.Resources.Resources.Value00)
        '
        'Brenner_TypTextBox
        '
        resources.ApplyResources(Me.Brenner_TypTextBox, "Brenner_TypTextBox")
        Me.Brenner_TypTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Brenner_Typ", True))
        Me.Brenner_TypTextBox.Name = "Brenner_TypTextBox"
        Me.ToolTip.SetToolTip(Me.Brenner_TypTextBox, My.Resources.Resources.Value00)
        '
        'Brenner_HerstellerTextBox
        '
        resources.ApplyResources(Me.Brenner_HerstellerTextBox, "Brenner_HerstellerTextBox")
        Me.Brenner_HerstellerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Brenner_Hersteller", True))
        Me.Brenner_HerstellerTextBox.Name = "Brenner_HerstellerTextBox"
        Me.ToolTip.SetToolTip(Me.Brenner_HerstellerTextBox, My.Resources.Resources.Value00)
        '
        'MessorteGesamtTabPage
        '
        resources.ApplyResources(Me.MessorteGesamtTabPage, "MessorteGesamtTabPage")
        Me.MessorteGesamtTabPage.Controls.Add(Me.MessorteDataGridView)
        Me.MessorteGesamtTabPage.Name = "MessorteGesamtTabPage"
        Me.ToolTip.SetToolTip(Me.MessorteGesamtTabPage, My.Resources.Resources.Value00)
        Me.MessorteGesamtTabPage.ToolTipText = My.Resources.Resources.Value00
        Me.MessorteGesamtTabPage.UseVisualStyleBackColor = True
        '
        'MessorteDataGridView
        '
        resources.ApplyResources(Me.MessorteDataGridView, "MessorteDataGridView")
        Me.MessorteDataGridView.AllowUserToAddRows = False
        Me.MessorteDataGridView.AllowUserToOrderColumns = True
        Me.MessorteDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MessorteDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.MessorteDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MessorteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23})
        Me.MessorteDataGridView.DataSource = Me.MessorteBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MessorteDataGridView.DefaultCellStyle = DataGridViewCellStyle5
        Me.MessorteDataGridView.Name = "MessorteDataGridView"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MessorteDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.MessorteDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ToolTip.SetToolTip(Me.MessorteDataGridView, My.Resources.Resources.Value00)
        '
        'MessungenTabPage
        '
        resources.ApplyResources(Me.MessungenTabPage, "MessungenTabPage")
        Me.MessungenTabPage.Controls.Add(Me.ButtonPdfExportPunktMessungen)
        Me.MessungenTabPage.Controls.Add(Me.MessungenInfoLabel)
        Me.MessungenTabPage.Controls.Add(Me.NeueMessungButton)
        Me.MessungenTabPage.Controls.Add(Me.MessungenBindingNavigator)
        Me.MessungenTabPage.Controls.Add(Me.MessungenTabControl)
        Me.MessungenTabPage.Name = "MessungenTabPage"
        Me.ToolTip.SetToolTip(Me.MessungenTabPage, My.Resources.Resources.Value00)
        Me.MessungenTabPage.ToolTipText = My.Resources.Resources.Value00
        Me.MessungenTabPage.UseVisualStyleBackColor = True
        '
        'ButtonPdfExportPunktMessungen
        '
        resources.ApplyResources(Me.ButtonPdfExportPunktMessungen, "ButtonPdfExportPunktMessungen")
        Me.ButtonPdfExportPunktMessungen.ImageKey = My.Resources.Resources.Value00
        Me.ButtonPdfExportPunktMessungen.Name = "ButtonPdfExportPunktMessungen"
        Me.ToolTip.SetToolTip(Me.ButtonPdfExportPunktMessungen, My.Resources.Resources.Value00)
        Me.ButtonPdfExportPunktMessungen.UseVisualStyleBackColor = True
        '
        'MessungenInfoLabel
        '
        resources.ApplyResources(Me.MessungenInfoLabel, "MessungenInfoLabel")
        Me.MessungenInfoLabel.ImageKey = My.Resources.Resources.Value00
        Me.MessungenInfoLabel.Name = "MessungenInfoLabel"
        Me.ToolTip.SetToolTip(Me.MessungenInfoLabel, My.Resources.Resources.Value00)
        '
        'NeueMessungButton
        '
        resources.ApplyResources(Me.NeueMessungButton, "NeueMessungButton")
        Me.NeueMessungButton.ImageKey = My.Resources.Resources.Value00
        Me.NeueMessungButton.Name = "NeueMessungButton"
        Me.ToolTip.SetToolTip(Me.NeueMessungButton, My.Resources.Resources.Value00)
        Me.NeueMessungButton.UseVisualStyleBackColor = True
        '
        'MessungenBindingNavigator
        '
        resources.ApplyResources(Me.MessungenBindingNavigator, "MessungenBindingNavigator")
        Me.MessungenBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem1
        Me.MessungenBindingNavigator.BindingSource = Me.MessungenBindingSource
        Me.MessungenBindingNavigator.CountItem = Me.BindingNavigatorCountItem1
        Me.MessungenBindingNavigator.DeleteItem = Nothing
        Me.MessungenBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MessungenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.BindingNavigatorAddNewItem1, Me.MessungenBindingNavigatorDeleteItem})
        Me.MessungenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.MessungenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.MessungenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.MessungenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.MessungenBindingNavigator.Name = "MessungenBindingNavigator"
        Me.MessungenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem1
        Me.ToolTip.SetToolTip(Me.MessungenBindingNavigator, My.Resources.Resources.Value00)
        '
        'BindingNavigatorAddNewItem1
        '
        resources.ApplyResources(Me.BindingNavigatorAddNewItem1, "BindingNavigatorAddNewItem1")
        Me.BindingNavigatorAddNewItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        '
        'MessungenBindingSource
        '
        Me.MessungenBindingSource.AllowNew = True
        Me.MessungenBindingSource.DataMember = "Messorte_Messungen"
        Me.MessungenBindingSource.DataSource = Me.MessorteBindingSource
        '
        'BindingNavigatorCountItem1
        '
        resources.ApplyResources(Me.BindingNavigatorCountItem1, "BindingNavigatorCountItem1")
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        '
        'BindingNavigatorMoveFirstItem1
        '
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem1, "BindingNavigatorMoveFirstItem1")
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        '
        'BindingNavigatorMovePreviousItem1
        '
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem1, "BindingNavigatorMovePreviousItem1")
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        '
        'BindingNavigatorSeparator3
        '
        resources.ApplyResources(Me.BindingNavigatorSeparator3, "BindingNavigatorSeparator3")
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        '
        'BindingNavigatorPositionItem1
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem1, "BindingNavigatorPositionItem1")
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        '
        'BindingNavigatorSeparator4
        '
        resources.ApplyResources(Me.BindingNavigatorSeparator4, "BindingNavigatorSeparator4")
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        '
        'BindingNavigatorMoveNextItem1
        '
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem1, "BindingNavigatorMoveNextItem1")
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        '
        'BindingNavigatorMoveLastItem1
        '
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem1, "BindingNavigatorMoveLastItem1")
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        '
        'BindingNavigatorSeparator5
        '
        resources.ApplyResources(Me.BindingNavigatorSeparator5, "BindingNavigatorSeparator5")
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        '
        'MessungenBindingNavigatorDeleteItem
        '
        resources.ApplyResources(Me.MessungenBindingNavigatorDeleteItem, "MessungenBindingNavigatorDeleteItem")
        Me.MessungenBindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MessungenBindingNavigatorDeleteItem.Name = "MessungenBindingNavigatorDeleteItem"
        '
        'MessungenTabControl
        '
        resources.ApplyResources(Me.MessungenTabControl, "MessungenTabControl")
        Me.MessungenTabControl.Controls.Add(Me.MessungenGesamtTabPage)
        Me.MessungenTabControl.Name = "MessungenTabControl"
        Me.MessungenTabControl.SelectedIndex = 0
        Me.ToolTip.SetToolTip(Me.MessungenTabControl, My.Resources.Resources.Value00)
        '
        'MessungenGesamtTabPage
        '
        resources.ApplyResources(Me.MessungenGesamtTabPage, "MessungenGesamtTabPage")
        Me.MessungenGesamtTabPage.Controls.Add(Me.MessungenDataGridView)
        Me.MessungenGesamtTabPage.Name = "MessungenGesamtTabPage"
        Me.ToolTip.SetToolTip(Me.MessungenGesamtTabPage, My.Resources.Resources.Value00)
        Me.MessungenGesamtTabPage.ToolTipText = My.Resources.Resources.Value00
        Me.MessungenGesamtTabPage.UseVisualStyleBackColor = True
        '
        'MessungenDataGridView
        '
        resources.ApplyResources(Me.MessungenDataGridView, "MessungenDataGridView")
        Me.MessungenDataGridView.AllowUserToAddRows = False
        Me.MessungenDataGridView.AllowUserToOrderColumns = True
        Me.MessungenDataGridView.AutoGenerateColumns = False
        Me.MessungenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MessungenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Bemerkung, Me.Techniker, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50})
        Me.MessungenDataGridView.DataSource = Me.MessungenBindingSource
        Me.MessungenDataGridView.Name = "MessungenDataGridView"
        Me.MessungenDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ToolTip.SetToolTip(Me.MessungenDataGridView, My.Resources.Resources.Value00)
        '
        'Bemerkung
        '
        Me.Bemerkung.DataPropertyName = "Bemerkung"
        resources.ApplyResources(Me.Bemerkung, "Bemerkung")
        Me.Bemerkung.Name = "Bemerkung"
        Me.Bemerkung.ToolTipText = My.Resources.Resources.Value00
        '
        'Techniker
        '
        Me.Techniker.DataPropertyName = "Techniker"
        resources.ApplyResources(Me.Techniker, "Techniker")
        Me.Techniker.Name = "Techniker"
        Me.Techniker.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "StartMessung"
        DataGridViewCellStyle7.Format = "g"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataGridViewTextBoxColumn45.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.DataGridViewTextBoxColumn45, "DataGridViewTextBoxColumn45")
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "EndeMessung"
        DataGridViewCellStyle8.Format = "g"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn46.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.DataGridViewTextBoxColumn46, "DataGridViewTextBoxColumn46")
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "TypMessung"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn47, "DataGridViewTextBoxColumn47")
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "KUNDENID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn48, "DataGridViewTextBoxColumn48")
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "MESSORTID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn49, "DataGridViewTextBoxColumn49")
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "MESSUNGID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn50, "DataGridViewTextBoxColumn50")
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.ToolTipText = My.Resources.Resources.Value00
        '
        'MessdatenTabpage
        '
        resources.ApplyResources(Me.MessdatenTabpage, "MessdatenTabpage")
        Me.MessdatenTabpage.Controls.Add(Me.btnMedianvalue)
        Me.MessdatenTabpage.Controls.Add(Me.ButtonPdfExportPunkt)
        Me.MessdatenTabpage.Controls.Add(Me.ButtonPdfExport)
        Me.MessdatenTabpage.Controls.Add(Me.chkAllPoints)
        Me.MessdatenTabpage.Controls.Add(Me.PanelPoints)
        Me.MessdatenTabpage.Controls.Add(Me.ButtonWordExport)
        Me.MessdatenTabpage.Controls.Add(Me.MessdatenTabControl)
        Me.MessdatenTabpage.Controls.Add(Me.MessdatenInfoLabel)
        Me.MessdatenTabpage.Name = "MessdatenTabpage"
        Me.ToolTip.SetToolTip(Me.MessdatenTabpage, My.Resources.Resources.Value00)
        Me.MessdatenTabpage.ToolTipText = My.Resources.Resources.Value00
        Me.MessdatenTabpage.UseVisualStyleBackColor = True
        '
        'btnMedianvalue
        '
        resources.ApplyResources(Me.btnMedianvalue, "btnMedianvalue")
        Me.btnMedianvalue.ImageKey = My.Resources.Resources.Value00
        Me.btnMedianvalue.Name = "btnMedianvalue"
        Me.ToolTip.SetToolTip(Me.btnMedianvalue, My.Resources.Resources.Value00)
        Me.btnMedianvalue.UseVisualStyleBackColor = True
        '
        'ButtonPdfExportPunkt
        '
        resources.ApplyResources(Me.ButtonPdfExportPunkt, "ButtonPdfExportPunkt")
        Me.ButtonPdfExportPunkt.ImageKey = My.Resources.Resources.Value00
        Me.ButtonPdfExportPunkt.Name = "ButtonPdfExportPunkt"
        Me.ToolTip.SetToolTip(Me.ButtonPdfExportPunkt, My.Resources.Resources.Value00)
        Me.ButtonPdfExportPunkt.UseVisualStyleBackColor = True
        '
        'ButtonPdfExport
        '
        resources.ApplyResources(Me.ButtonPdfExport, "ButtonPdfExport")
        Me.ButtonPdfExport.ImageKey = My.Resources.Resources.Value00
        Me.ButtonPdfExport.Name = "ButtonPdfExport"
        Me.ToolTip.SetToolTip(Me.ButtonPdfExport, My.Resources.Resources.Value00)
        Me.ButtonPdfExport.UseVisualStyleBackColor = True
        '
        'chkAllPoints
        '
        resources.ApplyResources(Me.chkAllPoints, "chkAllPoints")
        Me.chkAllPoints.Checked = True
        Me.chkAllPoints.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAllPoints.ImageKey = My.Resources.Resources.Value00
        Me.chkAllPoints.Name = "chkAllPoints"
        Me.ToolTip.SetToolTip(Me.chkAllPoints, My.Resources.Resources.Value00)
        Me.chkAllPoints.UseVisualStyleBackColor = True
        '
        'PanelPoints
        '
        resources.ApplyResources(Me.PanelPoints, "PanelPoints")
        Me.PanelPoints.Name = "PanelPoints"
        Me.ToolTip.SetToolTip(Me.PanelPoints, My.Resources.Resources.Value00)
        '
        'ButtonWordExport
        '
        resources.ApplyResources(Me.ButtonWordExport, "ButtonWordExport")
        Me.ButtonWordExport.ImageKey = My.Resources.Resources.Value00
        Me.ButtonWordExport.Name = "ButtonWordExport"
        Me.ToolTip.SetToolTip(Me.ButtonWordExport, My.Resources.Resources.Value00)
        Me.ButtonWordExport.UseVisualStyleBackColor = True
        '
        'MessdatenTabControl
        '
        resources.ApplyResources(Me.MessdatenTabControl, "MessdatenTabControl")
        Me.MessdatenTabControl.Controls.Add(Me.MessdatenNumerischTabPage)
        Me.MessdatenTabControl.Controls.Add(Me.MessdatenGrafischTabPage)
        Me.MessdatenTabControl.Name = "MessdatenTabControl"
        Me.MessdatenTabControl.SelectedIndex = 0
        Me.ToolTip.SetToolTip(Me.MessdatenTabControl, My.Resources.Resources.Value00)
        '
        'MessdatenNumerischTabPage
        '
        resources.ApplyResources(Me.MessdatenNumerischTabPage, "MessdatenNumerischTabPage")
        Me.MessdatenNumerischTabPage.Controls.Add(Me.MessdatenDataGridView)
        Me.MessdatenNumerischTabPage.Name = "MessdatenNumerischTabPage"
        Me.ToolTip.SetToolTip(Me.MessdatenNumerischTabPage, My.Resources.Resources.Value00)
        Me.MessdatenNumerischTabPage.ToolTipText = My.Resources.Resources.Value00
        Me.MessdatenNumerischTabPage.UseVisualStyleBackColor = True
        '
        'MessdatenDataGridView
        '
        resources.ApplyResources(Me.MessdatenDataGridView, "MessdatenDataGridView")
        Me.MessdatenDataGridView.AllowUserToAddRows = False
        Me.MessdatenDataGridView.AllowUserToOrderColumns = True
        Me.MessdatenDataGridView.AutoGenerateColumns = False
        Me.MessdatenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MessdatenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DatumUhrzeitDataGridViewTextBoxColumn, Me.Normiert, Me.KUNDENIDDataGridViewTextBoxColumn, Me.MESSORTIDDataGridViewTextBoxColumn, Me.MESSUNGIDDataGridViewTextBoxColumn, Me.MESSDATENIDDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn52, Me.O2DataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn51, Me.CODataGridViewTextBoxColumn, Me.CO_Einheit1, Me.NODataGridViewTextBoxColumn, Me.NO_Einheit1, Me.NO2DataGridViewTextBoxColumn, Me.NO2_Einheit1, Me.NOx_Einheit1, Me.SO2DataGridViewTextBoxColumn, Me.SO2_Einheit1, Me.H2, Me.H2_Einheit1, Me.S6, Me.S6_Einheit1, Me.CxHyDataGridViewTextBoxColumn, Me.DGV_Temp_Gas, Me.DGV_Temp_Luft, Me.DGV_Temp_Kessel, Me.Luftdruck, Me.CO2DataGridViewTextBoxColumn, Me.LambdaDataGridViewTextBoxColumn, Me.VerlusteDataGridViewTextBoxColumn, Me.EtaDataGridViewTextBoxColumn, Me.DGV_Taupunkt, Me.ZugDataGridViewTextBoxColumn, Me.DGV_CO_U, Me.DataGridViewTextBoxColumn58, Me.Flow, Me.DGV_Temp1_DeltaT, Me.DGV_Temp2_DeltaT, Me.SeriennummerDataGridViewTextBoxColumn, Me.Einheit1_Index, Me.Reserved_N1, Me.Reserved_N2, Me.Ölderivat_Index, Me.DGV_Russzahl_1, Me.DGV_Russzahl_2, Me.DGV_Russzahl_3})
        Me.MessdatenDataGridView.DataSource = Me.MessdatenBindingSource
        Me.MessdatenDataGridView.Name = "MessdatenDataGridView"
        Me.MessdatenDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ToolTip.SetToolTip(Me.MessdatenDataGridView, My.Resources.Resources.Value00)
        '
        'DatumUhrzeitDataGridViewTextBoxColumn
        '
        Me.DatumUhrzeitDataGridViewTextBoxColumn.DataPropertyName = "DatumUhrzeit"
        DataGridViewCellStyle9.Format = "G"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DatumUhrzeitDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.DatumUhrzeitDataGridViewTextBoxColumn, "DatumUhrzeitDataGridViewTextBoxColumn")
        Me.DatumUhrzeitDataGridViewTextBoxColumn.Name = "DatumUhrzeitDataGridViewTextBoxColumn"
        Me.DatumUhrzeitDataGridViewTextBoxColumn.ToolTipText = My.Resources.Resources.Value00
        '
        'Normiert
        '
        Me.Normiert.DataPropertyName = "Normiert"
        resources.ApplyResources(Me.Normiert, "Normiert")
        Me.Normiert.Name = "Normiert"
        Me.Normiert.ToolTipText = My.Resources.Resources.Value00
        '
        'KUNDENIDDataGridViewTextBoxColumn
        '
        Me.KUNDENIDDataGridViewTextBoxColumn.DataPropertyName = "KUNDENID"
        resources.ApplyResources(Me.KUNDENIDDataGridViewTextBoxColumn, "KUNDENIDDataGridViewTextBoxColumn")
        Me.KUNDENIDDataGridViewTextBoxColumn.Name = "KUNDENIDDataGridViewTextBoxColumn"
        Me.KUNDENIDDataGridViewTextBoxColumn.ToolTipText = My.Resources.Resources.Value00
        '
        'MESSORTIDDataGridViewTextBoxColumn
        '
        Me.MESSORTIDDataGridViewTextBoxColumn.DataPropertyName = "MESSORTID"
        resources.ApplyResources(Me.MESSORTIDDataGridViewTextBoxColumn, "MESSORTIDDataGridViewTextBoxColumn")
        Me.MESSORTIDDataGridViewTextBoxColumn.Name = "MESSORTIDDataGridViewTextBoxColumn"
        Me.MESSORTIDDataGridViewTextBoxColumn.ToolTipText = My.Resources.Resources.Value00
        '
        'MESSUNGIDDataGridViewTextBoxColumn
        '
        Me.MESSUNGIDDataGridViewTextBoxColumn.DataPropertyName = "MESSUNGID"
        resources.ApplyResources(Me.MESSUNGIDDataGridViewTextBoxColumn, "MESSUNGIDDataGridViewTextBoxColumn")
        Me.MESSUNGIDDataGridViewTextBoxColumn.Name = "MESSUNGIDDataGridViewTextBoxColumn"
        Me.MESSUNGIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.MESSUNGIDDataGridViewTextBoxColumn.ToolTipText = My.Resources.Resources.Value00
        '
        'MESSDATENIDDataGridViewTextBoxColumn
        '
        Me.MESSDATENIDDataGridViewTextBoxColumn.DataPropertyName = "MESSDATENID"
        resources.ApplyResources(Me.MESSDATENIDDataGridViewTextBoxColumn, "MESSDATENIDDataGridViewTextBoxColumn")
        Me.MESSDATENIDDataGridViewTextBoxColumn.Name = "MESSDATENIDDataGridViewTextBoxColumn"
        Me.MESSDATENIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.MESSDATENIDDataGridViewTextBoxColumn.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "Brennstoff_Text"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn52, "DataGridViewTextBoxColumn52")
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ToolTipText = My.Resources.Resources.Value00
        '
        'O2DataGridViewTextBoxColumn
        '
        Me.O2DataGridViewTextBoxColumn.DataPropertyName = "O2"
        DataGridViewCellStyle10.Format = "N1"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.O2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.O2DataGridViewTextBoxColumn, "O2DataGridViewTextBoxColumn")
        Me.O2DataGridViewTextBoxColumn.Name = "O2DataGridViewTextBoxColumn"
        Me.O2DataGridViewTextBoxColumn.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "O2_Bezug"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn51, "DataGridViewTextBoxColumn51")
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ToolTipText = My.Resources.Resources.Value00
        '
        'CODataGridViewTextBoxColumn
        '
        Me.CODataGridViewTextBoxColumn.DataPropertyName = "CO"
        resources.ApplyResources(Me.CODataGridViewTextBoxColumn, "CODataGridViewTextBoxColumn")
        Me.CODataGridViewTextBoxColumn.Name = "CODataGridViewTextBoxColumn"
        Me.CODataGridViewTextBoxColumn.ToolTipText = My.Resources.Resources.Value00
        '
        'CO_Einheit1
        '
        Me.CO_Einheit1.DataPropertyName = "CO_Einheit1"
        resources.ApplyResources(Me.CO_Einheit1, "CO_Einheit1")
        Me.CO_Einheit1.Name = "CO_Einheit1"
        Me.CO_Einheit1.ToolTipText = My.Resources.Resources.Value00
        '
        'NODataGridViewTextBoxColumn
        '
        Me.NODataGridViewTextBoxColumn.DataPropertyName = "NO"
        resources.ApplyResources(Me.NODataGridViewTextBoxColumn, "NODataGridViewTextBoxColumn")
        Me.NODataGridViewTextBoxColumn.Name = "NODataGridViewTextBoxColumn"
        Me.NODataGridViewTextBoxColumn.ToolTipText = My.Resources.Resources.Value00
        '
        'NO_Einheit1
        '
        Me.NO_Einheit1.DataPropertyName = "NO_Einheit1"
        resources.ApplyResources(Me.NO_Einheit1, "NO_Einheit1")
        Me.NO_Einheit1.Name = "NO_Einheit1"
        Me.NO_Einheit1.ToolTipText = My.Resources.Resources.Value00
        '
        'NO2DataGridViewTextBoxColumn
        '
        Me.NO2DataGridViewTextBoxColumn.DataPropertyName = "NO2"
        resources.ApplyResources(Me.NO2DataGridViewTextBoxColumn, "NO2DataGridViewTextBoxColumn")
        Me.NO2DataGridViewTextBoxColumn.Name = "NO2DataGridViewTextBoxColumn"
        Me.NO2DataGridViewTextBoxColumn.ToolTipText = My.Resources.Resources.Value00
        '
        'NO2_Einheit1
        '
        Me.NO2_Einheit1.DataPropertyName = "NO2_Einheit1"
        resources.ApplyResources(Me.NO2_Einheit1, "NO2_Einheit1")
        Me.NO2_Einheit1.Name = "NO2_Einheit1"
        Me.NO2_Einheit1.ToolTipText = My.Resources.Resources.Value00
        '
        'NOx_Einheit1
        '
        Me.NOx_Einheit1.DataPropertyName = "NOx_Einheit1"
        resources.ApplyResources(Me.NOx_Einheit1, "NOx_Einheit1")
        Me.NOx_Einheit1.Name = "NOx_Einheit1"
        Me.NOx_Einheit1.ToolTipText = My.Resources.Resources.Value00
        '
        'SO2DataGridViewTextBoxColumn
        '
        Me.SO2DataGridViewTextBoxColumn.DataPropertyName = "SO2"
        resources.ApplyResources(Me.SO2DataGridViewTextBoxColumn, "SO2DataGridViewTextBoxColumn")
        Me.SO2DataGridViewTextBoxColumn.Name = "SO2DataGridViewTextBoxColumn"
        Me.SO2DataGridViewTextBoxColumn.ToolTipText = My.Resources.Resources.Value00
        '
        'SO2_Einheit1
        '
        Me.SO2_Einheit1.DataPropertyName = "SO2_Einheit1"
        resources.ApplyResources(Me.SO2_Einheit1, "SO2_Einheit1")
        Me.SO2_Einheit1.Name = "SO2_Einheit1"
        Me.SO2_Einheit1.ToolTipText = My.Resources.Resources.Value00
        '
        'H2
        '
        Me.H2.DataPropertyName = "H2"
        resources.ApplyResources(Me.H2, "H2")
        Me.H2.Name = "H2"
        Me.H2.ToolTipText = My.Resources.Resources.Value00
        '
        'H2_Einheit1
        '
        Me.H2_Einheit1.DataPropertyName = "H2_Einheit1"
        resources.ApplyResources(Me.H2_Einheit1, "H2_Einheit1")
        Me.H2_Einheit1.Name = "H2_Einheit1"
        Me.H2_Einheit1.ToolTipText = My.Resources.Resources.Value00
        '
        'S6
        '
        Me.S6.DataPropertyName = "S6"
        resources.ApplyResources(Me.S6, "S6")
        Me.S6.Name = "S6"
        Me.S6.ToolTipText = My.Resources.Resources.Value00
        '
        'S6_Einheit1
        '
        Me.S6_Einheit1.DataPropertyName = "S6_Einheit1"
        resources.ApplyResources(Me.S6_Einheit1, "S6_Einheit1")
        Me.S6_Einheit1.Name = "S6_Einheit1"
        Me.S6_Einheit1.ToolTipText = My.Resources.Resources.Value00
        '
        'CxHyDataGridViewTextBoxColumn
        '
        Me.CxHyDataGridViewTextBoxColumn.DataPropertyName = "CxHy"
        resources.ApplyResources(Me.CxHyDataGridViewTextBoxColumn, "CxHyDataGridViewTextBoxColumn")
        Me.CxHyDataGridViewTextBoxColumn.Name = "CxHyDataGridViewTextBoxColumn"
        Me.CxHyDataGridViewTextBoxColumn.ToolTipText = My.Resources.Resources.Value00
        '
        'DGV_Temp_Gas
        '
        Me.DGV_Temp_Gas.DataPropertyName = "Temp_Gas"
        resources.ApplyResources(Me.DGV_Temp_Gas, "DGV_Temp_Gas")
        Me.DGV_Temp_Gas.Name = "DGV_Temp_Gas"
        Me.DGV_Temp_Gas.ToolTipText = My.Resources.Resources.Value00
        '
        'DGV_Temp_Luft
        '
        Me.DGV_Temp_Luft.DataPropertyName = "Temp_Luft"
        resources.ApplyResources(Me.DGV_Temp_Luft, "DGV_Temp_Luft")
        Me.DGV_Temp_Luft.Name = "DGV_Temp_Luft"
        Me.DGV_Temp_Luft.ToolTipText = My.Resources.Resources.Value00
        '
        'DGV_Temp_Kessel
        '
        Me.DGV_Temp_Kessel.DataPropertyName = "Temp_Kessel"
        resources.ApplyResources(Me.DGV_Temp_Kessel, "DGV_Temp_Kessel")
        Me.DGV_Temp_Kessel.Name = "DGV_Temp_Kessel"
        Me.DGV_Temp_Kessel.ToolTipText = My.Resources.Resources.Value00
        '
        'Luftdruck
        '
        Me.Luftdruck.DataPropertyName = "Luftdruck"
        resources.ApplyResources(Me.Luftdruck, "Luftdruck")
        Me.Luftdruck.Name = "Luftdruck"
        Me.Luftdruck.ToolTipText = My.Resources.Resources.Value00
        '
        'CO2DataGridViewTextBoxColumn
        '
        Me.CO2DataGridViewTextBoxColumn.DataPropertyName = "CO2"
        resources.ApplyResources(Me.CO2DataGridViewTextBoxColumn, "CO2DataGridViewTextBoxColumn")
        Me.CO2DataGridViewTextBoxColumn.Name = "CO2DataGridViewTextBoxColumn"
        Me.CO2DataGridViewTextBoxColumn.ToolTipText = My.Resources.Resources.Value00
        '
        'LambdaDataGridViewTextBoxColumn
        '
        Me.LambdaDataGridViewTextBoxColumn.DataPropertyName = "Lambda"
        resources.ApplyResources(Me.LambdaDataGridViewTextBoxColumn, "LambdaDataGridViewTextBoxColumn")
        Me.LambdaDataGridViewTextBoxColumn.Name = "LambdaDataGridViewTextBoxColumn"
        Me.LambdaDataGridViewTextBoxColumn.ToolTipText = My.Resources.Resources.Value00
        '
        'VerlusteDataGridViewTextBoxColumn
        '
        Me.VerlusteDataGridViewTextBoxColumn.DataPropertyName = "Verluste"
        resources.ApplyResources(Me.VerlusteDataGridViewTextBoxColumn, "VerlusteDataGridViewTextBoxColumn")
        Me.VerlusteDataGridViewTextBoxColumn.Name = "VerlusteDataGridViewTextBoxColumn"
        Me.VerlusteDataGridViewTextBoxColumn.ToolTipText = My.Resources.Resources.Value00
        '
        'EtaDataGridViewTextBoxColumn
        '
        Me.EtaDataGridViewTextBoxColumn.DataPropertyName = "Eta"
        resources.ApplyResources(Me.EtaDataGridViewTextBoxColumn, "EtaDataGridViewTextBoxColumn")
        Me.EtaDataGridViewTextBoxColumn.Name = "EtaDataGridViewTextBoxColumn"
        Me.EtaDataGridViewTextBoxColumn.ToolTipText = My.Resources.Resources.Value00
        '
        'DGV_Taupunkt
        '
        Me.DGV_Taupunkt.DataPropertyName = "Taupunkt"
        resources.ApplyResources(Me.DGV_Taupunkt, "DGV_Taupunkt")
        Me.DGV_Taupunkt.Name = "DGV_Taupunkt"
        Me.DGV_Taupunkt.ToolTipText = My.Resources.Resources.Value00
        '
        'ZugDataGridViewTextBoxColumn
        '
        Me.ZugDataGridViewTextBoxColumn.DataPropertyName = "Zug"
        resources.ApplyResources(Me.ZugDataGridViewTextBoxColumn, "ZugDataGridViewTextBoxColumn")
        Me.ZugDataGridViewTextBoxColumn.Name = "ZugDataGridViewTextBoxColumn"
        Me.ZugDataGridViewTextBoxColumn.ToolTipText = My.Resources.Resources.Value00
        '
        'DGV_CO_U
        '
        Me.DGV_CO_U.DataPropertyName = "CO_CO_0Prozent"
        resources.ApplyResources(Me.DGV_CO_U, "DGV_CO_U")
        Me.DGV_CO_U.Name = "DGV_CO_U"
        Me.DGV_CO_U.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "O2_Ring"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn58, "DataGridViewTextBoxColumn58")
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ToolTipText = My.Resources.Resources.Value00
        '
        'Flow
        '
        Me.Flow.DataPropertyName = "Flow"
        resources.ApplyResources(Me.Flow, "Flow")
        Me.Flow.Name = "Flow"
        Me.Flow.ToolTipText = My.Resources.Resources.Value00
        '
        'DGV_Temp1_DeltaT
        '
        Me.DGV_Temp1_DeltaT.DataPropertyName = "Temp1_DeltaT"
        resources.ApplyResources(Me.DGV_Temp1_DeltaT, "DGV_Temp1_DeltaT")
        Me.DGV_Temp1_DeltaT.Name = "DGV_Temp1_DeltaT"
        Me.DGV_Temp1_DeltaT.ToolTipText = My.Resources.Resources.Value00
        '
        'DGV_Temp2_DeltaT
        '
        Me.DGV_Temp2_DeltaT.DataPropertyName = "Temp2_DeltaT"
        resources.ApplyResources(Me.DGV_Temp2_DeltaT, "DGV_Temp2_DeltaT")
        Me.DGV_Temp2_DeltaT.Name = "DGV_Temp2_DeltaT"
        Me.DGV_Temp2_DeltaT.ToolTipText = My.Resources.Resources.Value00
        '
        'SeriennummerDataGridViewTextBoxColumn
        '
        Me.SeriennummerDataGridViewTextBoxColumn.DataPropertyName = "Seriennummer"
        resources.ApplyResources(Me.SeriennummerDataGridViewTextBoxColumn, "SeriennummerDataGridViewTextBoxColumn")
        Me.SeriennummerDataGridViewTextBoxColumn.Name = "SeriennummerDataGridViewTextBoxColumn"
        Me.SeriennummerDataGridViewTextBoxColumn.ToolTipText = My.Resources.Resources.Value00
        '
        'Einheit1_Index
        '
        Me.Einheit1_Index.DataPropertyName = "Einheit1_Index"
        resources.ApplyResources(Me.Einheit1_Index, "Einheit1_Index")
        Me.Einheit1_Index.Name = "Einheit1_Index"
        Me.Einheit1_Index.ToolTipText = My.Resources.Resources.Value00
        '
        'Reserved_N1
        '
        Me.Reserved_N1.DataPropertyName = "Reserved_N1"
        resources.ApplyResources(Me.Reserved_N1, "Reserved_N1")
        Me.Reserved_N1.Name = "Reserved_N1"
        Me.Reserved_N1.ToolTipText = My.Resources.Resources.Value00
        '
        'Reserved_N2
        '
        Me.Reserved_N2.DataPropertyName = "Reserved_N2"
        resources.ApplyResources(Me.Reserved_N2, "Reserved_N2")
        Me.Reserved_N2.Name = "Reserved_N2"
        Me.Reserved_N2.ToolTipText = My.Resources.Resources.Value00
        '
        'Ölderivat_Index
        '
        Me.Ölderivat_Index.DataPropertyName = "Ölderivat_Index"
        resources.ApplyResources(Me.Ölderivat_Index, "Ölderivat_Index")
        Me.Ölderivat_Index.Name = "Ölderivat_Index"
        Me.Ölderivat_Index.ToolTipText = My.Resources.Resources.Value00
        '
        'DGV_Russzahl_1
        '
        Me.DGV_Russzahl_1.DataPropertyName = "Russzahl_1"
        resources.ApplyResources(Me.DGV_Russzahl_1, "DGV_Russzahl_1")
        Me.DGV_Russzahl_1.Name = "DGV_Russzahl_1"
        Me.DGV_Russzahl_1.ToolTipText = My.Resources.Resources.Value00
        '
        'DGV_Russzahl_2
        '
        Me.DGV_Russzahl_2.DataPropertyName = "Russzahl_2"
        resources.ApplyResources(Me.DGV_Russzahl_2, "DGV_Russzahl_2")
        Me.DGV_Russzahl_2.Name = "DGV_Russzahl_2"
        Me.DGV_Russzahl_2.ToolTipText = My.Resources.Resources.Value00
        '
        'DGV_Russzahl_3
        '
        Me.DGV_Russzahl_3.DataPropertyName = "Russzahl_3"
        resources.ApplyResources(Me.DGV_Russzahl_3, "DGV_Russzahl_3")
        Me.DGV_Russzahl_3.Name = "DGV_Russzahl_3"
        Me.DGV_Russzahl_3.ToolTipText = My.Resources.Resources.Value00
        '
        'MessdatenBindingSource
        '
        Me.MessdatenBindingSource.AllowNew = True
        Me.MessdatenBindingSource.DataMember = "Messungen_Messdaten"
        Me.MessdatenBindingSource.DataSource = Me.MessungenBindingSource
        '
        'MessdatenGrafischTabPage
        '
        resources.ApplyResources(Me.MessdatenGrafischTabPage, "MessdatenGrafischTabPage")
        Me.MessdatenGrafischTabPage.Controls.Add(Me.chk3DView)
        Me.MessdatenGrafischTabPage.Controls.Add(Me.MeasurementsChart)
        Me.MessdatenGrafischTabPage.Name = "MessdatenGrafischTabPage"
        Me.ToolTip.SetToolTip(Me.MessdatenGrafischTabPage, My.Resources.Resources.Value00)
        Me.MessdatenGrafischTabPage.ToolTipText = My.Resources.Resources.Value00
        Me.MessdatenGrafischTabPage.UseVisualStyleBackColor = True
        '
        'chk3DView
        '
        resources.ApplyResources(Me.chk3DView, "chk3DView")
        Me.chk3DView.BackColor = System.Drawing.Color.Transparent
        Me.chk3DView.ImageKey = My.Resources.Resources.Value00
        Me.chk3DView.Name = "chk3DView"
        Me.ToolTip.SetToolTip(Me.chk3DView, My.Resources.Resources.Value00)
        Me.chk3DView.UseVisualStyleBackColor = False
        '
        'MeasurementsChart
        '
        resources.ApplyResources(Me.MeasurementsChart, "MeasurementsChart")
        Me.MeasurementsChart.BorderSkin.SkinStyle = System.Windows.Forms.DataVisualization.Charting.BorderSkinStyle.Emboss
        ChartArea1.Area3DStyle.PointDepth = 10
        ChartArea1.Name = "ChartArea1"
        Me.MeasurementsChart.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.MeasurementsChart.Legends.Add(Legend1)
        Me.MeasurementsChart.Name = "MeasurementsChart"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Me.MeasurementsChart.Series.Add(Series1)
        Me.ToolTip.SetToolTip(Me.MeasurementsChart, My.Resources.Resources.Value00)
        '
        'MessdatenInfoLabel
        '
        resources.ApplyResources(Me.MessdatenInfoLabel, "MessdatenInfoLabel")
        Me.MessdatenInfoLabel.ImageKey = My.Resources.Resources.Value00
        Me.MessdatenInfoLabel.Name = "MessdatenInfoLabel"
        Me.ToolTip.SetToolTip(Me.MessdatenInfoLabel, My.Resources.Resources.Value00)
        '
        'OnlineTabpage
        '
        resources.ApplyResources(Me.OnlineTabpage, "OnlineTabpage")
        Me.OnlineTabpage.Controls.Add(Me.txtIpAddress)
        Me.OnlineTabpage.Controls.Add(Me.chkNetworkConnection)
        Me.OnlineTabpage.Controls.Add(Me.btnBreak)
        Me.OnlineTabpage.Controls.Add(Me.LblOnlineBrennstoff)
        Me.OnlineTabpage.Controls.Add(Me.Label1)
        Me.OnlineTabpage.Controls.Add(Me.ButtonPunktPdfExport)
        Me.OnlineTabpage.Controls.Add(Me.ButtonOnlinePdfExport)
        Me.OnlineTabpage.Controls.Add(Me.ChkMedian)
        Me.OnlineTabpage.Controls.Add(Me.btnVerbinden)
        Me.OnlineTabpage.Controls.Add(Me.domainTimeList)
        Me.OnlineTabpage.Controls.Add(Me.Sekunden)
        Me.OnlineTabpage.Controls.Add(Me.btnClear)
        Me.OnlineTabpage.Controls.Add(Me.lblSetup)
        Me.OnlineTabpage.Controls.Add(Me.OnlineDataGrid)
        Me.OnlineTabpage.Controls.Add(Me.OnlineChart)
        Me.OnlineTabpage.Name = "OnlineTabpage"
        Me.ToolTip.SetToolTip(Me.OnlineTabpage, My.Resources.Resources.Value00)
        Me.OnlineTabpage.ToolTipText = My.Resources.Resources.Value00
        Me.OnlineTabpage.UseVisualStyleBackColor = True
        '
        'txtIpAddress
        '
        resources.ApplyResources(Me.txtIpAddress, "txtIpAddress")
        Me.txtIpAddress.Name = "txtIpAddress"
        Me.ToolTip.SetToolTip(Me.txtIpAddress, My.Resources.Resources.Value00)
        '
        'chkNetworkConnection
        '
        resources.ApplyResources(Me.chkNetworkConnection, "chkNetworkConnection")
        Me.chkNetworkConnection.ImageKey = My.Resources.Resources.Value00
        Me.chkNetworkConnection.Name = "chkNetworkConnection"
        Me.ToolTip.SetToolTip(Me.chkNetworkConnection, My.Resources.Resources.Value00)
        Me.chkNetworkConnection.UseVisualStyleBackColor = True
        '
        'btnBreak
        '
        resources.ApplyResources(Me.btnBreak, "btnBreak")
        Me.btnBreak.ImageKey = My.Resources.Resources.Value00
        Me.btnBreak.Name = "btnBreak"
        Me.ToolTip.SetToolTip(Me.btnBreak, My.Resources.Resources.Value00)
        Me.btnBreak.UseVisualStyleBackColor = True
        '
        'LblOnlineBrennstoff
        '
        resources.ApplyResources(Me.LblOnlineBrennstoff, "LblOnlineBrennstoff")
        Me.LblOnlineBrennstoff.ImageKey = My.Resources.Resources.Value00
        Me.LblOnlineBrennstoff.Name = "LblOnlineBrennstoff"
        Me.ToolTip.SetToolTip(Me.LblOnlineBrennstoff, My.Resources.Resources.Value00)
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ImageKey = My.Resources.Resources.Value00
        Me.Label1.Name = "Label1"
        Me.ToolTip.SetToolTip(Me.Label1, My.Resources.Resources.Value00)
        '
        'ButtonPunktPdfExport
        '
        resources.ApplyResources(Me.ButtonPunktPdfExport, "ButtonPunktPdfExport")
        Me.ButtonPunktPdfExport.ImageKey = My.Resources.Resources.Value00
        Me.ButtonPunktPdfExport.Name = "ButtonPunktPdfExport"
        Me.ToolTip.SetToolTip(Me.ButtonPunktPdfExport, My.Resources.Resources.Value00)
        Me.ButtonPunktPdfExport.UseVisualStyleBackColor = True
        '
        'ButtonOnlinePdfExport
        '
        resources.ApplyResources(Me.ButtonOnlinePdfExport, "ButtonOnlinePdfExport")
        Me.ButtonOnlinePdfExport.ImageKey = My.Resources.Resources.Value00
        Me.ButtonOnlinePdfExport.Name = "ButtonOnlinePdfExport"
        Me.ToolTip.SetToolTip(Me.ButtonOnlinePdfExport, My.Resources.Resources.Value00)
        Me.ButtonOnlinePdfExport.UseVisualStyleBackColor = True
        '
        'ChkMedian
        '
        resources.ApplyResources(Me.ChkMedian, "ChkMedian")
        Me.ChkMedian.ImageKey = My.Resources.Resources.Value00
        Me.ChkMedian.Name = "ChkMedian"
        Me.ToolTip.SetToolTip(Me.ChkMedian, My.Resources.Resources.Value00)
        Me.ChkMedian.UseVisualStyleBackColor = True
        '
        'btnVerbinden
        '
        resources.ApplyResources(Me.btnVerbinden, "btnVerbinden")
        Me.btnVerbinden.ImageKey = My.Resources.Resources.Value00
        Me.btnVerbinden.Name = "btnVerbinden"
        Me.ToolTip.SetToolTip(Me.btnVerbinden, My.Resources.Resources.Value00)
        Me.btnVerbinden.UseVisualStyleBackColor = True
        '
        'domainTimeList
        '
        resources.ApplyResources(Me.domainTimeList, "domainTimeList")
        Me.domainTimeList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.domainTimeList.FormattingEnabled = True
        Me.domainTimeList.Items.AddRange(New Object() {resources.GetString("domainTimeList.Items"), resources.GetString("domainTimeList.Items1"), resources.GetString("domainTimeList.Items2"), resources.GetString("domainTimeList.Items3"), resources.GetString("domainTimeList.Items4"), resources.GetString("domainTimeList.Items5"), resources.GetString("domainTimeList.Items6"), resources.GetString("domainTimeList.Items7"), resources.GetString("domainTimeList.Items8"), resources.GetString("domainTimeList.Items9"), resources.GetString("domainTimeList.Items10"), resources.GetString("domainTimeList.Items11")})
        Me.domainTimeList.Name = "domainTimeList"
        Me.ToolTip.SetToolTip(Me.domainTimeList, My.Resources.Resources.Value00)
        '
        'Sekunden
        '
        resources.ApplyResources(Me.Sekunden, "Sekunden")
        Me.Sekunden.ImageKey = My.Resources.Resources.Value00
        Me.Sekunden.Name = "Sekunden"
        Me.ToolTip.SetToolTip(Me.Sekunden, My.Resources.Resources.Value00)
        '
        'btnClear
        '
        resources.ApplyResources(Me.btnClear, "btnClear")
        Me.btnClear.ImageKey = My.Resources.Resources.Value00
        Me.btnClear.Name = "btnClear"
        Me.ToolTip.SetToolTip(Me.btnClear, My.Resources.Resources.Value00)
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'lblSetup
        '
        resources.ApplyResources(Me.lblSetup, "lblSetup")
        Me.lblSetup.ImageKey = My.Resources.Resources.Value00
        Me.lblSetup.Name = "lblSetup"
        Me.ToolTip.SetToolTip(Me.lblSetup, My.Resources.Resources.Value00)
        '
        'OnlineDataGrid
        '
        resources.ApplyResources(Me.OnlineDataGrid, "OnlineDataGrid")
        Me.OnlineDataGrid.AllowUserToAddRows = False
        Me.OnlineDataGrid.AllowUserToDeleteRows = False
        Me.OnlineDataGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.OnlineDataGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.OnlineDataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OnlineDataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ValueName, Me.ValueValue, Me.ValueUnit, Me.ValueDraw, Me.ValueBigdisplay})
        Me.OnlineDataGrid.MultiSelect = False
        Me.OnlineDataGrid.Name = "OnlineDataGrid"
        Me.OnlineDataGrid.ReadOnly = True
        Me.OnlineDataGrid.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        Me.OnlineDataGrid.RowTemplate.ReadOnly = True
        Me.OnlineDataGrid.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ToolTip.SetToolTip(Me.OnlineDataGrid, My.Resources.Resources.Value00)
        '
        'ValueName
        '
        Me.ValueName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ValueName.Frozen = True
        resources.ApplyResources(Me.ValueName, "ValueName")
        Me.ValueName.Name = "ValueName"
        Me.ValueName.ReadOnly = True
        Me.ValueName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ValueName.ToolTipText = My.Resources.Resources.Value00
        '
        'ValueValue
        '
        Me.ValueValue.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ValueValue.Frozen = True
        resources.ApplyResources(Me.ValueValue, "ValueValue")
        Me.ValueValue.Name = "ValueValue"
        Me.ValueValue.ReadOnly = True
        Me.ValueValue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ValueValue.ToolTipText = My.Resources.Resources.Value00
        '
        'ValueUnit
        '
        Me.ValueUnit.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ValueUnit.Frozen = True
        resources.ApplyResources(Me.ValueUnit, "ValueUnit")
        Me.ValueUnit.Name = "ValueUnit"
        Me.ValueUnit.ReadOnly = True
        Me.ValueUnit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ValueUnit.ToolTipText = My.Resources.Resources.Value00
        '
        'ValueDraw
        '
        Me.ValueDraw.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ValueDraw.Frozen = True
        resources.ApplyResources(Me.ValueDraw, "ValueDraw")
        Me.ValueDraw.Name = "ValueDraw"
        Me.ValueDraw.ReadOnly = True
        Me.ValueDraw.ToolTipText = My.Resources.Resources.Value00
        '
        'ValueBigdisplay
        '
        Me.ValueBigdisplay.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ValueBigdisplay.Frozen = True
        resources.ApplyResources(Me.ValueBigdisplay, "ValueBigdisplay")
        Me.ValueBigdisplay.Name = "ValueBigdisplay"
        Me.ValueBigdisplay.ReadOnly = True
        Me.ValueBigdisplay.ToolTipText = My.Resources.Resources.Value00
        '
        'OnlineChart
        '
        resources.ApplyResources(Me.OnlineChart, "OnlineChart")
        Me.OnlineChart.BorderSkin.SkinStyle = System.Windows.Forms.DataVisualization.Charting.BorderSkinStyle.Emboss
        ChartArea2.AlignmentOrientation = CType((System.Windows.Forms.DataVisualization.Charting.AreaAlignmentOrientations.Vertical Or System.Windows.Forms.DataVisualization.Charting.AreaAlignmentOrientations.Horizontal), System.Windows.Forms.DataVisualization.Charting.AreaAlignmentOrientations)
        ChartArea2.Area3DStyle.PointDepth = 10
        ChartArea2.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea2.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.LeftRight
        ChartArea2.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea2.Name = "ChartArea1"
        Me.OnlineChart.ChartAreas.Add(ChartArea2)
        Legend2.Name = "Legend1"
        Me.OnlineChart.Legends.Add(Legend2)
        Me.OnlineChart.Name = "OnlineChart"
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.IsVisibleInLegend = False
        Series2.Legend = "Legend1"
        Series2.Name = "Series1"
        Me.OnlineChart.Series.Add(Series2)
        Title1.BackColor = System.Drawing.Color.Transparent
        Title1.Name = "Title1"
        Me.OnlineChart.Titles.Add(Title1)
        Me.ToolTip.SetToolTip(Me.OnlineChart, My.Resources.Resources.Value00)
        '
        'BigdisplayTabpage
        '
        resources.ApplyResources(Me.BigdisplayTabpage, "BigdisplayTabpage")
        Me.BigdisplayTabpage.Controls.Add(Me.chkDisplayMenu)
        Me.BigdisplayTabpage.Controls.Add(Me.OnlinePanel)
        Me.BigdisplayTabpage.Name = "BigdisplayTabpage"
        Me.ToolTip.SetToolTip(Me.BigdisplayTabpage, My.Resources.Resources.Value00)
        Me.BigdisplayTabpage.ToolTipText = My.Resources.Resources.Value00
        Me.BigdisplayTabpage.UseVisualStyleBackColor = True
        '
        'chkDisplayMenu
        '
        resources.ApplyResources(Me.chkDisplayMenu, "chkDisplayMenu")
        Me.chkDisplayMenu.Checked = True
        Me.chkDisplayMenu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDisplayMenu.ImageKey = My.Resources.Resources.Value00
        Me.chkDisplayMenu.Name = "chkDisplayMenu"
        Me.ToolTip.SetToolTip(Me.chkDisplayMenu, My.Resources.Resources.Value00)
        Me.chkDisplayMenu.UseVisualStyleBackColor = True
        '
        'OnlinePanel
        '
        resources.ApplyResources(Me.OnlinePanel, "OnlinePanel")
        Me.OnlinePanel.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.AddColumns
        Me.OnlinePanel.Name = "OnlinePanel"
        Me.ToolTip.SetToolTip(Me.OnlinePanel, My.Resources.Resources.Value00)
        '
        'MessorteInstallationTabPage
        '
        resources.ApplyResources(Me.MessorteInstallationTabPage, "MessorteInstallationTabPage")
        Me.MessorteInstallationTabPage.Controls.Add(Betriebsdruck_GasLabel)
        Me.MessorteInstallationTabPage.Controls.Add(Me.Betriebsdruck_GasTextBox)
        Me.MessorteInstallationTabPage.Controls.Add(Leitungsvolumen_GasLabel)
        Me.MessorteInstallationTabPage.Controls.Add(Me.Leitungsvolumen_GasComboBox)
        Me.MessorteInstallationTabPage.Controls.Add(Leitungsart_GasLabel)
        Me.MessorteInstallationTabPage.Controls.Add(Me.Leitungsart_GasComboBox)
        Me.MessorteInstallationTabPage.Controls.Add(Öldruck_ÖlLabel)
        Me.MessorteInstallationTabPage.Controls.Add(Me.Öldruck_ÖlTextBox)
        Me.MessorteInstallationTabPage.Controls.Add(Sprühwinkel_ÖlLabel)
        Me.MessorteInstallationTabPage.Controls.Add(Me.Sprühwinkel_ÖlTextBox)
        Me.MessorteInstallationTabPage.Controls.Add(Düsengröße_ÖlLabel)
        Me.MessorteInstallationTabPage.Controls.Add(Me.Düsengröße_ÖlTextBox)
        Me.MessorteInstallationTabPage.Controls.Add(BrennstoffLabel)
        Me.MessorteInstallationTabPage.Controls.Add(Me.BrennstoffComboBox)
        Me.MessorteInstallationTabPage.Controls.Add(WerksnummerLabel)
        Me.MessorteInstallationTabPage.Controls.Add(Me.WerksnummerTextBox)
        Me.MessorteInstallationTabPage.Controls.Add(ZählernummerLabel)
        Me.MessorteInstallationTabPage.Controls.Add(Me.ZählernummerTextBox)
        Me.MessorteInstallationTabPage.Name = "MessorteInstallationTabPage"
        Me.ToolTip.SetToolTip(Me.MessorteInstallationTabPage, My.Resources.Resources.Value00)
        Me.MessorteInstallationTabPage.ToolTipText = My.Resources.Resources.Value00
        Me.MessorteInstallationTabPage.UseVisualStyleBackColor = True
        '
        'Betriebsdruck_GasTextBox
        '
        resources.ApplyResources(Me.Betriebsdruck_GasTextBox, "Betriebsdruck_GasTextBox")
        Me.Betriebsdruck_GasTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Betriebsdruck_Gas", True))
        Me.Betriebsdruck_GasTextBox.Name = "Betriebsdruck_GasTextBox"
        Me.ToolTip.SetToolTip(Me.Betriebsdruck_GasTextBox, My.Resources.Resources.Value00)
        '
        'Leitungsvolumen_GasComboBox
        '
        resources.ApplyResources(Me.Leitungsvolumen_GasComboBox, "Leitungsvolumen_GasComboBox")
        Me.Leitungsvolumen_GasComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Leitungsvolumen_Gas", True))
        Me.Leitungsvolumen_GasComboBox.FormattingEnabled = True
        Me.Leitungsvolumen_GasComboBox.Items.AddRange(New Object() {resources.GetString("Leitungsvolumen_GasComboBox.Items"), resources.GetString("Leitungsvolumen_GasComboBox.Items1"), resources.GetString("Leitungsvolumen_GasComboBox.Items2"), resources.GetString("Leitungsvolumen_GasComboBox.Items3"), resources.GetString("Leitungsvolumen_GasComboBox.Items4"), resources.GetString("Leitungsvolumen_GasComboBox.Items5"), resources.GetString("Leitungsvolumen_GasComboBox.Items6")})
        Me.Leitungsvolumen_GasComboBox.Name = "Leitungsvolumen_GasComboBox"
        Me.ToolTip.SetToolTip(Me.Leitungsvolumen_GasComboBox, My.Resources.Resources.Value00)
        '
        'Leitungsart_GasComboBox
        '
        resources.ApplyResources(Me.Leitungsart_GasComboBox, "Leitungsart_GasComboBox")
        Me.Leitungsart_GasComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Leitungsart_Gas", True))
        Me.Leitungsart_GasComboBox.FormattingEnabled = True
        Me.Leitungsart_GasComboBox.Items.AddRange(New Object() {resources.GetString("Leitungsart_GasComboBox.Items"), resources.GetString("Leitungsart_GasComboBox.Items1"), resources.GetString("Leitungsart_GasComboBox.Items2"), resources.GetString("Leitungsart_GasComboBox.Items3")})
        Me.Leitungsart_GasComboBox.Name = "Leitungsart_GasComboBox"
        Me.ToolTip.SetToolTip(Me.Leitungsart_GasComboBox, My.Resources.Resources.Value00)
        '
        'Öldruck_ÖlTextBox
        '
        resources.ApplyResources(Me.Öldruck_ÖlTextBox, "Öldruck_ÖlTextBox")
        Me.Öldruck_ÖlTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Öldruck_Öl", True))
        Me.Öldruck_ÖlTextBox.Name = "Öldruck_ÖlTextBox"
        Me.ToolTip.SetToolTip(Me.Öldruck_ÖlTextBox, My.Resources.Resources.Value00)
        '
        'Sprühwinkel_ÖlTextBox
        '
        resources.ApplyResources(Me.Sprühwinkel_ÖlTextBox, "Sprühwinkel_ÖlTextBox")
        Me.Sprühwinkel_ÖlTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Sprühwinkel_Öl", True))
        Me.Sprühwinkel_ÖlTextBox.Name = "Sprühwinkel_ÖlTextBox"
        Me.ToolTip.SetToolTip(Me.Sprühwinkel_ÖlTextBox, My.Resources.Resources.Value00)
        '
        'Düsengröße_ÖlTextBox
        '
        resources.ApplyResources(Me.Düsengröße_ÖlTextBox, "Düsengröße_ÖlTextBox")
        Me.Düsengröße_ÖlTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Düsengröße_Öl", True))
        Me.Düsengröße_ÖlTextBox.Name = "Düsengröße_ÖlTextBox"
        Me.ToolTip.SetToolTip(Me.Düsengröße_ÖlTextBox, My.Resources.Resources.Value00)
        '
        'BrennstoffComboBox
        '
        resources.ApplyResources(Me.BrennstoffComboBox, "BrennstoffComboBox")
        Me.BrennstoffComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Brennstoff", True))
        Me.BrennstoffComboBox.FormattingEnabled = True
        Me.BrennstoffComboBox.Items.AddRange(New Object() {resources.GetString("BrennstoffComboBox.Items"), resources.GetString("BrennstoffComboBox.Items1"), resources.GetString("BrennstoffComboBox.Items2"), resources.GetString("BrennstoffComboBox.Items3"), resources.GetString("BrennstoffComboBox.Items4"), resources.GetString("BrennstoffComboBox.Items5"), resources.GetString("BrennstoffComboBox.Items6"), resources.GetString("BrennstoffComboBox.Items7"), resources.GetString("BrennstoffComboBox.Items8"), resources.GetString("BrennstoffComboBox.Items9"), resources.GetString("BrennstoffComboBox.Items10"), resources.GetString("BrennstoffComboBox.Items11"), resources.GetString("BrennstoffComboBox.Items12"), resources.GetString("BrennstoffComboBox.Items13"), resources.GetString("BrennstoffComboBox.Items14"), resources.GetString("BrennstoffComboBox.Items15"), resources.GetString("BrennstoffComboBox.Items16"), resources.GetString("BrennstoffComboBox.Items17"), resources.GetString("BrennstoffComboBox.Items18")})
        Me.BrennstoffComboBox.Name = "BrennstoffComboBox"
        Me.ToolTip.SetToolTip(Me.BrennstoffComboBox, My.Resources.Resources.Value00)
        '
        'WerksnummerTextBox
        '
        resources.ApplyResources(Me.WerksnummerTextBox, "WerksnummerTextBox")
        Me.WerksnummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Werksnummer", True))
        Me.WerksnummerTextBox.Name = "WerksnummerTextBox"
        Me.ToolTip.SetToolTip(Me.WerksnummerTextBox, My.Resources.Resources.Value00)
        '
        'ZählernummerTextBox
        '
        resources.ApplyResources(Me.ZählernummerTextBox, "ZählernummerTextBox")
        Me.ZählernummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Zählernummer", True))
        Me.ZählernummerTextBox.Name = "ZählernummerTextBox"
        Me.ToolTip.SetToolTip(Me.ZählernummerTextBox, My.Resources.Resources.Value00)
        '
        'SekundenTimer
        '
        Me.SekundenTimer.Enabled = True
        '
        'DatumUhrzeit
        '
        Me.DatumUhrzeit.DataPropertyName = "DatumUhrzeit"
        resources.ApplyResources(Me.DatumUhrzeit, "DatumUhrzeit")
        Me.DatumUhrzeit.Name = "DatumUhrzeit"
        Me.DatumUhrzeit.ToolTipText = My.Resources.Resources.Value00
        '
        'KUNDENID
        '
        Me.KUNDENID.DataPropertyName = "KUNDENID"
        resources.ApplyResources(Me.KUNDENID, "KUNDENID")
        Me.KUNDENID.Name = "KUNDENID"
        Me.KUNDENID.ToolTipText = My.Resources.Resources.Value00
        '
        'MESSORTID
        '
        Me.MESSORTID.DataPropertyName = "MESSORTID"
        resources.ApplyResources(Me.MESSORTID, "MESSORTID")
        Me.MESSORTID.Name = "MESSORTID"
        Me.MESSORTID.ToolTipText = My.Resources.Resources.Value00
        '
        'MESSUNGID
        '
        Me.MESSUNGID.DataPropertyName = "MESSUNGID"
        resources.ApplyResources(Me.MESSUNGID, "MESSUNGID")
        Me.MESSUNGID.Name = "MESSUNGID"
        Me.MESSUNGID.ToolTipText = My.Resources.Resources.Value00
        '
        'MESSDATENID
        '
        Me.MESSDATENID.DataPropertyName = "MESSDATENID"
        resources.ApplyResources(Me.MESSDATENID, "MESSDATENID")
        Me.MESSDATENID.Name = "MESSDATENID"
        Me.MESSDATENID.ReadOnly = True
        Me.MESSDATENID.ToolTipText = My.Resources.Resources.Value00
        '
        'O2
        '
        Me.O2.DataPropertyName = "O2"
        resources.ApplyResources(Me.O2, "O2")
        Me.O2.Name = "O2"
        Me.O2.ToolTipText = My.Resources.Resources.Value00
        '
        'CO
        '
        Me.CO.DataPropertyName = "CO"
        resources.ApplyResources(Me.CO, "CO")
        Me.CO.Name = "CO"
        Me.CO.ToolTipText = My.Resources.Resources.Value00
        '
        'NO
        '
        Me.NO.DataPropertyName = "NO"
        resources.ApplyResources(Me.NO, "NO")
        Me.NO.Name = "NO"
        Me.NO.ToolTipText = My.Resources.Resources.Value00
        '
        'NO2
        '
        Me.NO2.DataPropertyName = "NO2"
        resources.ApplyResources(Me.NO2, "NO2")
        Me.NO2.Name = "NO2"
        Me.NO2.ToolTipText = My.Resources.Resources.Value00
        '
        'SO2
        '
        Me.SO2.DataPropertyName = "SO2"
        resources.ApplyResources(Me.SO2, "SO2")
        Me.SO2.Name = "SO2"
        Me.SO2.ToolTipText = My.Resources.Resources.Value00
        '
        'Temp_Gas
        '
        Me.Temp_Gas.DataPropertyName = "Temp_Gas"
        resources.ApplyResources(Me.Temp_Gas, "Temp_Gas")
        Me.Temp_Gas.Name = "Temp_Gas"
        Me.Temp_Gas.ToolTipText = My.Resources.Resources.Value00
        '
        'Temp_Luft
        '
        Me.Temp_Luft.DataPropertyName = "Temp_Luft"
        resources.ApplyResources(Me.Temp_Luft, "Temp_Luft")
        Me.Temp_Luft.Name = "Temp_Luft"
        Me.Temp_Luft.ToolTipText = My.Resources.Resources.Value00
        '
        'Zug
        '
        Me.Zug.DataPropertyName = "Zug"
        resources.ApplyResources(Me.Zug, "Zug")
        Me.Zug.Name = "Zug"
        Me.Zug.ToolTipText = My.Resources.Resources.Value00
        '
        'CO2
        '
        Me.CO2.DataPropertyName = "CO2"
        resources.ApplyResources(Me.CO2, "CO2")
        Me.CO2.Name = "CO2"
        Me.CO2.ToolTipText = My.Resources.Resources.Value00
        '
        'Eta
        '
        Me.Eta.DataPropertyName = "Eta"
        resources.ApplyResources(Me.Eta, "Eta")
        Me.Eta.Name = "Eta"
        Me.Eta.ToolTipText = My.Resources.Resources.Value00
        '
        'Verluste
        '
        Me.Verluste.DataPropertyName = "Verluste"
        resources.ApplyResources(Me.Verluste, "Verluste")
        Me.Verluste.Name = "Verluste"
        Me.Verluste.ToolTipText = My.Resources.Resources.Value00
        '
        'Lambda
        '
        Me.Lambda.DataPropertyName = "Lambda"
        resources.ApplyResources(Me.Lambda, "Lambda")
        Me.Lambda.Name = "Lambda"
        Me.Lambda.ToolTipText = My.Resources.Resources.Value00
        '
        'Taupunkt
        '
        Me.Taupunkt.DataPropertyName = "Taupunkt"
        resources.ApplyResources(Me.Taupunkt, "Taupunkt")
        Me.Taupunkt.Name = "Taupunkt"
        Me.Taupunkt.ToolTipText = My.Resources.Resources.Value00
        '
        'Gift_Index
        '
        Me.Gift_Index.DataPropertyName = "Gift_Index"
        resources.ApplyResources(Me.Gift_Index, "Gift_Index")
        Me.Gift_Index.Name = "Gift_Index"
        Me.Gift_Index.ToolTipText = My.Resources.Resources.Value00
        '
        'O2_CO
        '
        Me.O2_CO.DataPropertyName = "O2_CO"
        resources.ApplyResources(Me.O2_CO, "O2_CO")
        Me.O2_CO.Name = "O2_CO"
        Me.O2_CO.ToolTipText = My.Resources.Resources.Value00
        '
        'CO_CO_0Prozent
        '
        Me.CO_CO_0Prozent.DataPropertyName = "CO_CO_0Prozent"
        resources.ApplyResources(Me.CO_CO_0Prozent, "CO_CO_0Prozent")
        Me.CO_CO_0Prozent.Name = "CO_CO_0Prozent"
        Me.CO_CO_0Prozent.ToolTipText = My.Resources.Resources.Value00
        '
        'CO_CO
        '
        Me.CO_CO.DataPropertyName = "CO_CO"
        resources.ApplyResources(Me.CO_CO, "CO_CO")
        Me.CO_CO.Name = "CO_CO"
        Me.CO_CO.ToolTipText = My.Resources.Resources.Value00
        '
        'O2_Ring
        '
        Me.O2_Ring.DataPropertyName = "O2_Ring"
        resources.ApplyResources(Me.O2_Ring, "O2_Ring")
        Me.O2_Ring.Name = "O2_Ring"
        Me.O2_Ring.ToolTipText = My.Resources.Resources.Value00
        '
        'Temp_Kessel
        '
        Me.Temp_Kessel.DataPropertyName = "Temp_Kessel"
        resources.ApplyResources(Me.Temp_Kessel, "Temp_Kessel")
        Me.Temp_Kessel.Name = "Temp_Kessel"
        Me.Temp_Kessel.ToolTipText = My.Resources.Resources.Value00
        '
        'Temp_Sensor
        '
        Me.Temp_Sensor.DataPropertyName = "Temp_Sensor"
        resources.ApplyResources(Me.Temp_Sensor, "Temp_Sensor")
        Me.Temp_Sensor.Name = "Temp_Sensor"
        Me.Temp_Sensor.ToolTipText = My.Resources.Resources.Value00
        '
        'O2_Bezug
        '
        Me.O2_Bezug.DataPropertyName = "O2_Bezug"
        resources.ApplyResources(Me.O2_Bezug, "O2_Bezug")
        Me.O2_Bezug.Name = "O2_Bezug"
        Me.O2_Bezug.ToolTipText = My.Resources.Resources.Value00
        '
        'Brennstoff_Index
        '
        Me.Brennstoff_Index.DataPropertyName = "Brennstoff_Index"
        resources.ApplyResources(Me.Brennstoff_Index, "Brennstoff_Index")
        Me.Brennstoff_Index.Name = "Brennstoff_Index"
        Me.Brennstoff_Index.ToolTipText = My.Resources.Resources.Value00
        '
        'Brennstoff_Text
        '
        Me.Brennstoff_Text.DataPropertyName = "Brennstoff_Text"
        resources.ApplyResources(Me.Brennstoff_Text, "Brennstoff_Text")
        Me.Brennstoff_Text.Name = "Brennstoff_Text"
        Me.Brennstoff_Text.ToolTipText = My.Resources.Resources.Value00
        '
        'Russzahl_1
        '
        Me.Russzahl_1.DataPropertyName = "Russzahl_1"
        resources.ApplyResources(Me.Russzahl_1, "Russzahl_1")
        Me.Russzahl_1.Name = "Russzahl_1"
        Me.Russzahl_1.ToolTipText = My.Resources.Resources.Value00
        '
        'Russzahl_2
        '
        Me.Russzahl_2.DataPropertyName = "Russzahl_2"
        resources.ApplyResources(Me.Russzahl_2, "Russzahl_2")
        Me.Russzahl_2.Name = "Russzahl_2"
        Me.Russzahl_2.ToolTipText = My.Resources.Resources.Value00
        '
        'Russzahl_3
        '
        Me.Russzahl_3.DataPropertyName = "Russzahl_3"
        resources.ApplyResources(Me.Russzahl_3, "Russzahl_3")
        Me.Russzahl_3.Name = "Russzahl_3"
        Me.Russzahl_3.ToolTipText = My.Resources.Resources.Value00
        '
        'Text_1
        '
        Me.Text_1.DataPropertyName = "Text_1"
        resources.ApplyResources(Me.Text_1, "Text_1")
        Me.Text_1.Name = "Text_1"
        Me.Text_1.ToolTipText = My.Resources.Resources.Value00
        '
        'Text_2
        '
        Me.Text_2.DataPropertyName = "Text_2"
        resources.ApplyResources(Me.Text_2, "Text_2")
        Me.Text_2.Name = "Text_2"
        Me.Text_2.ToolTipText = My.Resources.Resources.Value00
        '
        'Text_3_KDNR
        '
        Me.Text_3_KDNR.DataPropertyName = "Text_3_KDNR"
        resources.ApplyResources(Me.Text_3_KDNR, "Text_3_KDNR")
        Me.Text_3_KDNR.Name = "Text_3_KDNR"
        Me.Text_3_KDNR.ToolTipText = My.Resources.Resources.Value00
        '
        'Seriennummer
        '
        Me.Seriennummer.DataPropertyName = "Seriennummer"
        resources.ApplyResources(Me.Seriennummer, "Seriennummer")
        Me.Seriennummer.Name = "Seriennummer"
        Me.Seriennummer.ToolTipText = My.Resources.Resources.Value00
        '
        'CO_Ring
        '
        Me.CO_Ring.DataPropertyName = "CO_Ring"
        resources.ApplyResources(Me.CO_Ring, "CO_Ring")
        Me.CO_Ring.Name = "CO_Ring"
        Me.CO_Ring.ToolTipText = My.Resources.Resources.Value00
        '
        'Zug_Ring
        '
        Me.Zug_Ring.DataPropertyName = "Zug_Ring"
        resources.ApplyResources(Me.Zug_Ring, "Zug_Ring")
        Me.Zug_Ring.Name = "Zug_Ring"
        Me.Zug_Ring.ToolTipText = My.Resources.Resources.Value00
        '
        'CxHy
        '
        Me.CxHy.DataPropertyName = "CxHy"
        resources.ApplyResources(Me.CxHy, "CxHy")
        Me.CxHy.Name = "CxHy"
        Me.CxHy.ToolTipText = My.Resources.Resources.Value00
        '
        'Temp1_DeltaT
        '
        Me.Temp1_DeltaT.DataPropertyName = "Temp1_DeltaT"
        resources.ApplyResources(Me.Temp1_DeltaT, "Temp1_DeltaT")
        Me.Temp1_DeltaT.Name = "Temp1_DeltaT"
        Me.Temp1_DeltaT.ToolTipText = My.Resources.Resources.Value00
        '
        'Temp2_DeltaT
        '
        Me.Temp2_DeltaT.DataPropertyName = "Temp2_DeltaT"
        resources.ApplyResources(Me.Temp2_DeltaT, "Temp2_DeltaT")
        Me.Temp2_DeltaT.Name = "Temp2_DeltaT"
        Me.Temp2_DeltaT.ToolTipText = My.Resources.Resources.Value00
        '
        'Kommentar_1
        '
        Me.Kommentar_1.DataPropertyName = "Kommentar_1"
        resources.ApplyResources(Me.Kommentar_1, "Kommentar_1")
        Me.Kommentar_1.Name = "Kommentar_1"
        Me.Kommentar_1.ToolTipText = My.Resources.Resources.Value00
        '
        'Kommentar_2
        '
        Me.Kommentar_2.DataPropertyName = "Kommentar_2"
        resources.ApplyResources(Me.Kommentar_2, "Kommentar_2")
        Me.Kommentar_2.Name = "Kommentar_2"
        Me.Kommentar_2.ToolTipText = My.Resources.Resources.Value00
        '
        'Kommentar_3
        '
        Me.Kommentar_3.DataPropertyName = "Kommentar_3"
        resources.ApplyResources(Me.Kommentar_3, "Kommentar_3")
        Me.Kommentar_3.Name = "Kommentar_3"
        Me.Kommentar_3.ToolTipText = My.Resources.Resources.Value00
        '
        'Kommentar_4
        '
        Me.Kommentar_4.DataPropertyName = "Kommentar_4"
        resources.ApplyResources(Me.Kommentar_4, "Kommentar_4")
        Me.Kommentar_4.Name = "Kommentar_4"
        Me.Kommentar_4.ToolTipText = My.Resources.Resources.Value00
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = My.Resources.Resources.Value00
        Me.OpenFileDialog1.Title = My.Resources.Resources.Value00
        '
        'ToolTip
        '
        Me.ToolTip.AutomaticDelay = 50
        Me.ToolTip.AutoPopDelay = 5000
        Me.ToolTip.InitialDelay = 50
        Me.ToolTip.ReshowDelay = 10
        Me.ToolTip.UseAnimation = False
        Me.ToolTip.UseFading = False
        '
        'KundenTableAdapter
        '
        Me.KundenTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.KundenTableAdapter = Me.KundenTableAdapter
        Me.TableAdapterManager.MessdatenTableAdapter = Me.MessdatenTableAdapter
        Me.TableAdapterManager.MessorteTableAdapter = Me.MessorteTableAdapter
        Me.TableAdapterManager.MessungenTableAdapter = Me.MessungenTableAdapter
        Me.TableAdapterManager.UpdateOrder = DAS5.DAS5DatabaseDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.UpdateInsertDelete
        '
        'MessdatenTableAdapter
        '
        Me.MessdatenTableAdapter.ClearBeforeFill = True
        '
        'MessorteTableAdapter
        '
        Me.MessorteTableAdapter.ClearBeforeFill = True
        '
        'MessungenTableAdapter
        '
        Me.MessungenTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Anlagennummer"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn11, "DataGridViewTextBoxColumn11")
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Messortname"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn12, "DataGridViewTextBoxColumn12")
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Strasse"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn13, "DataGridViewTextBoxColumn13")
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "PLZ"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn14, "DataGridViewTextBoxColumn14")
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Ort"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn15, "DataGridViewTextBoxColumn15")
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Ansprechpartner"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn16, "DataGridViewTextBoxColumn16")
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Telefon"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn17, "DataGridViewTextBoxColumn17")
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Telefax"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn21, "DataGridViewTextBoxColumn21")
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Email"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn18, "DataGridViewTextBoxColumn18")
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Mobiltelefon"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn19, "DataGridViewTextBoxColumn19")
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Bemerkung"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn20, "DataGridViewTextBoxColumn20")
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Kessel_Hersteller"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn33, "DataGridViewTextBoxColumn33")
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Kessel_Typ"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn34, "DataGridViewTextBoxColumn34")
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Kessel_Leistung"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn35, "DataGridViewTextBoxColumn35")
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Kessel_Leistung_Einheit"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn36, "DataGridViewTextBoxColumn36")
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Kessel_Herstellungsjahr"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn37, "DataGridViewTextBoxColumn37")
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Brenner_Hersteller"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn38, "DataGridViewTextBoxColumn38")
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "Brenner_Typ"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn39, "DataGridViewTextBoxColumn39")
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Brenner_Leistung"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn40, "DataGridViewTextBoxColumn40")
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Brenner_Leistung_Einheit"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn41, "DataGridViewTextBoxColumn41")
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "Brenner_Herstellungsjahr"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn42, "DataGridViewTextBoxColumn42")
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "Brenner_Seriennummer"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn43, "DataGridViewTextBoxColumn43")
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "Brenner_Artikelnummer"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn44, "DataGridViewTextBoxColumn44")
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Zählernummer"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn24, "DataGridViewTextBoxColumn24")
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Werksnummer"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn25, "DataGridViewTextBoxColumn25")
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Brennstoff"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn26, "DataGridViewTextBoxColumn26")
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Düsengröße_Öl"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn27, "DataGridViewTextBoxColumn27")
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Sprühwinkel_Öl"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn28, "DataGridViewTextBoxColumn28")
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Öldruck_Öl"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn29, "DataGridViewTextBoxColumn29")
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Leitungsart_Gas"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn30, "DataGridViewTextBoxColumn30")
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Leitungsvolumen_Gas"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn31, "DataGridViewTextBoxColumn31")
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Betriebsdruck_Gas"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn32, "DataGridViewTextBoxColumn32")
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "KUNDENID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn22, "DataGridViewTextBoxColumn22")
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ToolTipText = My.Resources.Resources.Value00
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "MESSORTID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn23, "DataGridViewTextBoxColumn23")
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.ToolTipText = My.Resources.Resources.Value00
        '
        'MainFrm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.MainTabControl)
        Me.Controls.Add(Me.MainStatusStrip)
        Me.Controls.Add(Me.MainProgramMenuStrip)
        Me.Name = "MainFrm"
        Me.ToolTip.SetToolTip(Me, My.Resources.Resources.Value00)
        Me.MainProgramMenuStrip.ResumeLayout(False)
        Me.MainProgramMenuStrip.PerformLayout()
        Me.MainStatusStrip.ResumeLayout(False)
        Me.MainStatusStrip.PerformLayout()
        Me.MainTabControl.ResumeLayout(False)
        Me.KundenTabPage.ResumeLayout(False)
        Me.KundenTabPage.PerformLayout()
        Me.KundenTabControl.ResumeLayout(False)
        Me.KundenEinzelnTabPage.ResumeLayout(False)
        Me.KundenEinzelnTabPage.PerformLayout()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAS5DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KundengesamtTabPage.ResumeLayout(False)
        CType(Me.KundenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KundenDataGridViewContextMenuStrip.ResumeLayout(False)
        CType(Me.KundenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KundenBindingNavigator.ResumeLayout(False)
        Me.KundenBindingNavigator.PerformLayout()
        Me.MessorteTabPage.ResumeLayout(False)
        Me.MessorteTabPage.PerformLayout()
        CType(Me.MessorteBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MessorteBindingNavigator.ResumeLayout(False)
        Me.MessorteBindingNavigator.PerformLayout()
        CType(Me.MessorteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MessorteTabControl.ResumeLayout(False)
        Me.MessorteEinzelnTabPage.ResumeLayout(False)
        Me.MessorteEinzelnTabControl.ResumeLayout(False)
        Me.MessorteEigentümerTabPage.ResumeLayout(False)
        Me.MessorteEigentümerTabPage.PerformLayout()
        Me.MessorteKesselTabPage.ResumeLayout(False)
        Me.MessorteKesselTabPage.PerformLayout()
        Me.MessorteBrennerTabPage.ResumeLayout(False)
        Me.MessorteBrennerTabPage.PerformLayout()
        Me.MessorteGesamtTabPage.ResumeLayout(False)
        CType(Me.MessorteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MessungenTabPage.ResumeLayout(False)
        Me.MessungenTabPage.PerformLayout()
        CType(Me.MessungenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MessungenBindingNavigator.ResumeLayout(False)
        Me.MessungenBindingNavigator.PerformLayout()
        CType(Me.MessungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MessungenTabControl.ResumeLayout(False)
        Me.MessungenGesamtTabPage.ResumeLayout(False)
        CType(Me.MessungenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MessdatenTabpage.ResumeLayout(False)
        Me.MessdatenTabpage.PerformLayout()
        Me.MessdatenTabControl.ResumeLayout(False)
        Me.MessdatenNumerischTabPage.ResumeLayout(False)
        CType(Me.MessdatenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MessdatenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MessdatenGrafischTabPage.ResumeLayout(False)
        Me.MessdatenGrafischTabPage.PerformLayout()
        CType(Me.MeasurementsChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OnlineTabpage.ResumeLayout(False)
        Me.OnlineTabpage.PerformLayout()
        CType(Me.OnlineDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OnlineChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BigdisplayTabpage.ResumeLayout(False)
        Me.BigdisplayTabpage.PerformLayout()
        Me.MessorteInstallationTabPage.ResumeLayout(False)
        Me.MessorteInstallationTabPage.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
