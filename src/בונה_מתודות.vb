''' <summary>
''' A form for filling six numbered method slots that live on Form2.GlobalVariables, each slot
''' holding a description, time, type, attachments, tools and a used flag. Both AddMetodaButton and
''' Button2 check the same four inputs, then route on the number picked in MetodaSelect to that
''' slot's fields. AddMetodaButton fills a slot only while its used flag is False, so an added slot
''' stays locked against later adds. Button2 writes the slot whatever its flag, so it is the only
''' way to change a slot once added. Button1 returns to Form2 and closes this form, while Button3
''' just hides it and shows סיכום.
''' </summary>
Public Class בונה_מתודות
    Private Sub MetodaSelect_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MetodaSelect.SelectedIndexChanged

    End Sub

    Private Sub AddMetodaButton_Click(sender As Object, e As EventArgs) Handles AddMetodaButton.Click
        ' The four tests are joined with Or, not OrElse, so every one is evaluated even after an
        ' earlier one fails. Attachments and tools are not checked, so they may be stored empty.
        If MetodaDescription.Text = "" Or MetodaTime.Value = 0 Or MetodaType.SelectedItem = "" Or MetodaSelect.SelectedItem = "" Then
            MessageBox.Show("לא הוכנס כלום באחד מהשדות")
        Else
            ' Each branch compares the selection with one number from 1 to 6 and writes only that
            ' slot's fields, leaving the other five slots untouched.
            If (MetodaSelect.SelectedItem = 1) Then
                ' The used flag is the add lock. Example: picking 3 while metoda3_used is False
                ' stores the inputs and sets it True, and a second add for 3 then goes to the Else
                ' branch and stores nothing.
                If Form2.GlobalVariables.metoda1_used = False Then
                    Form2.GlobalVariables.metoda1_description = MetodaDescription.Text
                    Form2.GlobalVariables.metoda1_time = MetodaTime.Value
                    Form2.GlobalVariables.metoda1_type = MetodaType.SelectedItem
                    Form2.GlobalVariables.metoda1_attachments = MetodaAttachments.Text
                    Form2.GlobalVariables.metoda1_tools = MetodaTools.Text
                    ' The flag is set only after all five values are stored, so a slot counts as
                    ' used only once it has been written.
                    Form2.GlobalVariables.metoda1_used = True
                    MessageBox.Show("!מתודה 1 הועלתה בהצלחה")
                Else
                    ' Nothing is written on this path, so a slot already filled keeps its earlier
                    ' values even though the form shows new ones.
                    MessageBox.Show("!השתמשת כבר במתודה זאת")

                End If
            ElseIf (MetodaSelect.SelectedItem = 2) Then
                If Form2.GlobalVariables.metoda2_used = False Then
                    Form2.GlobalVariables.metoda2_description = MetodaDescription.Text
                    Form2.GlobalVariables.metoda2_time = MetodaTime.Value
                    Form2.GlobalVariables.metoda2_type = MetodaType.SelectedItem
                    Form2.GlobalVariables.metoda2_attachments = MetodaAttachments.Text
                    Form2.GlobalVariables.metoda2_tools = MetodaTools.Text
                    Form2.GlobalVariables.metoda2_used = True
                    MessageBox.Show("!מתודה 2 הועלתה בהצלחה")
                Else
                    MessageBox.Show("!השתמשת כבר במתודה זאת")

                End If

            ElseIf (MetodaSelect.SelectedItem = 3) Then

                If Form2.GlobalVariables.metoda3_used = False Then
                    Form2.GlobalVariables.metoda3_description = MetodaDescription.Text
                    Form2.GlobalVariables.metoda3_time = MetodaTime.Value
                    Form2.GlobalVariables.metoda3_type = MetodaType.SelectedItem
                    Form2.GlobalVariables.metoda3_attachments = MetodaAttachments.Text
                    Form2.GlobalVariables.metoda3_tools = MetodaTools.Text
                    Form2.GlobalVariables.metoda3_used = True
                    MessageBox.Show("!מתודה 3 הועלתה בהצלחה")
                Else
                    MessageBox.Show("!השתמשת כבר במתודה זאת")

                End If

            ElseIf (MetodaSelect.SelectedItem = 4) Then
                If Form2.GlobalVariables.metoda4_used = False Then
                    Form2.GlobalVariables.metoda4_description = MetodaDescription.Text
                    Form2.GlobalVariables.metoda4_time = MetodaTime.Value
                    Form2.GlobalVariables.metoda4_type = MetodaType.SelectedItem
                    Form2.GlobalVariables.metoda4_attachments = MetodaAttachments.Text
                    Form2.GlobalVariables.metoda4_tools = MetodaTools.Text
                    Form2.GlobalVariables.metoda4_used = True
                    MessageBox.Show("!מתודה 4 הועלתה בהצלחה")
                Else
                    MessageBox.Show("!השתמשת כבר במתודה זאת")

                End If

            ElseIf (MetodaSelect.SelectedItem = 5) Then
                If Form2.GlobalVariables.metoda5_used = False Then
                    Form2.GlobalVariables.metoda5_description = MetodaDescription.Text
                    Form2.GlobalVariables.metoda5_time = MetodaTime.Value
                    Form2.GlobalVariables.metoda5_type = MetodaType.SelectedItem
                    Form2.GlobalVariables.metoda5_attachments = MetodaAttachments.Text
                    Form2.GlobalVariables.metoda5_tools = MetodaTools.Text
                    Form2.GlobalVariables.metoda5_used = True
                    MessageBox.Show("!מתודה 5 הועלתה בהצלחה")
                Else
                    MessageBox.Show("!השתמשת כבר במתודה זאת")

                End If

            ElseIf (MetodaSelect.SelectedItem = 6) Then
                ' This is the last branch, so a selection that passes validation but is not one of
                ' 1 to 6 matches no branch, stores nothing and shows no message.
                If Form2.GlobalVariables.metoda6_used = False Then
                    Form2.GlobalVariables.metoda6_description = MetodaDescription.Text
                    Form2.GlobalVariables.metoda6_time = MetodaTime.Value
                    Form2.GlobalVariables.metoda6_type = MetodaType.SelectedItem
                    Form2.GlobalVariables.metoda6_attachments = MetodaAttachments.Text
                    Form2.GlobalVariables.metoda6_tools = MetodaTools.Text
                    Form2.GlobalVariables.metoda6_used = True
                    MessageBox.Show("!מתודה 6 הועלתה בהצלחה")
                Else
                    MessageBox.Show("!השתמשת כבר במתודה זאת")

                End If
            End If
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Form2 is made visible before this form closes, so there is always a form on screen to go
        ' back to.
        Form2.Visible = True
        Me.Close()
    End Sub

    Private Sub MetodaType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MetodaType.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Overwrites the selected slot whether or not it was added before: description, time, type,
    ''' attachments and tools.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' This is the same validation as the add path, so an update needs the same four inputs
        ' filled and a nonzero time.
        If MetodaDescription.Text = "" Or MetodaTime.Value = 0 Or MetodaType.SelectedItem = "" Or MetodaSelect.SelectedItem = "" Then
            MessageBox.Show("לא הוכנס כלום באחד מהשדות")
        Else
            ' Unlike the add path there is no check of the used flag, so each of the five values
            ' is overwritten unconditionally. Example: updating slot 2 after it was added replaces
            ' all five of its values with what is on the form now.
            If (MetodaSelect.SelectedItem = 1) Then
                Form2.GlobalVariables.metoda1_description = MetodaDescription.Text
                Form2.GlobalVariables.metoda1_time = MetodaTime.Value
                Form2.GlobalVariables.metoda1_type = MetodaType.SelectedItem
                Form2.GlobalVariables.metoda1_attachments = MetodaAttachments.Text
                Form2.GlobalVariables.metoda1_tools = MetodaTools.Text
                ' The flag is set here as well, so a slot first filled through update also rejects
                ' a later add.
                Form2.GlobalVariables.metoda1_used = True
                MessageBox.Show("!מתודה 1 עודכנה בהצלחה")

            ElseIf (MetodaSelect.SelectedItem = 2) Then
                Form2.GlobalVariables.metoda2_description = MetodaDescription.Text
                Form2.GlobalVariables.metoda2_time = MetodaTime.Value
                Form2.GlobalVariables.metoda2_type = MetodaType.SelectedItem
                Form2.GlobalVariables.metoda2_attachments = MetodaAttachments.Text
                Form2.GlobalVariables.metoda2_tools = MetodaTools.Text
                Form2.GlobalVariables.metoda2_used = True
                MessageBox.Show("!מתודה 2 עודכנה בהצלחה")

            ElseIf (MetodaSelect.SelectedItem = 3) Then
                Form2.GlobalVariables.metoda3_description = MetodaDescription.Text
                Form2.GlobalVariables.metoda3_time = MetodaTime.Value
                Form2.GlobalVariables.metoda3_type = MetodaType.SelectedItem
                Form2.GlobalVariables.metoda3_attachments = MetodaAttachments.Text
                Form2.GlobalVariables.metoda3_tools = MetodaTools.Text
                Form2.GlobalVariables.metoda3_used = True
                MessageBox.Show("!מתודה 3 עודכנה בהצלחה")

            ElseIf (MetodaSelect.SelectedItem = 4) Then
                Form2.GlobalVariables.metoda4_description = MetodaDescription.Text
                Form2.GlobalVariables.metoda4_time = MetodaTime.Value
                Form2.GlobalVariables.metoda4_type = MetodaType.SelectedItem
                Form2.GlobalVariables.metoda4_attachments = MetodaAttachments.Text
                Form2.GlobalVariables.metoda4_tools = MetodaTools.Text
                Form2.GlobalVariables.metoda4_used = True
                MessageBox.Show("!מתודה 4 עודכנה בהצלחה")

            ElseIf (MetodaSelect.SelectedItem = 5) Then
                Form2.GlobalVariables.metoda5_description = MetodaDescription.Text
                Form2.GlobalVariables.metoda5_time = MetodaTime.Value
                Form2.GlobalVariables.metoda5_type = MetodaType.SelectedItem
                Form2.GlobalVariables.metoda5_attachments = MetodaAttachments.Text
                Form2.GlobalVariables.metoda5_tools = MetodaTools.Text
                Form2.GlobalVariables.metoda5_used = True
                MessageBox.Show("!מתודה 5 עודכנה בהצלחה")

            ElseIf (MetodaSelect.SelectedItem = 6) Then
                ' As on the add path, a selection outside 1 to 6 falls past every branch without
                ' writing or reporting anything.
                Form2.GlobalVariables.metoda6_description = MetodaDescription.Text
                Form2.GlobalVariables.metoda6_time = MetodaTime.Value
                Form2.GlobalVariables.metoda6_type = MetodaType.SelectedItem
                Form2.GlobalVariables.metoda6_attachments = MetodaAttachments.Text
                Form2.GlobalVariables.metoda6_tools = MetodaTools.Text
                Form2.GlobalVariables.metoda6_used = True
                MessageBox.Show("!מתודה 6 עודכנה בהצלחה")
            End If
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The form is hidden rather than closed, so its controls keep their current input if it is
        ' shown again.
        Me.Visible = False
        סיכום.Visible = True
    End Sub
End Class
