Imports System.Reflection
Imports FastStrategicStart.My

''' <summary>
''' Checks which form the program starts with, and how the map labels hand over between the two
''' forms, reaching the startup code through MyApplication by reflection.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub TheStartGivesSummonersRiftWithTheFullBudget()
        Dim app As New MyApplication()
        ' Runs the startup step and reads the protected MainForm without starting a message loop.
        GetType(MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim main = GetType(MyApplication).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)

        Dim rift = Assert.IsType(Of SummonersRift)(main)
        Assert.Equal("Gold remaining: 475", rift.goldremaining.Text)
    End Sub

    <Fact>
    Public Sub TheMapLabelsSwitchBetweenTheTwoForms()
        Dim rift = Forms.SummonersRift
        rift.Show()

        Click(rift.Label3)
        Assert.True(rift.IsDisposed)
        Dim abyss = Forms.HowlingAbyss
        Assert.True(abyss.Visible)
        Assert.Equal(1.0, abyss.Opacity)

        ' Label2 is found by name through nested containers. Reading the disposed rift's default
        ' instance afterwards gives a new form.
        Click(abyss.Controls.Find("Label2", True).Single())
        Assert.True(abyss.IsDisposed)
        Assert.True(Forms.SummonersRift.Visible)
    End Sub

End Class
