' The forms share the program's default instances and Form2.GlobalVariables, so tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own forms: its default instances, as its code reaches them.
''' </summary>
Module Program
    ReadOnly Property Forms As בונה_פעולות.My.MyProject.MyForms
        Get
            Return בונה_פעולות.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Starts from no open screen and an empty activity.
    ''' </summary>
    Sub Fresh()
        Forms.מסך_פתיחה = Nothing
        Forms.Form2 = Nothing
        Forms.בונה_מתודות = Nothing
        Forms.סיכום = Nothing
        Forms.מתודות = Nothing
        Forms.זמן_משחק = Nothing
        For Each field In GetType(Form2.GlobalVariables).GetFields()
            field.SetValue(Nothing, If(field.FieldType.IsValueType, Activator.CreateInstance(field.FieldType), Nothing))
        Next
    End Sub

    ''' <summary>
    ''' Clicks the button and closes the message box that the click opens; returns its text.
    ''' </summary>
    Function Click(button As Button) As String
        Dim message As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If form.GetType().Name = "MessageBoxForm" Then
                        message = form.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form)
                        form.Close()
                    End If
                Next
            End Sub
        timer.Start()
        button.PerformClick()
        timer.Dispose()
        Return message
    End Function
End Module
