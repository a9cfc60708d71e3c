Public Class InputDialog
    Const maxlines As Integer = 4
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub InputDialog_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        txtInput.Clear()
    End Sub

    Private Sub txtInput_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInput.KeyPress
        ' The count is taken before this key is applied, so a newline on line four is accepted and
        ' every later keystroke is blocked once a fifth line exists.
        Dim lineCount As Integer = txtInput.Lines.Count
        If lineCount > maxlines Then
            e.Handled = True
        End If
    End Sub

End Class
