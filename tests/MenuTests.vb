''' <summary>
''' Checks navigation between the start screen, the menu and the four screens it opens, and that an
''' arrival time typed in the menu reaches the summary. The constructor resets the forms and the
''' activity before each test.
''' </summary>
Public Class MenuTests
    Public Sub New()
        Fresh()
    End Sub

    <Fact>
    Public Sub CreateOpensTheMenuAndHidesTheStartScreen()
        Dim start = Forms.מסך_פתיחה
        start.Show()
        Click(start.Button2)
        Assert.True(Forms.Form2.Visible)
        Assert.False(start.Visible)
    End Sub

    <Fact>
    Public Sub EachMenuButtonOpensItsScreenAndBackReturns()
        Dim menu = Forms.Form2
        menu.Show()
        Click(menu.Button1)
        Assert.True(Forms.בונה_מתודות.Visible)
        Assert.False(menu.Visible)
        Click(Forms.בונה_מתודות.Button1)
        Assert.True(menu.Visible)

        Click(menu.Button2)
        Assert.True(Forms.סיכום.Visible)
        Assert.False(menu.Visible)
        Click(Forms.סיכום.Button1)
        Assert.True(menu.Visible)

        Click(menu.Button3)
        Assert.True(Forms.מתודות.Visible)
        Assert.False(menu.Visible)
        Click(Forms.מתודות.Button1)
        Assert.True(menu.Visible)

        Click(menu.Button4)
        Assert.True(Forms.זמן_משחק.Visible)
        Assert.True(menu.Visible)
    End Sub

    <Fact>
    Public Sub ArrivalTimeTypedInTheMenuShowsInTheSummary()
        Dim menu = Forms.Form2
        menu.Show()
        ' Setting Text raises TextChanged, which stores the time in ZmanHagaha, and the summary
        ' copies it when it loads.
        menu.ArriveTime.Text = "17:30"
        Click(menu.Button2)
        Assert.Equal("17:30", Forms.סיכום.ArriveTime.Text)
    End Sub
End Class
