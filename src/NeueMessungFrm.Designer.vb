Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NeueMessungFrm
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Dim TypMessungLabel As System.Windows.Forms.Label
        Dim BemerkungLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NeueMessungFrm))
        Me.TypComboBox = New System.Windows.Forms.ComboBox()
        Me.CSVFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.OnlineOfflineTabControl = New System.Windows.Forms.TabControl()
        Me.OnlineTabPage = New System.Windows.Forms.TabPage()
        Me.VerlaufOnlineStopButton = New System.Windows.Forms.Button()
        Me.VerlaufOnlineStartButton = New System.Windows.Forms.Button()
        Me.PunktOnlineDataEndButton = New System.Windows.Forms.Button()
        Me.PunktOnlineDataAddButton = New System.Windows.Forms.Button()
        Me.DemodatenTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DAS5DatabaseDataSet = New DAS5.DAS5DatabaseDataSet()
        Me.MessungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MessungenTableAdapter = New DAS5.DAS5DatabaseDataSetTableAdapters.MessungenTableAdapter()
        Me.TableAdapterManager = New DAS5.DAS5DatabaseDataSetTableAdapters.TableAdapterManager()
        Me.BemerkungTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.IntervallMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        TypMessungLabel = New System.Windows.Forms.Label()
        BemerkungLabel = New System.Windows.Forms.Label()
        Me.OnlineOfflineTabControl.SuspendLayout()
        Me.OnlineTabPage.SuspendLayout()
        CType(Me.DAS5DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MessungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TypMessungLabel
        '
        resources.ApplyResources(TypMessungLabel, "TypMessungLabel")
        TypMessungLabel.Name = "TypMessungLabel"
        '
        'BemerkungLabel
        '
        resources.ApplyResources(BemerkungLabel, "BemerkungLabel")
        BemerkungLabel.Name = "BemerkungLabel"
        '
        'TypComboBox
        '
        Me.TypComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypComboBox.FormattingEnabled = True
        Me.TypComboBox.Items.AddRange(New Object() {resources.GetString("TypComboBox.Items"), resources.GetString("TypComboBox.Items1")})
        resources.ApplyResources(Me.TypComboBox, "TypComboBox")
        Me.TypComboBox.Name = "TypComboBox"
        '
        'OnlineOfflineTabControl
        '
        Me.OnlineOfflineTabControl.Controls.Add(Me.OnlineTabPage)
        resources.ApplyResources(Me.OnlineOfflineTabControl, "OnlineOfflineTabControl")
        Me.OnlineOfflineTabControl.Name = "OnlineOfflineTabControl"
        Me.OnlineOfflineTabControl.SelectedIndex = 0
        '
        'OnlineTabPage
        '
        Me.OnlineTabPage.Controls.Add(Me.VerlaufOnlineStopButton)
        Me.OnlineTabPage.Controls.Add(Me.VerlaufOnlineStartButton)
        Me.OnlineTabPage.Controls.Add(Me.PunktOnlineDataEndButton)
        Me.OnlineTabPage.Controls.Add(Me.PunktOnlineDataAddButton)
        resources.ApplyResources(Me.OnlineTabPage, "OnlineTabPage")
        Me.OnlineTabPage.Name = "OnlineTabPage"
        Me.OnlineTabPage.UseVisualStyleBackColor = True
        '
        'VerlaufOnlineStopButton
        '
        resources.ApplyResources(Me.VerlaufOnlineStopButton, "VerlaufOnlineStopButton")
        Me.VerlaufOnlineStopButton.Name = "VerlaufOnlineStopButton"
        Me.VerlaufOnlineStopButton.UseVisualStyleBackColor = True
        '
        'VerlaufOnlineStartButton
        '
        resources.ApplyResources(Me.VerlaufOnlineStartButton, "VerlaufOnlineStartButton")
        Me.VerlaufOnlineStartButton.Name = "VerlaufOnlineStartButton"
        Me.VerlaufOnlineStartButton.UseVisualStyleBackColor = True
        '
        'PunktOnlineDataEndButton
        '
        resources.ApplyResources(Me.PunktOnlineDataEndButton, "PunktOnlineDataEndButton")
        Me.PunktOnlineDataEndButton.Name = "PunktOnlineDataEndButton"
        Me.PunktOnlineDataEndButton.UseVisualStyleBackColor = True
        '
        'PunktOnlineDataAddButton
        '
        resources.ApplyResources(Me.PunktOnlineDataAddButton, "PunktOnlineDataAddButton")
        Me.PunktOnlineDataAddButton.Name = "PunktOnlineDataAddButton"
        Me.PunktOnlineDataAddButton.UseVisualStyleBackColor = True
        '
        'DemodatenTimer
        '
        Me.DemodatenTimer.Interval = 1000
        '
        'DAS5DatabaseDataSet
        '
        Me.DAS5DatabaseDataSet.DataSetName = "DAS5DatabaseDataSet"
        Me.DAS5DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MessungenBindingSource
        '
        Me.MessungenBindingSource.DataMember = "Messungen"
        Me.MessungenBindingSource.DataSource = Me.DAS5DatabaseDataSet
        '
        'MessungenTableAdapter
        '
        Me.MessungenTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.KundenTableAdapter = Nothing
        Me.TableAdapterManager.MessdatenTableAdapter = Nothing
        Me.TableAdapterManager.MessorteTableAdapter = Nothing
        Me.TableAdapterManager.MessungenTableAdapter = Me.MessungenTableAdapter
        Me.TableAdapterManager.UpdateOrder = DAS5.DAS5DatabaseDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'BemerkungTextBox
        '
        Me.BemerkungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessungenBindingSource, "Bemerkung", True))
        resources.ApplyResources(Me.BemerkungTextBox, "BemerkungTextBox")
        Me.BemerkungTextBox.Name = "BemerkungTextBox"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'IntervallMaskedTextBox
        '
        resources.ApplyResources(Me.IntervallMaskedTextBox, "IntervallMaskedTextBox")
        Me.IntervallMaskedTextBox.Name = "IntervallMaskedTextBox"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'OkButton
        '
        resources.ApplyResources(Me.OkButton, "OkButton")
        Me.OkButton.Name = "OkButton"
        Me.OkButton.UseVisualStyleBackColor = True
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
        'NeueMessungFrm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.IntervallMaskedTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(BemerkungLabel)
        Me.Controls.Add(Me.BemerkungTextBox)
        Me.Controls.Add(Me.OnlineOfflineTabControl)
        Me.Controls.Add(Me.TypComboBox)
        Me.Controls.Add(TypMessungLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NeueMessungFrm"
        Me.OnlineOfflineTabControl.ResumeLayout(False)
        Me.OnlineTabPage.ResumeLayout(False)
        CType(Me.DAS5DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MessungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TypComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CSVFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OnlineOfflineTabControl As System.Windows.Forms.TabControl
    Friend WithEvents OnlineTabPage As System.Windows.Forms.TabPage
    Friend WithEvents PunktOnlineDataAddButton As System.Windows.Forms.Button
    Friend WithEvents PunktOnlineDataEndButton As System.Windows.Forms.Button
    Friend WithEvents VerlaufOnlineStopButton As System.Windows.Forms.Button
    Friend WithEvents VerlaufOnlineStartButton As System.Windows.Forms.Button
    Friend WithEvents DemodatenTimer As System.Windows.Forms.Timer
    Friend WithEvents DAS5DatabaseDataSet As DAS5.DAS5DatabaseDataSet
    Friend WithEvents MessungenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MessungenTableAdapter As DAS5.DAS5DatabaseDataSetTableAdapters.MessungenTableAdapter
    Friend WithEvents TableAdapterManager As DAS5.DAS5DatabaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BemerkungTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents IntervallMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
