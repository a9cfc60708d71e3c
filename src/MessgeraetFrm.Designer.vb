<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MessgeraetFrm
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MessgeraetFrm))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MessgeraetComboBox = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PortComboBox = New System.Windows.Forms.ComboBox()
        Me.SystemsteuerungButton = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CSVIOFolderTextBox = New System.Windows.Forms.TextBox()
        Me.CSVIOFolderSelectButton = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.cmbBaudRates = New System.Windows.Forms.ComboBox()
        Me.ChkBluetooth = New System.Windows.Forms.CheckBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ChkFahrenheit = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'MessgeraetComboBox
        '
        Me.MessgeraetComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MessgeraetComboBox.FormattingEnabled = True
        Me.MessgeraetComboBox.Items.AddRange(New Object() {resources.GetString("MessgeraetComboBox.Items"), resources.GetString("MessgeraetComboBox.Items1"), resources.GetString("MessgeraetComboBox.Items2")})
        resources.ApplyResources(Me.MessgeraetComboBox, "MessgeraetComboBox")
        Me.MessgeraetComboBox.Name = "MessgeraetComboBox"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'PortComboBox
        '
        Me.PortComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PortComboBox.FormattingEnabled = True
        resources.ApplyResources(Me.PortComboBox, "PortComboBox")
        Me.PortComboBox.Name = "PortComboBox"
        '
        'SystemsteuerungButton
        '
        resources.ApplyResources(Me.SystemsteuerungButton, "SystemsteuerungButton")
        Me.SystemsteuerungButton.Name = "SystemsteuerungButton"
        Me.SystemsteuerungButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'CSVIOFolderTextBox
        '
        resources.ApplyResources(Me.CSVIOFolderTextBox, "CSVIOFolderTextBox")
        Me.CSVIOFolderTextBox.Name = "CSVIOFolderTextBox"
        Me.CSVIOFolderTextBox.ReadOnly = True
        '
        'CSVIOFolderSelectButton
        '
        resources.ApplyResources(Me.CSVIOFolderSelectButton, "CSVIOFolderSelectButton")
        Me.CSVIOFolderSelectButton.Name = "CSVIOFolderSelectButton"
        Me.CSVIOFolderSelectButton.UseVisualStyleBackColor = True
        '
        'cmbBaudRates
        '
        Me.cmbBaudRates.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBaudRates.FormattingEnabled = True
        Me.cmbBaudRates.Items.AddRange(New Object() {resources.GetString("cmbBaudRates.Items"), resources.GetString("cmbBaudRates.Items1"), resources.GetString("cmbBaudRates.Items2"), resources.GetString("cmbBaudRates.Items3"), resources.GetString("cmbBaudRates.Items4"), resources.GetString("cmbBaudRates.Items5"), resources.GetString("cmbBaudRates.Items6")})
        resources.ApplyResources(Me.cmbBaudRates, "cmbBaudRates")
        Me.cmbBaudRates.Name = "cmbBaudRates"
        '
        'ChkBluetooth
        '
        resources.ApplyResources(Me.ChkBluetooth, "ChkBluetooth")
        Me.ChkBluetooth.Checked = True
        Me.ChkBluetooth.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkBluetooth.Name = "ChkBluetooth"
        Me.ChkBluetooth.UseVisualStyleBackColor = True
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
        'ChkFahrenheit
        '
        resources.ApplyResources(Me.ChkFahrenheit, "ChkFahrenheit")
        Me.ChkFahrenheit.Name = "ChkFahrenheit"
        Me.ChkFahrenheit.UseVisualStyleBackColor = True
        '
        'MessgeraetFrm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ChkFahrenheit)
        Me.Controls.Add(Me.ChkBluetooth)
        Me.Controls.Add(Me.cmbBaudRates)
        Me.Controls.Add(Me.CSVIOFolderSelectButton)
        Me.Controls.Add(Me.CSVIOFolderTextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.SystemsteuerungButton)
        Me.Controls.Add(Me.PortComboBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.MessgeraetComboBox)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MessgeraetFrm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MessgeraetComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PortComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SystemsteuerungButton As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CSVIOFolderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CSVIOFolderSelectButton As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents cmbBaudRates As System.Windows.Forms.ComboBox
    Friend WithEvents ChkBluetooth As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ChkFahrenheit As System.Windows.Forms.CheckBox
End Class
