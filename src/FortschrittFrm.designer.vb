<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FortschrittFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FortschrittFrm))
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Label = New System.Windows.Forms.Label()
        Me.Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(36, 42)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(391, 22)
        Me.ProgressBar.TabIndex = 0
        '
        'Label
        '
        Me.Label.Location = New System.Drawing.Point(71, 15)
        Me.Label.Name = "Label"
        Me.Label.Size = New System.Drawing.Size(313, 24)
        Me.Label.TabIndex = 1
        Me.Label.Text = "Label"
        Me.Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button
        '
        Me.Button.Location = New System.Drawing.Point(195, 70)
        Me.Button.Name = "Button"
        Me.Button.Size = New System.Drawing.Size(75, 23)
        Me.Button.TabIndex = 2
        Me.Button.Text = "Button"
        Me.Button.UseVisualStyleBackColor = True
        Me.Button.Visible = False
        '
        'FortschrittFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(465, 100)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button)
        Me.Controls.Add(Me.Label)
        Me.Controls.Add(Me.ProgressBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FortschrittFrm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "CSV Datenimport"
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Public WithEvents Label As System.Windows.Forms.Label
    Public WithEvents Button As System.Windows.Forms.Button
End Class
