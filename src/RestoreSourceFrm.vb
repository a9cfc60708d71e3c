''' <summary>
''' Lists the .bak files in the backup folder named in EinstellungenDBFrm and lets the user pick
''' one. ListBox1 holds the full paths and ListBox2 shows each file's date at the same index. The
''' chosen path is left in filename when the dialog closes.
''' </summary>
Public Class RestoreSourceFrm
    Public filename As String
    Private Sub RestoreSourceFrm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub RestoreSourceFrm_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        filename = ""
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        ListBox2.Focus()

        ' Only the top folder is searched. Both lists are filled in the same pass, so their
        ' indexes stay aligned.
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(
        EinstellungenDBFrm.BackupPathTextBox.Text, FileIO.SearchOption.SearchTopLevelOnly, "*.bak")
            ListBox1.Items.Add(foundFile)
            Dim dat As Date = FileDateTime(foundFile)
            ListBox2.Items.Add(Format(dat, "dddd, d. MMMM yyyy HH:mm:ss"))
        Next

        ' Preselecting the first entry means OK picks the first listed backup by default.
        If ListBox2.Items.Count > 0 Then
            ListBox2.SelectedIndex = 0
        End If
    End Sub

    Private Sub OKButton_Click(sender As Object, e As System.EventArgs) Handles OKButton.Click
        Dim idx As Integer
        Dim idx2 As Integer
        idx = ListBox2.SelectedIndex
        ' With no selection, OK still returns DialogResult.OK but leaves filename empty, so
        ' callers must check it.
        If idx > -1 Then
            idx2 = idx
            filename = ListBox1.Items(idx2)
        Else
            filename = ""
        End If
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub AbbrechenButton_Click(sender As System.Object, e As System.EventArgs) Handles AbbrechenButton.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
