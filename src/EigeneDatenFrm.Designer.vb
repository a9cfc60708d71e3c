<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EigeneDatenFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EigeneDatenFrm))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CompanyTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.StreetTextBox = New System.Windows.Forms.TextBox()
        Me.TowntextBox = New System.Windows.Forms.TextBox()
        Me.PhoneTextbox = New System.Windows.Forms.TextBox()
        Me.FaxTextbox = New System.Windows.Forms.TextBox()
        Me.MobileTextbox = New System.Windows.Forms.TextBox()
        Me.EMailTextbox = New System.Windows.Forms.TextBox()
        Me.HomepageTextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.FileButton = New System.Windows.Forms.Button()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.LogoPathTextBox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TechnikerTextBox = New System.Windows.Forms.TextBox()
        Me.DefaultButton = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'CompanyTextBox
        '
        resources.ApplyResources(Me.CompanyTextBox, "CompanyTextBox")
        Me.CompanyTextBox.Name = "CompanyTextBox"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'StreetTextBox
        '
        resources.ApplyResources(Me.StreetTextBox, "StreetTextBox")
        Me.StreetTextBox.Name = "StreetTextBox"
        '
        'TowntextBox
        '
        resources.ApplyResources(Me.TowntextBox, "TowntextBox")
        Me.TowntextBox.Name = "TowntextBox"
        '
        'PhoneTextbox
        '
        resources.ApplyResources(Me.PhoneTextbox, "PhoneTextbox")
        Me.PhoneTextbox.Name = "PhoneTextbox"
        '
        'FaxTextbox
        '
        resources.ApplyResources(Me.FaxTextbox, "FaxTextbox")
        Me.FaxTextbox.Name = "FaxTextbox"
        '
        'MobileTextbox
        '
        resources.ApplyResources(Me.MobileTextbox, "MobileTextbox")
        Me.MobileTextbox.Name = "MobileTextbox"
        '
        'EMailTextbox
        '
        resources.ApplyResources(Me.EMailTextbox, "EMailTextbox")
        Me.EMailTextbox.Name = "EMailTextbox"
        '
        'HomepageTextBox
        '
        resources.ApplyResources(Me.HomepageTextBox, "HomepageTextBox")
        Me.HomepageTextBox.Name = "HomepageTextBox"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'FileButton
        '
        resources.ApplyResources(Me.FileButton, "FileButton")
        Me.FileButton.Name = "FileButton"
        Me.FileButton.UseVisualStyleBackColor = True
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog1"
        resources.ApplyResources(Me.OpenFileDialog, "OpenFileDialog")
        '
        'LogoPathTextBox
        '
        resources.ApplyResources(Me.LogoPathTextBox, "LogoPathTextBox")
        Me.LogoPathTextBox.Name = "LogoPathTextBox"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'TechnikerTextBox
        '
        resources.ApplyResources(Me.TechnikerTextBox, "TechnikerTextBox")
        Me.TechnikerTextBox.Name = "TechnikerTextBox"
        '
        'DefaultButton
        '
        resources.ApplyResources(Me.DefaultButton, "DefaultButton")
        Me.DefaultButton.Name = "DefaultButton"
        Me.DefaultButton.UseVisualStyleBackColor = True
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
        'EigeneDatenFrm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.DefaultButton)
        Me.Controls.Add(Me.TechnikerTextBox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.LogoPathTextBox)
        Me.Controls.Add(Me.FileButton)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.HomepageTextBox)
        Me.Controls.Add(Me.EMailTextbox)
        Me.Controls.Add(Me.MobileTextbox)
        Me.Controls.Add(Me.FaxTextbox)
        Me.Controls.Add(Me.PhoneTextbox)
        Me.Controls.Add(Me.TowntextBox)
        Me.Controls.Add(Me.StreetTextBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CompanyTextBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EigeneDatenFrm"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CompanyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents StreetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TowntextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextbox As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextbox As System.Windows.Forms.TextBox
    Friend WithEvents MobileTextbox As System.Windows.Forms.TextBox
    Friend WithEvents EMailTextbox As System.Windows.Forms.TextBox
    Friend WithEvents HomepageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents FileButton As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents LogoPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TechnikerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DefaultButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
