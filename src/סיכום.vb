' Shows a read-only summary built from values held in Form2.GlobalVariables, reached through
' Form2's default instance. On load it fills ArriveTime from ZmanHagaha, and picking an entry in
' MetodaSelect copies one of six stored field sets into the detail controls. Button1 hands control
' back to Form2 by showing it and closing this form.
Imports Microsoft.Office.Interop.Word
Public Class סיכום

    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)

    End Sub

    ''' <summary>
    ''' Form2 is made visible before this form closes, so the user always lands back on it.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form2.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' The selected item is compared with the numbers 1 to 6, and each branch copies the five
    ''' matching metodaN fields into the five Metoda controls. For example, choosing 3 copies
    ''' metoda3_description, metoda3_time, metoda3_type, metoda3_attachments and metoda3_tools. Any
    ''' other selection matches no branch, so the controls keep the values shown before.
    ''' </summary>
    Private Sub MetodaSelect_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MetodaSelect.SelectedIndexChanged

        If MetodaSelect.SelectedItem = 1 Then
            MetodaDescription.Text = Form2.GlobalVariables.metoda1_description
            ' Setting MetodaTime.Value raises its ValueChanged event, and that handler does
            ' nothing.
            MetodaTime.Value = Form2.GlobalVariables.metoda1_time
            MetodaType.Text = Form2.GlobalVariables.metoda1_type
            MetodaAttachments.Text = Form2.GlobalVariables.metoda1_attachments
            MetodaTools.Text = Form2.GlobalVariables.metoda1_tools
        ElseIf MetodaSelect.SelectedItem = 2 Then
            MetodaDescription.Text = Form2.GlobalVariables.metoda2_description
            MetodaTime.Value = Form2.GlobalVariables.metoda2_time
            MetodaType.Text = Form2.GlobalVariables.metoda2_type
            MetodaAttachments.Text = Form2.GlobalVariables.metoda2_attachments
            MetodaTools.Text = Form2.GlobalVariables.metoda2_tools
        ElseIf MetodaSelect.SelectedItem = 3 Then
            MetodaDescription.Text = Form2.GlobalVariables.metoda3_description
            MetodaTime.Value = Form2.GlobalVariables.metoda3_time
            MetodaType.Text = Form2.GlobalVariables.metoda3_type
            MetodaAttachments.Text = Form2.GlobalVariables.metoda3_attachments
            MetodaTools.Text = Form2.GlobalVariables.metoda3_tools
        ElseIf MetodaSelect.SelectedItem = 4 Then
            MetodaDescription.Text = Form2.GlobalVariables.metoda4_description
            MetodaTime.Value = Form2.GlobalVariables.metoda4_time
            MetodaType.Text = Form2.GlobalVariables.metoda4_type
            MetodaAttachments.Text = Form2.GlobalVariables.metoda4_attachments
            MetodaTools.Text = Form2.GlobalVariables.metoda4_tools
        ElseIf MetodaSelect.SelectedItem = 5 Then
            MetodaDescription.Text = Form2.GlobalVariables.metoda5_description
            MetodaTime.Value = Form2.GlobalVariables.metoda5_time
            MetodaType.Text = Form2.GlobalVariables.metoda5_type
            MetodaAttachments.Text = Form2.GlobalVariables.metoda5_attachments
            MetodaTools.Text = Form2.GlobalVariables.metoda5_tools
        ElseIf MetodaSelect.SelectedItem = 6 Then
            MetodaDescription.Text = Form2.GlobalVariables.metoda6_description
            MetodaTime.Value = Form2.GlobalVariables.metoda6_time
            MetodaType.Text = Form2.GlobalVariables.metoda6_type
            MetodaAttachments.Text = Form2.GlobalVariables.metoda6_attachments
            MetodaTools.Text = Form2.GlobalVariables.metoda6_tools
        End If
    End Sub

    Private Sub MetodaTime_ValueChanged(sender As Object, e As EventArgs) Handles MetodaTime.ValueChanged

    End Sub

    ''' <summary>
    ''' ZmanHagaha is read only once, when the form loads. A later change to it does not show up
    ''' while this form stays open.
    ''' </summary>
    Private Sub סיכום_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ArriveTime.Text = Form2.GlobalVariables.ZmanHagaha
    End Sub

    Private Sub ArriveTime_Click(sender As Object, e As EventArgs) Handles ArriveTime.Click

    End Sub
End Class
