''' <summary>
''' Shows a form whose button, once clicked, sets a public flag that other code can poll and then
''' disables itself.
''' </summary>
Public Class FortschrittFrm
    Public ButtonClicked As Boolean = False

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button.Click
        ButtonClicked = True
        Button.Enabled = False
    End Sub

    Private Sub FortschrittFrm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The form is disposed when it closes, so each showing needs a new instance.
        Me.Dispose()
    End Sub
End Class
