''' <summary>
''' Round-trips an activity through SaveTo and OpenFrom, then checks what the menu and the summary
''' screen show. Fresh runs before filling the activity and again after saving it, so every value
''' the asserts see can only have come from the file.
''' </summary>
Public Class ActivityFileTests
    <Fact>
    Public Sub ASavedActivityOpensAgainWithEveryField()
        Fresh()
        Form2.GlobalVariables.ZmanHagaha = "18:00"
        Form2.GlobalVariables.metoda2_description = "מחבואים"
        Form2.GlobalVariables.metoda2_time = 15
        Form2.GlobalVariables.metoda2_type = "משחק תחרות"
        Form2.GlobalVariables.metoda2_attachments = "דף חוקים"
        Form2.GlobalVariables.metoda2_tools = "כדור"
        Form2.GlobalVariables.metoda2_used = True
        Form2.GlobalVariables.metoda5_description = "דיון"
        Form2.GlobalVariables.metoda5_time = 25
        Form2.GlobalVariables.metoda5_type = "דיון בשאלה"
        Form2.GlobalVariables.metoda5_used = True
        Dim file = IO.Path.GetTempFileName()
        Form2.GlobalVariables.SaveTo(file)
        Fresh()

        Form2.GlobalVariables.OpenFrom(file)
        Dim menu = Forms.Form2
        menu.Show()
        Assert.Equal("18:00", menu.ArriveTime.Text)
        ' Slots never set were saved as False and read back as False, so only slots 2 and 5 come
        ' back True.
        Assert.Equal({False, True, False, False, True, False},
                     {Form2.GlobalVariables.metoda1_used, Form2.GlobalVariables.metoda2_used, Form2.GlobalVariables.metoda3_used,
                      Form2.GlobalVariables.metoda4_used, Form2.GlobalVariables.metoda5_used, Form2.GlobalVariables.metoda6_used})
        Click(menu.Button2)
        Dim summary = Forms.סיכום
        Assert.Equal("18:00", summary.ArriveTime.Text)
        summary.MetodaSelect.SelectedItem = "2"
        ' MetodaTime.Value is a Decimal, and the String array turns 15 into "15" for the
        ' comparison.
        Assert.Equal(New String() {"מחבואים", "15", "משחק תחרות", "דף חוקים", "כדור"},
                     New String() {summary.MetodaDescription.Text, summary.MetodaTime.Value, summary.MetodaType.Text, summary.MetodaAttachments.Text, summary.MetodaTools.Text})
        summary.MetodaSelect.SelectedItem = "5"
        ' The attachments and tools of slot 5 were Nothing when saved. SaveTo writes them as empty
        ' elements, and OpenFrom reads back their empty text, so they arrive as empty strings
        ' rather than Nothing.
        Assert.Equal(New String() {"דיון", "25", "דיון בשאלה", "", ""},
                     New String() {summary.MetodaDescription.Text, summary.MetodaTime.Value, summary.MetodaType.Text, summary.MetodaAttachments.Text, summary.MetodaTools.Text})
    End Sub
End Class
