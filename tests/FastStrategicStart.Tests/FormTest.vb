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

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Dispose()
        Next
    End Sub

End Class
