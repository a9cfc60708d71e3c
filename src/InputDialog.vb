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
        ' The count is taken before this key is applied, so a newline is refused once maxlines
        ' lines exist; other keys stay allowed so the text can still be edited.
        Dim lineCount As Integer = txtInput.Lines.Count
        If (e.KeyChar = ControlChars.Cr OrElse e.KeyChar = ControlChars.Lf) AndAlso lineCount >= maxlines Then
            e.Handled = True
        End If
    End Sub

End Class
