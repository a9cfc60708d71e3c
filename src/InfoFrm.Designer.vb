<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InfoFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InfoFrm))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.BSTabPage = New System.Windows.Forms.TabPage()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.DBTabPage = New System.Windows.Forms.TabPage()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.DataDirButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.EMailButton = New System.Windows.Forms.Button()
        Me.PrnButton = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.TabControl1.SuspendLayout()
        Me.BSTabPage.SuspendLayout()
        Me.DBTabPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.BSTabPage)
        Me.TabControl1.Controls.Add(Me.DBTabPage)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'BSTabPage
        '
        resources.ApplyResources(Me.BSTabPage, "BSTabPage")
        Me.BSTabPage.Controls.Add(Me.ListBox1)
        Me.BSTabPage.Name = "BSTabPage"
        Me.BSTabPage.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        resources.ApplyResources(Me.ListBox1, "ListBox1")
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Name = "ListBox1"
        '
        'DBTabPage
        '
        resources.ApplyResources(Me.DBTabPage, "DBTabPage")
        Me.DBTabPage.Controls.Add(Me.ListBox2)
        Me.DBTabPage.Name = "DBTabPage"
        Me.DBTabPage.UseVisualStyleBackColor = True
        '
        'ListBox2
        '
        resources.ApplyResources(Me.ListBox2, "ListBox2")
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Name = "ListBox2"
        '
        'DataDirButton
        '
        resources.ApplyResources(Me.DataDirButton, "DataDirButton")
        Me.DataDirButton.Name = "DataDirButton"
        Me.DataDirButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        resources.ApplyResources(Me.SaveButton, "SaveButton")
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'SaveFileDialog
        '
        resources.ApplyResources(Me.SaveFileDialog, "SaveFileDialog")
        '
        'EMailButton
        '
        resources.ApplyResources(Me.EMailButton, "EMailButton")
        Me.EMailButton.Name = "EMailButton"
        Me.EMailButton.UseVisualStyleBackColor = True
        '
        'PrnButton
        '
        resources.ApplyResources(Me.PrnButton, "PrnButton")
        Me.PrnButton.Name = "PrnButton"
        Me.PrnButton.UseVisualStyleBackColor = True
        '
        'InfoFrm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PrnButton)
        Me.Controls.Add(Me.EMailButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.DataDirButton)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InfoFrm"
        Me.TabControl1.ResumeLayout(False)
        Me.BSTabPage.ResumeLayout(False)
        Me.DBTabPage.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents BSTabPage As System.Windows.Forms.TabPage
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents DBTabPage As System.Windows.Forms.TabPage
    Friend WithEvents DataDirButton As Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents EMailButton As System.Windows.Forms.Button
    Friend WithEvents PrnButton As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ListBox2 As ListBox
End Class
