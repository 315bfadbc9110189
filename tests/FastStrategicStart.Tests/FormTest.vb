Imports System.Reflection
Imports FastStrategicStart.My

''' <summary>
''' Reaches the forms through the program's own default instances, clicks controls as a user
''' would, and closes every form that a test opened.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Friend ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    Protected Shared Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Protected Shared Function Field(form As Form, name As String) As Object
        Return form.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    Protected Shared Sub Raise(control As Control, method As String, e As EventArgs)
        control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ''' <summary>
    ''' Points the application data folder at a new temporary folder holding the game script's Bol
    ''' folder, and returns the path of the file that Apply writes.
    ''' </summary>
    Protected Shared Function TemporarySavePath() As String
        Dim config = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(IO.Path.Combine(config, "Bol"))
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", config)
        Return IO.Path.Combine(config, "Bol", "FSS.txt")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Dispose()
        Next
        Forms.SummonersRift = Nothing
        Forms.HowlingAbyss = Nothing
        Forms.Form2 = Nothing
        Forms.Form3 = Nothing
    End Sub

End Class
