''' <summary>
''' Drives the HowlingAbyss form through clicks, scrolls and list selections, then checks the gold
''' label, the private ID, position and delay fields, and the file Apply writes. Each test takes the
''' default instance in the constructor. xUnit builds a new class instance per test and
''' FormTest.Dispose clears the default instances, so every test starts from a fresh form with the
''' 1375 budget that Reset restores.
''' </summary>
Public Class HowlingAbyssTests
    Inherits FormTest

    Private ReadOnly abyss As HowlingAbyss

    Public Sub New()
        abyss = Forms.HowlingAbyss
    End Sub

    <Fact>
    Public Sub APickWithinTheBudgetIsKeptAndOneBeyondItIsUndone()
        ' Sheen costs 1200 here: 1375 minus 1200 leaves the 175 shown.
        Click(abyss.SheenBox)
        Assert.Equal("Gold remaining: 175", abyss.goldremaining.Text)
        Assert.Equal("3057", Field(abyss, "SheenID"))

        ' Oracle costs more than the 175 left, so the pick is undone: the box unticks, its ID
        ' stays "nil", Form2 is shown and the label keeps 175.
        Click(abyss.OracleBox)
        Assert.False(abyss.OracleBox.Checked)
        Assert.Equal("nil", Field(abyss, "OracleID"))
        Assert.True(Forms.Form2.Visible)
        Assert.Equal("Gold remaining: 175", abyss.goldremaining.Text)
    End Sub

    <Fact>
    Public Sub TheTearBoxBooksItsPriceAndID()
        ' Clicking the picture ticks TearBox, and 1375 minus 655 gives Tear a price of 720.
        Click(abyss.Tear)
        Assert.True(abyss.TearBox.Checked)
        Assert.Equal("3070", Field(abyss, "TearID"))
        Assert.Equal("Gold remaining: 655", abyss.goldremaining.Text)
    End Sub

    <Fact>
    Public Sub ChaliceAndOracleRecordTheItemsOfTheirPictures()
        Click(abyss.ChaliceBox)
        Click(abyss.OracleBox)
        Assert.Equal("3028", Field(abyss, "ChaliceID"))
        Assert.Equal("2047", Field(abyss, "OracleID"))
    End Sub

    <Fact>
    Public Sub APotionPictureTicksItsJoinedBox()
        Click(abyss.MPpot3)
        Assert.True(abyss.MPpot3Box.Checked)
        Assert.Equal("2004", Field(abyss, "MPpot3ID"))
        Assert.Equal("Gold remaining: 1340", abyss.goldremaining.Text)
    End Sub

    <Fact>
    Public Sub APositionButtonSetsItsSpotAndTeam()
        Click(abyss.BlueTower)
        Assert.Equal({"5085", "5085", "blue"}, {Field(abyss, "positionx"), Field(abyss, "positiony"), Field(abyss, "team")})

        Click(abyss.PurpleBush)
        Assert.Equal({"6390", "6835", "red"}, {Field(abyss, "positionx"), Field(abyss, "positiony"), Field(abyss, "team")})
    End Sub

    <Fact>
    Public Sub MovingTheDelayBarSetsTheDelay()
        ' Setting Value raises no scroll, so OnScroll is raised by hand; the handler turns 30 into
        ' 0.3 seconds.
        abyss.MetroTrackBar1.Value = 30
        Raise(abyss.MetroTrackBar1, "OnScroll", EventArgs.Empty)
        Assert.Equal(0.3D, Field(abyss, "delay"))
        Assert.Equal("Delay: " & 0.3D & " second(s)", abyss.DelayValue.Text)
    End Sub

    <Fact>
    Public Sub StartingGoldRewritesTheLabelFromThePicks()
        ' Picks are not checked again when the starting gold changes: moving from index 1 to index
        ' 0 lowers the remainder by 40 to -10, and both boxes stay ticked.
        abyss.Startinggold.SelectedIndex = 1
        Click(abyss.HexdrinkerBox)
        Click(abyss.HPpot1)
        Assert.Equal("Gold remaining: 30", abyss.goldremaining.Text)

        abyss.Startinggold.SelectedIndex = 0
        Assert.True(abyss.HexdrinkerBox.Checked And abyss.HPpot1Box.Checked)
        Assert.Equal("Gold remaining: -10", abyss.goldremaining.Text)
    End Sub

    <Fact>
    Public Sub ResetUnticksEveryItemAndRestoresTheBudget()
        Click(abyss.HPpot5)
        Click(abyss.ZealBox)

        Click(abyss.Resetbtn)
        Assert.False(abyss.HPpot5Box.Checked Or abyss.ZealBox.Checked)
        Assert.Equal("nil", Field(abyss, "ZealID"))
        Assert.Equal("Gold remaining: 1375", abyss.goldremaining.Text)
    End Sub

    <Fact>
    Public Sub ApplyWritesAllFortyEightSlotsAndTheMapIndex()
        Dim path = TemporarySavePath()
        Click(abyss.HornBox)
        Click(abyss.MPpot1)
        Click(abyss.PurpleTower)
        abyss.StartingSpellBox.SelectedIndex = 3

        ' Apply writes 48 slots for this map, with nil for each unpicked slot: Horn goes to slot 1
        ' and MPpot1 to slot 44. PurpleTower gives 7615 for X and Z with team red, index 3 gives
        ' _E, the untouched bar gives '0', and the map index is 12.
        Click(abyss.MetroButton1)

        Dim items = Enumerable.Range(1, 48).Select(Function(i) "item" & i & " = " & If(i = 1, "2051", If(i = 44, "2004", "nil")))
        Assert.Equal("return {X = 7615, Z = 7615, team = 'red', Spell = _E, Delay = '0', Items = {" & String.Join(",", items) & "}, mapindex = 12}", IO.File.ReadAllText(path))
        Assert.True(Forms.Form3.Visible)
    End Sub

    <Fact>
    Public Sub TheTitleButtonsMinimizeAndEndTheProgram()
        Click(abyss.PictureBox4)
        Assert.Equal(FormWindowState.Minimized, abyss.WindowState)

        ' Showing the form first puts it in OpenForms, so the empty list afterwards proves that
        ' PictureBox2 closed it.
        abyss.Show()
        Click(abyss.PictureBox2)
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub DraggingTheTitlePanelWithTheLeftButtonMovesTheWindow()
        Dim start = abyss.Location
        ' The window moves by the mouse's offset from the press point: (45,15) minus (5,5) is
        ' (40,10).
        Raise(abyss.Panel1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Raise(abyss.Panel1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 45, 15, 0))
        Assert.Equal(New Drawing.Point(start.X + 40, start.Y + 10), abyss.Location)
    End Sub

End Class
