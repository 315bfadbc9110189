''' <summary>
''' Drives the SummonersRift form as a user would, then checks the gold label against its full
''' budget of 475, the private ID, position, spell and delay fields, and the table text Apply
''' writes. The constructor takes the default instance, and FormTest.Dispose clears it after each
''' test, so every test starts with no picks.
''' </summary>
Public Class SummonersRiftTests
    Inherits FormTest

    Private ReadOnly rift As SummonersRift

    Public Sub New()
        rift = Forms.SummonersRift
    End Sub

    <Fact>
    Public Sub APickWithinTheBudgetIsKeptAndOneBeyondItIsUndone()
        ' RubyCrystal costs 400, which leaves 75.
        Click(rift.RubyCrystal)
        Assert.Equal("Gold remaining: 75", rift.goldremaining.Text)
        Assert.Equal("1028", Field(rift, "RubyCrystalID"))

        ' Amptone costs more than 75, so it is unticked again, its ID stays nil, Form2 is shown
        ' and the label is unchanged.
        Click(rift.Amptone)
        Assert.False(rift.Amptone.Checked)
        Assert.Equal("nil", Field(rift, "AmptoneID"))
        Assert.True(Forms.Form2.Visible)
        Assert.Equal("Gold remaining: 75", rift.goldremaining.Text)
    End Sub

    <Fact>
    Public Sub APictureClickGoesThroughTheBudgetCheck()
        ' A picture click ticks its checkbox, and the box's handler runs the budget check.
        ' DoransBlade costs 440 and leaves 35, so the ward box is refused.
        Click(rift.doranblade)
        Assert.True(rift.DoransBlade.Checked)
        Assert.Equal("Gold remaining: 35", rift.goldremaining.Text)

        Click(rift.Wardi1)
        Assert.False(rift.NWard1.Checked)
        Assert.True(Forms.Form2.Visible)
        Assert.Equal("Gold remaining: 35", rift.goldremaining.Text)
    End Sub

    <Fact>
    Public Sub EachPinkWardPictureTicksItsOwnBoxAndBothRecord2043()
        ' Each pink ward picture ticks only its own box. Both boxes record 2043, and together they
        ' cost 200.
        Click(rift.PWardi1)
        Assert.True(rift.PWard1.Checked)
        Assert.False(rift.PWard2.Checked)

        Click(rift.PWardi2)
        Assert.Equal("2043", Field(rift, "PWard1ID"))
        Assert.Equal("2043", Field(rift, "PWard2ID"))
        Assert.Equal("Gold remaining: 275", rift.goldremaining.Text)
    End Sub

    <Fact>
    Public Sub ATrinketUnticksTheOthersAndCostsNothing()
        ' Trinkets exclude each other and cost nothing: ticking ScanTrinket unticks WardTrinket,
        ' sets its ID back to nil and leaves 475.
        Click(rift.WardTrinket)
        Click(rift.ScanTrinket)

        Assert.False(rift.WardTrinket.Checked)
        Assert.Equal("nil", Field(rift, "WardTrinketID"))
        Assert.Equal("3341", Field(rift, "ScanTrinketID"))
        Assert.Equal("Gold remaining: 475", rift.goldremaining.Text)
    End Sub

    <Fact>
    Public Sub APositionButtonSetsItsSpotAndTheFountainGivesTheHerosOwn()
        Click(rift.bluebot)
        Assert.Equal({"10125", "1245", "blue"}, {Field(rift, "positionx"), Field(rift, "positiony"), Field(rift, "team")})

        Click(rift.riverbotbush)
        Assert.Equal({"11410", "3480", "blue"}, {Field(rift, "positionx"), Field(rift, "positiony"), Field(rift, "team")})

        ' The fountains store the text myHero.x and myHero.z in place of numbers.
        Click(rift.redfountain)
        Assert.Equal({"myHero.x", "myHero.z", "red"}, {Field(rift, "positionx"), Field(rift, "positiony"), Field(rift, "team")})
    End Sub

    <Fact>
    Public Sub TheSpellBoxSetsTheStartingSpell()
        rift.StartingSpellBox.SelectedIndex = 2
        Assert.Equal("_W", Field(rift, "SpellStart"))
    End Sub

    <Fact>
    Public Sub MovingTheDelayBarSetsTheDelay()
        ' The handler divides the bar value by 100, so 150 gives 1.5 seconds.
        rift.MetroTrackBar1.Value = 150
        Raise(rift.MetroTrackBar1, "OnScroll", EventArgs.Empty)
        Assert.Equal(1.5D, Field(rift, "delay"))
        Assert.Equal("Delay: " & 1.5D & " second(s)", rift.DelayValue.Text)
    End Sub

    <Fact>
    Public Sub StartingGoldRewritesTheLabelAndKeepsThePicks()
        Click(rift.RubyCrystal)
        ' The label is rebuilt from the ticked picks: with RubyCrystal's 400 spent, 115 remains,
        ' so index 1 is a budget of 515.
        rift.Startinggold.SelectedIndex = 1
        Assert.Equal("Gold remaining: 115", rift.goldremaining.Text)

        Click(rift.Wardi1)
        Click(rift.HPpoti1)
        ' Going back to index 0 keeps all three picks ticked, even though the remainder falls to
        ' -35.
        rift.Startinggold.SelectedIndex = 0
        Assert.True(rift.RubyCrystal.Checked And rift.NWard1.Checked And rift.HPpot1.Checked)
        Assert.Equal("Gold remaining: -35", rift.goldremaining.Text)
    End Sub

    <Fact>
    Public Sub ResetUnticksEveryItemAndRestoresTheBudget()
        Click(rift.HPpot1)
        Click(rift.RubyCrystal)
        Click(rift.VisionTrinket)

        Click(rift.Resetbtn)
        Assert.False(rift.RubyCrystal.Checked Or rift.HPpot1.Checked Or rift.VisionTrinket.Checked)
        Assert.Equal("nil", Field(rift, "RubyCrystalID"))
        Assert.Equal("nil", Field(rift, "VisionTrinketID"))
        Assert.Equal("Gold remaining: 475", rift.goldremaining.Text)
    End Sub

    <Fact>
    Public Sub ApplyWritesTheChosenTable()
        Dim path = TemporarySavePath()
        Click(rift.HPpot2)
        Click(rift.DoransRing)
        Click(rift.ScanTrinket)
        Click(rift.bluered)
        rift.StartingSpellBox.SelectedIndex = 1
        rift.MetroTrackBar1.Value = 50
        Raise(rift.MetroTrackBar1, "OnScroll", EventArgs.Empty)

        ' Apply writes 39 slots with nil for each unpicked one: HPpot2 goes to slot 2, ScanTrinket
        ' to 19 and DoransRing to 23. bluered gives 7810 and 3325, spell index 1 gives _Q, and the
        ' bar's 50 gives '0.5'.
        Click(rift.MetroButton1)

        Dim items = Enumerable.Range(1, 39).Select(Function(i) "item" & i & " = " & If(i = 2, "2003", If(i = 19, "3341", If(i = 23, "1056", "nil"))))
        Assert.Equal("return {X = 7810, Z = 3325, team = 'blue', Spell = _Q, Delay = '0.5', Items = {" & String.Join(",", items) & "}, mapindex = 1}", IO.File.ReadAllText(path))
        Assert.True(Forms.Form3.Visible)
    End Sub

    <Fact>
    Public Sub TheTitleButtonsMinimizeAndEndTheProgram()
        Click(rift.PictureBox4)
        Assert.Equal(FormWindowState.Minimized, rift.WindowState)

        rift.Show()
        Click(rift.PictureBox2)
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub DraggingTheTitlePanelWithTheLeftButtonMovesTheWindow()
        Dim start = rift.Location
        ' A drag moves the window by (30,25) minus (10,10). A move with no button held leaves the
        ' window where it is.
        Raise(rift.Panel1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
        Raise(rift.Panel1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 30, 25, 0))
        Assert.Equal(New Drawing.Point(start.X + 20, start.Y + 15), rift.Location)

        Raise(rift.Panel1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 60, 60, 0))
        Assert.Equal(New Drawing.Point(start.X + 20, start.Y + 15), rift.Location)
    End Sub

End Class
