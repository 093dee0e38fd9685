''' <summary>
''' Drives the method builder screen through its controls and checks the Shared slot fields it
''' writes. xUnit builds a new instance for each test, so the constructor resets the activity and
''' gives every test a newly created builder.
''' </summary>
Public Class BuilderTests
    Private ReadOnly builder As בונה_מתודות

    Public Sub New()
        Fresh()
        builder = Forms.בונה_מתודות
        builder.Show()
    End Sub

    ''' <summary>
    ''' Slot and type must match items of the two combo boxes. An Integer slot, as the summary test
    ''' passes it, becomes "1" to "6" through the String parameter.
    ''' </summary>
    Private Sub Fill(slot As String, description As String, time As Decimal, type As String, attachments As String, tools As String)
        builder.MetodaSelect.SelectedItem = slot
        builder.MetodaDescription.Text = description
        builder.MetodaTime.Value = time
        builder.MetodaType.SelectedItem = type
        builder.MetodaAttachments.Text = attachments
        builder.MetodaTools.Text = tools
    End Sub

    <Fact>
    Public Sub AddStoresAFilledSlotAndRefusesEmptyFieldsAndUsedSlots()
        Fill("1", "מחבואים", 15, "משחק תחרות", "דף חוקים", "כדור")
        Assert.Equal("!מתודה 1 הועלתה בהצלחה", Click(builder.AddMetodaButton))
        Assert.Equal(New String() {"מחבואים", "15", "משחק תחרות", "דף חוקים", "כדור", "True"},
                     New String() {Form2.GlobalVariables.metoda1_description, Form2.GlobalVariables.metoda1_time, Form2.GlobalVariables.metoda1_type,
                      Form2.GlobalVariables.metoda1_attachments, Form2.GlobalVariables.metoda1_tools, Form2.GlobalVariables.metoda1_used})

        ' Each action empties one input after a valid Fill, so each refusal traces to that one
        ' field. A time of 0 counts as empty, and slot 2 is never stored.
        For Each emptied As Action In {Sub() builder.MetodaDescription.Text = "", Sub() builder.MetodaTime.Value = 0,
                                       Sub() builder.MetodaType.SelectedItem = Nothing, Sub() builder.MetodaSelect.SelectedItem = Nothing}
            Fill("2", "דיון", 10, "הסבר", "", "")
            emptied()
            Assert.Equal("לא הוכנס כלום באחד מהשדות", Click(builder.AddMetodaButton))
            Assert.False(Form2.GlobalVariables.metoda2_used)
        Next

        ' Slot 1 is already used from the first add, so a second add is refused and the stored
        ' description keeps its first value.
        Fill("1", "אחר", 20, "הסבר", "", "")
        Assert.Equal("!השתמשת כבר במתודה זאת", Click(builder.AddMetodaButton))
        Assert.Equal("מחבואים", Form2.GlobalVariables.metoda1_description)
    End Sub

    <Fact>
    Public Sub UpdateWritesAllFiveFields()
        Fill("6", "מחבואים", 15, "משחק תחרות", "דף חוקים", "כדור")
        Click(builder.AddMetodaButton)
        ' The slot stays the same and all five fields change, so the update must write each of
        ' them.
        Fill("6", "דיון", 25, "דיון בשאלה", "שאלות", "לוח")
        Assert.Equal("!מתודה 6 עודכנה בהצלחה", Click(builder.Button2))
        Assert.Equal(New String() {"דיון", "25", "דיון בשאלה", "שאלות", "לוח"},
                     New String() {Form2.GlobalVariables.metoda6_description, Form2.GlobalVariables.metoda6_time, Form2.GlobalVariables.metoda6_type,
                      Form2.GlobalVariables.metoda6_attachments, Form2.GlobalVariables.metoda6_tools})
    End Sub

    <Fact>
    Public Sub SummaryShowsEachFieldOfTheChosenSlot()
        For slot = 1 To 6
            ' Items(slot) gives each slot a different type, which needs MetodaType to hold at
            ' least seven items. Times run from 10 to 60.
            Fill(slot, "פירוט " & slot, slot * 10, builder.MetodaType.Items(slot), "נספח " & slot, "ציוד " & slot)
            Click(builder.AddMetodaButton)
        Next
        Click(builder.Button3)
        Assert.False(builder.Visible)
        Dim summary = Forms.סיכום
        For slot = 1 To 6
            summary.MetodaSelect.SelectedItem = CStr(slot)
            Assert.Equal(New String() {"פירוט " & slot, slot * 10, builder.MetodaType.Items(slot), "נספח " & slot, "ציוד " & slot},
                         New String() {summary.MetodaDescription.Text, summary.MetodaTime.Value, summary.MetodaType.Text, summary.MetodaAttachments.Text, summary.MetodaTools.Text})
        Next
    End Sub
End Class
