<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EinstellungenDBFrm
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EinstellungenDBFrm))
        Me.DatabaseTabControl = New System.Windows.Forms.TabControl
        Me.DatensicherungTabPage = New System.Windows.Forms.TabPage
        Me.ImportExportTabPage = New System.Windows.Forms.TabPage
        Me.Label3 = New System.Windows.Forms.Label
        Me.ExportSeparatorComboBox = New System.Windows.Forms.ComboBox
        Me.TableComboBox = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ImportCSVButton = New System.Windows.Forms.Button
        Me.ModComboBox = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.SelGroupBox = New System.Windows.Forms.GroupBox
        Me.SelComboBox = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ExportCSVButton = New System.Windows.Forms.Button
        Me.SQLTabPage = New System.Windows.Forms.TabPage
        Me.ExportDBStruct = New System.Windows.Forms.Button
        Me.IDCheckBox = New System.Windows.Forms.CheckBox
        Me.RepairButton = New System.Windows.Forms.Button
        Me.ShrinkButton = New System.Windows.Forms.Button
        Me.CompactButton = New System.Windows.Forms.Button
        Me.DeleteMessdatenButton = New System.Windows.Forms.Button
        Me.DeleteMessungenButton = New System.Windows.Forms.Button
        Me.DeleteMessorteButton = New System.Windows.Forms.Button
        Me.DeleteKundenButton = New System.Windows.Forms.Button
        Me.SQLTextBox = New System.Windows.Forms.TextBox
        Me.MeldungTextBox = New System.Windows.Forms.TextBox
        Me.DBSQLCommandButton = New System.Windows.Forms.Button
        Me.DBDisconnectButton = New System.Windows.Forms.Button
        Me.DBConnectButton = New System.Windows.Forms.Button
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.Label6 = New System.Windows.Forms.Label
        Me.BackupComboBox = New System.Windows.Forms.ComboBox
        Me.DurchsuchenButton = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.BackupPathTextBox = New System.Windows.Forms.TextBox
        Me.RepairAndCompactButton = New System.Windows.Forms.Button
        Me.RestoreButton = New System.Windows.Forms.Button
        Me.BackupButton = New System.Windows.Forms.Button
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.DatabaseTabControl.SuspendLayout()
        Me.ImportExportTabPage.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SelGroupBox.SuspendLayout()
        Me.SQLTabPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'DatabaseTabControl
        '
        resources.ApplyResources(Me.DatabaseTabControl, "DatabaseTabControl")
        Me.DatabaseTabControl.Controls.Add(Me.DatensicherungTabPage)
        Me.DatabaseTabControl.Controls.Add(Me.ImportExportTabPage)
        Me.DatabaseTabControl.Controls.Add(Me.SQLTabPage)
        Me.DatabaseTabControl.Name = "DatabaseTabControl"
        Me.DatabaseTabControl.SelectedIndex = 0
        Me.ToolTip.SetToolTip(Me.DatabaseTabControl, resources.GetString("DatabaseTabControl.ToolTip"))
        '
        'DatensicherungTabPage
        '
        resources.ApplyResources(Me.DatensicherungTabPage, "DatensicherungTabPage")
        Me.DatensicherungTabPage.Name = "DatensicherungTabPage"
        Me.ToolTip.SetToolTip(Me.DatensicherungTabPage, resources.GetString("DatensicherungTabPage.ToolTip"))
        Me.DatensicherungTabPage.UseVisualStyleBackColor = True
        '
        'ImportExportTabPage
        '
        resources.ApplyResources(Me.ImportExportTabPage, "ImportExportTabPage")
        Me.ImportExportTabPage.Controls.Add(Me.Label3)
        Me.ImportExportTabPage.Controls.Add(Me.ExportSeparatorComboBox)
        Me.ImportExportTabPage.Controls.Add(Me.TableComboBox)
        Me.ImportExportTabPage.Controls.Add(Me.Label2)
        Me.ImportExportTabPage.Controls.Add(Me.GroupBox2)
        Me.ImportExportTabPage.Controls.Add(Me.SelGroupBox)
        Me.ImportExportTabPage.Name = "ImportExportTabPage"
        Me.ToolTip.SetToolTip(Me.ImportExportTabPage, resources.GetString("ImportExportTabPage.ToolTip"))
        Me.ImportExportTabPage.UseVisualStyleBackColor = True
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        Me.ToolTip.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        '
        'ExportSeparatorComboBox
        '
        resources.ApplyResources(Me.ExportSeparatorComboBox, "ExportSeparatorComboBox")
        Me.ExportSeparatorComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ExportSeparatorComboBox.FormattingEnabled = True
        Me.ExportSeparatorComboBox.Items.AddRange(New Object() {resources.GetString("ExportSeparatorComboBox.Items"), resources.GetString("ExportSeparatorComboBox.Items1"), resources.GetString("ExportSeparatorComboBox.Items2"), resources.GetString("ExportSeparatorComboBox.Items3")})
        Me.ExportSeparatorComboBox.Name = "ExportSeparatorComboBox"
        Me.ToolTip.SetToolTip(Me.ExportSeparatorComboBox, resources.GetString("ExportSeparatorComboBox.ToolTip"))
        '
        'TableComboBox
        '
        resources.ApplyResources(Me.TableComboBox, "TableComboBox")
        Me.TableComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TableComboBox.FormattingEnabled = True
        Me.TableComboBox.Name = "TableComboBox"
        Me.ToolTip.SetToolTip(Me.TableComboBox, resources.GetString("TableComboBox.ToolTip"))
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        Me.ToolTip.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.ImportCSVButton)
        Me.GroupBox2.Controls.Add(Me.ModComboBox)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        Me.ToolTip.SetToolTip(Me.GroupBox2, resources.GetString("GroupBox2.ToolTip"))
        '
        'ImportCSVButton
        '
        resources.ApplyResources(Me.ImportCSVButton, "ImportCSVButton")
        Me.ImportCSVButton.Name = "ImportCSVButton"
        Me.ToolTip.SetToolTip(Me.ImportCSVButton, resources.GetString("ImportCSVButton.ToolTip"))
        Me.ImportCSVButton.UseVisualStyleBackColor = True
        '
        'ModComboBox
        '
        resources.ApplyResources(Me.ModComboBox, "ModComboBox")
        Me.ModComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ModComboBox.FormattingEnabled = True
        Me.ModComboBox.Items.AddRange(New Object() {resources.GetString("ModComboBox.Items"), resources.GetString("ModComboBox.Items1")})
        Me.ModComboBox.Name = "ModComboBox"
        Me.ToolTip.SetToolTip(Me.ModComboBox, resources.GetString("ModComboBox.ToolTip"))
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        Me.ToolTip.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
        '
        'SelGroupBox
        '
        resources.ApplyResources(Me.SelGroupBox, "SelGroupBox")
        Me.SelGroupBox.Controls.Add(Me.SelComboBox)
        Me.SelGroupBox.Controls.Add(Me.Label4)
        Me.SelGroupBox.Controls.Add(Me.ExportCSVButton)
        Me.SelGroupBox.Name = "SelGroupBox"
        Me.SelGroupBox.TabStop = False
        Me.ToolTip.SetToolTip(Me.SelGroupBox, resources.GetString("SelGroupBox.ToolTip"))
        '
        'SelComboBox
        '
        resources.ApplyResources(Me.SelComboBox, "SelComboBox")
        Me.SelComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelComboBox.FormattingEnabled = True
        Me.SelComboBox.Items.AddRange(New Object() {resources.GetString("SelComboBox.Items"), resources.GetString("SelComboBox.Items1")})
        Me.SelComboBox.Name = "SelComboBox"
        Me.ToolTip.SetToolTip(Me.SelComboBox, resources.GetString("SelComboBox.ToolTip"))
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        Me.ToolTip.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        '
        'ExportCSVButton
        '
        resources.ApplyResources(Me.ExportCSVButton, "ExportCSVButton")
        Me.ExportCSVButton.Name = "ExportCSVButton"
        Me.ToolTip.SetToolTip(Me.ExportCSVButton, resources.GetString("ExportCSVButton.ToolTip"))
        Me.ExportCSVButton.UseVisualStyleBackColor = True
        '
        'SQLTabPage
        '
        resources.ApplyResources(Me.SQLTabPage, "SQLTabPage")
        Me.SQLTabPage.Controls.Add(Me.ExportDBStruct)
        Me.SQLTabPage.Controls.Add(Me.IDCheckBox)
        Me.SQLTabPage.Controls.Add(Me.RepairButton)
        Me.SQLTabPage.Controls.Add(Me.ShrinkButton)
        Me.SQLTabPage.Controls.Add(Me.CompactButton)
        Me.SQLTabPage.Controls.Add(Me.DeleteMessdatenButton)
        Me.SQLTabPage.Controls.Add(Me.DeleteMessungenButton)
        Me.SQLTabPage.Controls.Add(Me.DeleteMessorteButton)
        Me.SQLTabPage.Controls.Add(Me.DeleteKundenButton)
        Me.SQLTabPage.Controls.Add(Me.SQLTextBox)
        Me.SQLTabPage.Controls.Add(Me.MeldungTextBox)
        Me.SQLTabPage.Controls.Add(Me.DBSQLCommandButton)
        Me.SQLTabPage.Controls.Add(Me.DBDisconnectButton)
        Me.SQLTabPage.Controls.Add(Me.DBConnectButton)
        Me.SQLTabPage.Name = "SQLTabPage"
        Me.ToolTip.SetToolTip(Me.SQLTabPage, resources.GetString("SQLTabPage.ToolTip"))
        Me.SQLTabPage.UseVisualStyleBackColor = True
        '
        'ExportDBStruct
        '
        resources.ApplyResources(Me.ExportDBStruct, "ExportDBStruct")
        Me.ExportDBStruct.Name = "ExportDBStruct"
        Me.ToolTip.SetToolTip(Me.ExportDBStruct, resources.GetString("ExportDBStruct.ToolTip"))
        Me.ExportDBStruct.UseVisualStyleBackColor = True
        '
        'IDCheckBox
        '
        resources.ApplyResources(Me.IDCheckBox, "IDCheckBox")
        Me.IDCheckBox.Name = "IDCheckBox"
        Me.ToolTip.SetToolTip(Me.IDCheckBox, resources.GetString("IDCheckBox.ToolTip"))
        Me.IDCheckBox.UseVisualStyleBackColor = True
        '
        'RepairButton
        '
        resources.ApplyResources(Me.RepairButton, "RepairButton")
        Me.RepairButton.Name = "RepairButton"
        Me.ToolTip.SetToolTip(Me.RepairButton, resources.GetString("RepairButton.ToolTip"))
        Me.RepairButton.UseVisualStyleBackColor = True
        '
        'ShrinkButton
        '
        resources.ApplyResources(Me.ShrinkButton, "ShrinkButton")
        Me.ShrinkButton.Name = "ShrinkButton"
        Me.ToolTip.SetToolTip(Me.ShrinkButton, resources.GetString("ShrinkButton.ToolTip"))
        Me.ShrinkButton.UseVisualStyleBackColor = True
        '
        'CompactButton
        '
        resources.ApplyResources(Me.CompactButton, "CompactButton")
        Me.CompactButton.Name = "CompactButton"
        Me.ToolTip.SetToolTip(Me.CompactButton, resources.GetString("CompactButton.ToolTip"))
        Me.CompactButton.UseVisualStyleBackColor = True
        '
        'DeleteMessdatenButton
        '
        resources.ApplyResources(Me.DeleteMessdatenButton, "DeleteMessdatenButton")
        Me.DeleteMessdatenButton.Name = "DeleteMessdatenButton"
        Me.ToolTip.SetToolTip(Me.DeleteMessdatenButton, resources.GetString("DeleteMessdatenButton.ToolTip"))
        Me.DeleteMessdatenButton.UseVisualStyleBackColor = True
        '
        'DeleteMessungenButton
        '
        resources.ApplyResources(Me.DeleteMessungenButton, "DeleteMessungenButton")
        Me.DeleteMessungenButton.Name = "DeleteMessungenButton"
        Me.ToolTip.SetToolTip(Me.DeleteMessungenButton, resources.GetString("DeleteMessungenButton.ToolTip"))
        Me.DeleteMessungenButton.UseVisualStyleBackColor = True
        '
        'DeleteMessorteButton
        '
        resources.ApplyResources(Me.DeleteMessorteButton, "DeleteMessorteButton")
        Me.DeleteMessorteButton.Name = "DeleteMessorteButton"
        Me.ToolTip.SetToolTip(Me.DeleteMessorteButton, resources.GetString("DeleteMessorteButton.ToolTip"))
        Me.DeleteMessorteButton.UseVisualStyleBackColor = True
        '
        'DeleteKundenButton
        '
        resources.ApplyResources(Me.DeleteKundenButton, "DeleteKundenButton")
        Me.DeleteKundenButton.Name = "DeleteKundenButton"
        Me.ToolTip.SetToolTip(Me.DeleteKundenButton, resources.GetString("DeleteKundenButton.ToolTip"))
        Me.DeleteKundenButton.UseVisualStyleBackColor = True
        '
        'SQLTextBox
        '
        resources.ApplyResources(Me.SQLTextBox, "SQLTextBox")
        Me.SQLTextBox.Name = "SQLTextBox"
        Me.ToolTip.SetToolTip(Me.SQLTextBox, resources.GetString("SQLTextBox.ToolTip"))
        '
        'MeldungTextBox
        '
        resources.ApplyResources(Me.MeldungTextBox, "MeldungTextBox")
        Me.MeldungTextBox.Name = "MeldungTextBox"
        Me.ToolTip.SetToolTip(Me.MeldungTextBox, resources.GetString("MeldungTextBox.ToolTip"))
        '
        'DBSQLCommandButton
        '
        resources.ApplyResources(Me.DBSQLCommandButton, "DBSQLCommandButton")
        Me.DBSQLCommandButton.Name = "DBSQLCommandButton"
        Me.ToolTip.SetToolTip(Me.DBSQLCommandButton, resources.GetString("DBSQLCommandButton.ToolTip"))
        Me.DBSQLCommandButton.UseVisualStyleBackColor = True
        '
        'DBDisconnectButton
        '
        resources.ApplyResources(Me.DBDisconnectButton, "DBDisconnectButton")
        Me.DBDisconnectButton.Name = "DBDisconnectButton"
        Me.ToolTip.SetToolTip(Me.DBDisconnectButton, resources.GetString("DBDisconnectButton.ToolTip"))
        Me.DBDisconnectButton.UseVisualStyleBackColor = True
        '
        'DBConnectButton
        '
        resources.ApplyResources(Me.DBConnectButton, "DBConnectButton")
        Me.DBConnectButton.Name = "DBConnectButton"
        Me.ToolTip.SetToolTip(Me.DBConnectButton, resources.GetString("DBConnectButton.ToolTip"))
        Me.DBConnectButton.UseVisualStyleBackColor = True
        '
        'FolderBrowserDialog
        '
        resources.ApplyResources(Me.FolderBrowserDialog, "FolderBrowserDialog")
        Me.FolderBrowserDialog.RootFolder = System.Environment.SpecialFolder.MyComputer
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog"
        resources.ApplyResources(Me.OpenFileDialog, "OpenFileDialog")
        '
        'SaveFileDialog
        '
        resources.ApplyResources(Me.SaveFileDialog, "SaveFileDialog")
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        Me.ToolTip.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        '
        'BackupComboBox
        '
        resources.ApplyResources(Me.BackupComboBox, "BackupComboBox")
        Me.BackupComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BackupComboBox.FormattingEnabled = True
        Me.BackupComboBox.Items.AddRange(New Object() {resources.GetString("BackupComboBox.Items"), resources.GetString("BackupComboBox.Items1"), resources.GetString("BackupComboBox.Items2"), resources.GetString("BackupComboBox.Items3")})
        Me.BackupComboBox.Name = "BackupComboBox"
        Me.ToolTip.SetToolTip(Me.BackupComboBox, resources.GetString("BackupComboBox.ToolTip"))
        '
        'DurchsuchenButton
        '
        resources.ApplyResources(Me.DurchsuchenButton, "DurchsuchenButton")
        Me.DurchsuchenButton.Name = "DurchsuchenButton"
        Me.ToolTip.SetToolTip(Me.DurchsuchenButton, resources.GetString("DurchsuchenButton.ToolTip"))
        Me.DurchsuchenButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.ToolTip.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        'BackupPathTextBox
        '
        resources.ApplyResources(Me.BackupPathTextBox, "BackupPathTextBox")
        Me.BackupPathTextBox.Name = "BackupPathTextBox"
        Me.ToolTip.SetToolTip(Me.BackupPathTextBox, resources.GetString("BackupPathTextBox.ToolTip"))
        '
        'RepairAndCompactButton
        '
        resources.ApplyResources(Me.RepairAndCompactButton, "RepairAndCompactButton")
        Me.RepairAndCompactButton.Name = "RepairAndCompactButton"
        Me.ToolTip.SetToolTip(Me.RepairAndCompactButton, resources.GetString("RepairAndCompactButton.ToolTip"))
        Me.RepairAndCompactButton.UseVisualStyleBackColor = True
        '
        'RestoreButton
        '
        resources.ApplyResources(Me.RestoreButton, "RestoreButton")
        Me.RestoreButton.Name = "RestoreButton"
        Me.ToolTip.SetToolTip(Me.RestoreButton, resources.GetString("RestoreButton.ToolTip"))
        Me.RestoreButton.UseVisualStyleBackColor = True
        '
        'BackupButton
        '
        resources.ApplyResources(Me.BackupButton, "BackupButton")
        Me.BackupButton.Name = "BackupButton"
        Me.ToolTip.SetToolTip(Me.BackupButton, resources.GetString("BackupButton.ToolTip"))
        Me.BackupButton.UseVisualStyleBackColor = True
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
        'EinstellungenDBFrm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.BackupComboBox)
        Me.Controls.Add(Me.DurchsuchenButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BackupPathTextBox)
        Me.Controls.Add(Me.RepairAndCompactButton)
        Me.Controls.Add(Me.RestoreButton)
        Me.Controls.Add(Me.BackupButton)
        Me.Controls.Add(Me.DatabaseTabControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EinstellungenDBFrm"
        Me.ToolTip.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.DatabaseTabControl.ResumeLayout(False)
        Me.ImportExportTabPage.ResumeLayout(False)
        Me.ImportExportTabPage.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.SelGroupBox.ResumeLayout(False)
        Me.SelGroupBox.PerformLayout()
        Me.SQLTabPage.ResumeLayout(False)
        Me.SQLTabPage.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DatabaseTabControl As System.Windows.Forms.TabControl
    Friend WithEvents DatensicherungTabPage As System.Windows.Forms.TabPage
    Friend WithEvents SQLTabPage As System.Windows.Forms.TabPage
    Friend WithEvents MeldungTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DBSQLCommandButton As System.Windows.Forms.Button
    Friend WithEvents DBDisconnectButton As System.Windows.Forms.Button
    Friend WithEvents DBConnectButton As System.Windows.Forms.Button
    Friend WithEvents SQLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DeleteKundenButton As System.Windows.Forms.Button
    Friend WithEvents DeleteMessorteButton As System.Windows.Forms.Button
    Friend WithEvents DeleteMessdatenButton As System.Windows.Forms.Button
    Friend WithEvents DeleteMessungenButton As System.Windows.Forms.Button
    Friend WithEvents CompactButton As System.Windows.Forms.Button
    Friend WithEvents ShrinkButton As System.Windows.Forms.Button
    Friend WithEvents RepairButton As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ImportExportTabPage As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SelGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ExportCSVButton As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ExportSeparatorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TableComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ImportCSVButton As System.Windows.Forms.Button
    Friend WithEvents ModComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SelComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents IDCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ExportDBStruct As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BackupComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DurchsuchenButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BackupPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RepairAndCompactButton As System.Windows.Forms.Button
    Friend WithEvents RestoreButton As System.Windows.Forms.Button
    Friend WithEvents BackupButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
