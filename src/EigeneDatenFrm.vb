''' <summary>
''' Shows, edits and stores the user's own company details and logo. On load the shared values
''' (Company, Street and the rest) are copied into the text boxes and the logo preview is drawn. On
''' closing, the text boxes are written back to those values and to My.Settings. BildAktualisieren
''' runs on load and after a file is picked. It keeps the shown bitmap in MyImage so the previous
''' one can be disposed. The default button only refills text boxes, and its values take effect when
''' the form closes.
''' </summary>
Public Class EigeneDatenFrm
    ''' <summary>
    ''' Holds the bitmap currently shown in PictureBox1; it is disposed only when a newer image
    ''' replaces it.
    ''' </summary>
    Private MyImage As Bitmap

    Private Sub EigeneDatenFrm_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' FormClosed fires after FormClosing, so the values are already saved before the form is
        ' disposed.
        Me.Dispose()
    End Sub


    Private Sub EigeneDatenFrm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' ############################################
        ' Eigene Daten anzeigen
        ' ############################################
        CompanyTextBox.Text = Company
        StreetTextBox.Text = Street
        TowntextBox.Text = Town
        PhoneTextbox.Text = Phone
        FaxTextbox.Text = Fax
        MobileTextbox.Text = Mobile
        EMailTextbox.Text = Email
        HomepageTextBox.Text = Homepage
        LogoPathTextBox.Text = LogoPath
        TechnikerTextBox.Text = Techniker

        ' Bild anzeigen
        BildAktualisieren()

        ' Tooltips
        SetTooltips()

    End Sub


    Private Sub SetTooltips()
        ' ############################################
        ' Tooltipps
        ' ############################################
        ToolTip.SetToolTip(PictureBox1, My.Resources.TTImage)
        ToolTip.SetToolTip(FileButton, My.Resources.TTChooseImage)
        ToolTip.SetToolTip(LogoPathTextBox, My.Resources.TTImagepath)
        ToolTip.SetToolTip(DefaultButton, My.Resources.TTResetInput)
    End Sub


    ''' <summary>
    ''' Every close saves, because e.Cancel is never set; there is no way to discard edits.
    ''' </summary>
    Private Sub EigeneDatenFrm_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' ############################################
        ' Eigene Daten speichern
        ' ############################################

        Company = CompanyTextBox.Text
        Street = StreetTextBox.Text
        Town = TowntextBox.Text
        Phone = PhoneTextbox.Text
        Fax = FaxTextbox.Text
        Mobile = MobileTextbox.Text
        Email = EMailTextbox.Text
        Homepage = HomepageTextBox.Text
        LogoPath = LogoPathTextBox.Text
        Techniker = TechnikerTextBox.Text

        My.Settings.MyCompany = Company
        My.Settings.MyStreet = Street
        My.Settings.MyTown = Town
        My.Settings.MyPhone = Phone
        My.Settings.MyFax = Fax
        My.Settings.MyMobile = Mobile
        My.Settings.MyEmail = Email
        My.Settings.MyHomepage = Homepage
        My.Settings.MyLogoPath = LogoPath
        My.Settings.MyTechniker = Techniker

    End Sub


    Private Sub FileButton_Click(sender As System.Object, e As System.EventArgs) Handles FileButton.Click
        ' ############################################
        ' Logopfad auslesen
        ' ############################################

        '################################################################################################################################
        'Open File Dialog
        '################################################################################################################################

        With OpenFileDialog
            ' The first entry groups all image types, and *.jp*g matches both .jpg and .jpeg;
            ' FilterIndex is one-based, so 1 selects that group.
            .Filter = "Alle Bilder|*.bmp;*.png;*.gif;*.jp*g|Bitmaps (*.bmp)|*.bmp|PNG (*.png)|*.png|JPEG (*.jp*g)|*.jp*g|GIF (*.gif)|*.gif"
            .FilterIndex = 1
            ' Clearing FileName stops a previous choice from being prefilled.
            .FileName = ""
            .Title = "Bild auswählen"
        End With

        If OpenFileDialog.ShowDialog() = DialogResult.OK Then

            LogoPathTextBox.Text = OpenFileDialog.FileName
            BildAktualisieren()

        End If


    End Sub

    Private Sub BildAktualisieren()
        ' ############################################
        ' Neues BIld anzeigen, falls vorhanden
        ' ############################################
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage

        ' A path that names no existing file leaves the previous image displayed.
        If IO.File.Exists(LogoPathTextBox.Text) = True Then
            Dim NewImage As Bitmap
            Try
                ' The Bitmap constructor throws ArgumentException for a file that is not a valid
                ' image, and the old image then stays; the bitmap keeps its file open until
                ' disposed.
                NewImage = New Bitmap(LogoPathTextBox.Text)
            Catch ex As ArgumentException
                Exit Sub
            End Try
            ' The new image is assigned before the old one is disposed, so the PictureBox never
            ' holds a disposed bitmap.
            PictureBox1.Image = NewImage
            If MyImage Is Nothing = False Then
                MyImage.Dispose()
            End If
            MyImage = NewImage
            ' The path reaches My.Settings only once it has loaded as an image, ahead of the
            ' closing handler.
            My.Settings.MyLogoPath = LogoPathTextBox.Text
        End If

    End Sub

    Private Sub DefaultButton_Click(sender As System.Object, e As System.EventArgs) Handles DefaultButton.Click
        ' ############################################
        ' Standardwerte wieder herstellen
        ' ############################################

        CompanyTextBox.Text = "Muster Sensorik GmbH"
        StreetTextBox.Text = "Musterweg 1"
        TowntextBox.Text = "12345 Musterstadt"
        PhoneTextbox.Text = "01234 - 5678"
        FaxTextbox.Text = "01234 - 5679"
        MobileTextbox.Text = "0800  - 0000000"
        EMailTextbox.Text = "info@muster-sensorik.example"
        HomepageTextBox.Text = "www.muster-sensorik.example"
        TechnikerTextBox.Text = "Max Mustermann"

    End Sub
End Class
