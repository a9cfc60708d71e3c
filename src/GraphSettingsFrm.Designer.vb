<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GraphSettingsFrm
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GraphSettingsFrm))
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.PrintReportView = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DAS5DatabaseDataSet = New DAS5.DAS5DatabaseDataSet()
        Me.MessdatenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MessdatenTableAdapter = New DAS5.DAS5DatabaseDataSetTableAdapters.MessdatenTableAdapter()
        CType(Me.DAS5DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MessdatenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(18, 23)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(154, 23)
        Me.SaveButton.TabIndex = 0
        Me.SaveButton.Text = "Speichern..."
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'PrintReportView
        '
        Me.PrintReportView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "Gasmessung"
        ReportDataSource1.Value = Me.MessdatenBindingSource
        Me.PrintReportView.LocalReport.DataSources.Add(ReportDataSource1)
        Me.PrintReportView.LocalReport.ReportEmbeddedResource = "DAS5.Report1.rdlc"
        Me.PrintReportView.Location = New System.Drawing.Point(18, 52)
        Me.PrintReportView.Name = "PrintReportView"
        Me.PrintReportView.Size = New System.Drawing.Size(718, 515)
        Me.PrintReportView.TabIndex = 1
        '
        'DAS5DatabaseDataSet
        '
        Me.DAS5DatabaseDataSet.DataSetName = "DAS5DatabaseDataSet"
        Me.DAS5DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MessdatenBindingSource
        '
        Me.MessdatenBindingSource.DataMember = "Messdaten"
        Me.MessdatenBindingSource.DataSource = Me.DAS5DatabaseDataSet
        '
        'MessdatenTableAdapter
        '
        Me.MessdatenTableAdapter.ClearBeforeFill = True
        '
        'GraphSettingsFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(748, 579)
        Me.Controls.Add(Me.PrintReportView)
        Me.Controls.Add(Me.SaveButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GraphSettingsFrm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Diagramm"
        CType(Me.DAS5DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MessdatenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PrintReportView As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents MessdatenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DAS5DatabaseDataSet As DAS5.DAS5DatabaseDataSet
    Friend WithEvents MessdatenTableAdapter As DAS5.DAS5DatabaseDataSetTableAdapters.MessdatenTableAdapter
End Class
