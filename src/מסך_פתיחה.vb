''' <summary>
''' Switches from this window to the default instance of Form2, either directly or after the user
''' picks a file whose path is first passed to Form2.GlobalVariables.OpenFrom. Cancelling that
''' dialog keeps this window shown.
''' </summary>
Public Class מסך_פתיחה

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form2.Visible = True
        Me.Visible = False
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim dialog As New OpenFileDialog
        If dialog.ShowDialog = DialogResult.OK Then
            Form2.GlobalVariables.OpenFrom(dialog.FileName)
            Form2.Visible = True
            Me.Visible = False
        End If
    End Sub
End Class
