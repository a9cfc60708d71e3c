' Saves the main form's measurements chart as an image file and shows a report over the Messdaten
' table. Loading fills the table before refreshing the report.
Imports System.Drawing.Imaging
Public Class GraphSettingsFrm
    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        ' The order of these five entries must match the 1-based FilterIndex checks below.
        SaveFileDialog.Filter = "BMP|*.bmp|GIF|*.gif|JPEG|*.jpeg|WMF|*.wmf|EMF|*.emf"
        If SaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The image format follows the chosen filter, not the typed file extension; Bmp is the
            ' fallback.
            Dim enumImgFormat As ImageFormat = ImageFormat.Bmp
            If SaveFileDialog.FilterIndex = 1 Then enumImgFormat = ImageFormat.Bmp
            If SaveFileDialog.FilterIndex = 2 Then enumImgFormat = ImageFormat.Gif
            If SaveFileDialog.FilterIndex = 3 Then enumImgFormat = ImageFormat.Jpeg
            If SaveFileDialog.FilterIndex = 4 Then enumImgFormat = ImageFormat.Wmf
            If SaveFileDialog.FilterIndex = 5 Then enumImgFormat = ImageFormat.Emf
            MainFrm.MeasurementsChart.SaveImage(SaveFileDialog.FileName, enumImgFormat)
        End If
    End Sub

    Private Sub GraphSettingsFrm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub GraphSettingsFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MessdatenTableAdapter.Fill(Me.DAS5DatabaseDataSet.Messdaten)
        Me.PrintReportView.RefreshReport()
    End Sub
End Class
