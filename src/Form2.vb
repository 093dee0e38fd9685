''' <summary>
''' Main menu. Every other screen returns here, and the activity itself lives in GlobalVariables.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' The activity: the arrival time and the six method slots. The fields are Shared, so they
    ''' outlive the forms that write and read them.
    ''' </summary>
    Public Class GlobalVariables
        Public Shared ZmanHagaha As String

        Public Shared metoda1_description As String
        Public Shared metoda1_time As Decimal
        Public Shared metoda1_type As String
        Public Shared metoda1_attachments As String
        Public Shared metoda1_tools As String
        Public Shared metoda1_used As Boolean

        Public Shared metoda2_description As String
        Public Shared metoda2_time As Decimal
        Public Shared metoda2_type As String
        Public Shared metoda2_attachments As String
        Public Shared metoda2_tools As String
        Public Shared metoda2_used As Boolean

        Public Shared metoda3_description As String
        Public Shared metoda3_time As Decimal
        Public Shared metoda3_type As String
        Public Shared metoda3_attachments As String
        Public Shared metoda3_tools As String
        Public Shared metoda3_used As Boolean

        Public Shared metoda4_description As String
        Public Shared metoda4_time As Decimal
        Public Shared metoda4_type As String
        Public Shared metoda4_attachments As String
        Public Shared metoda4_tools As String
        Public Shared metoda4_used As Boolean

        Public Shared metoda5_description As String
        Public Shared metoda5_time As Decimal
        Public Shared metoda5_type As String
        Public Shared metoda5_attachments As String
        Public Shared metoda5_tools As String
        Public Shared metoda5_used As Boolean

        Public Shared metoda6_description As String
        Public Shared metoda6_time As Decimal
        Public Shared metoda6_type As String
        Public Shared metoda6_attachments As String
        Public Shared metoda6_tools As String
        Public Shared metoda6_used As Boolean

        ''' <summary>
        ''' Writes the activity to an XML file, one element for each field.
        ''' </summary>
        Public Shared Sub SaveTo(path As String)
            Dim activity As New XElement("activity")
            For Each field In GetType(GlobalVariables).GetFields()
                activity.Add(New XElement(field.Name, field.GetValue(Nothing)))
            Next
            activity.Save(path)
        End Sub

        ''' <summary>
        ''' Reads back an activity that SaveTo wrote.
        ''' </summary>
        Public Shared Sub OpenFrom(path As String)
            Dim activity = XElement.Load(path)
            For Each field In GetType(GlobalVariables).GetFields()
                field.SetValue(Nothing, Convert.ChangeType(activity.Element(field.Name).Value, field.FieldType, Globalization.CultureInfo.InvariantCulture))
            Next
        End Sub
    End Class

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ArriveTime.Text = GlobalVariables.ZmanHagaha
    End Sub

    Private Sub ArriveTime_TextChanged(sender As Object, e As EventArgs) Handles ArriveTime.TextChanged
        GlobalVariables.ZmanHagaha = ArriveTime.Text
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Visible = False
        בונה_מתודות.Visible = True
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Visible = False
        סיכום.Visible = True
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Visible = False
        מתודות.Visible = True
    End Sub

    ''' <summary>
    ''' The game-time screen has no way back, so the menu stays where it is.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        זמן_משחק.Visible = True
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim dialog As New SaveFileDialog
        If dialog.ShowDialog = DialogResult.OK Then
            GlobalVariables.SaveTo(dialog.FileName)
        End If
    End Sub

    ''' <summary>
    ''' The start screen is hidden by now, so closing the menu ends the program.
    ''' </summary>
    Private Sub Form2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Application.Exit()
    End Sub
End Class
