' Stands in for the MetroFramework control library: each control is the plain Windows Forms
' control underneath, and the styling properties only hold their value.
Imports MetroFramework.Components

Namespace MetroFramework.Controls

    Public Enum MetroLabelMode
        [Default]
        Selectable
    End Enum

    Public Class MetroButton
        Inherits Button

        Public Property Highlight As Boolean
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
        Public Property StyleManager As MetroStyleManager
    End Class

    Public Class MetroCheckBox
        Inherits CheckBox

        Public Property CustomBackground As Boolean
        Public Property CustomForeColor As Boolean
        Public Property FontSize As MetroLinkSize
        Public Property FontWeight As MetroLinkWeight
        Public Property UseStyleColors As Boolean
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
        Public Property StyleManager As MetroStyleManager

        ''' <summary>
        ''' Goes through CheckState, so that setting it from code raises CheckStateChanged as well
        ''' as CheckedChanged, as the control does on .NET.
        ''' </summary>
        Public Shadows Property Checked As Boolean
            Get
                Return MyBase.Checked
            End Get
            Set(value As Boolean)
                CheckState = If(value, CheckState.Checked, CheckState.Unchecked)
            End Set
        End Property
    End Class

    Public Class MetroComboBox
        Inherits ComboBox

        Public Property FontSize As MetroLinkSize
        Public Property FontWeight As MetroLinkWeight
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
        Public Property StyleManager As MetroStyleManager

        ' The designer sets DrawMode to OwnerDrawFixed, so the control draws its own items.
        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            End If
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class MetroLabel
        Inherits Label

        Public Property CustomBackground As Boolean
        Public Property CustomForeColor As Boolean
        Public Property FontSize As MetroLabelSize
        Public Property FontWeight As MetroLabelWeight
        Public Property LabelMode As MetroLabelMode
        Public Property UseStyleColors As Boolean
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
        Public Property StyleManager As MetroStyleManager
    End Class

    Public Class MetroPanel
        Inherits Panel

        Public Property CustomBackground As Boolean
        Public Property HorizontalScrollbar As Boolean
        Public Property HorizontalScrollbarBarColor As Boolean
        Public Property HorizontalScrollbarHighlightOnWheel As Boolean
        Public Property HorizontalScrollbarSize As Integer
        Public Property VerticalScrollbar As Boolean
        Public Property VerticalScrollbarBarColor As Boolean
        Public Property VerticalScrollbarHighlightOnWheel As Boolean
        Public Property VerticalScrollbarSize As Integer
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
        Public Property StyleManager As MetroStyleManager
    End Class

    Public Class MetroTrackBar
        Inherits TrackBar

        Public Property CustomBackground As Boolean
        Public Property MouseWheelBarPartitions As Integer
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
        Public Property StyleManager As MetroStyleManager

        ''' <summary>
        ''' Raised when the user moves the bar, with the new value in its ScrollEventArgs.
        ''' </summary>
        Public Shadows Event Scroll As ScrollEventHandler

        Protected Overrides Sub OnScroll(e As EventArgs)
            MyBase.OnScroll(e)
            RaiseEvent Scroll(Me, New ScrollEventArgs(ScrollEventType.ThumbPosition, Value))
        End Sub
    End Class

End Namespace
