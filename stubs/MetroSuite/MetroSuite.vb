' Stand-in for the MetroSuite control library, which no package registry serves. It holds only the
' classes and members that New_UI.Designer.vb uses; the Metro colours and shapes are kept as plain
' properties, and the controls look like the Windows Forms controls they inherit from. The combo box
' draws its items itself, because the designer sets DrawMode.OwnerDrawFixed.

Public Class MetroPanelCategory
    Inherits Panel

    Public Enum PanelAppearance
        Category
    End Enum

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
    End Sub

    Public Property Appearance As PanelAppearance
    Public Property AccentColor As Color
    Public Property BorderColor As Color
    Public Property DefaultColor As Color
    Public Property GradientColor As Color
    Public Property GradientPointA As Point
    Public Property GradientPointB As Point
    Public Property LineGradientColor As Color
    Public Property RoundingArc As Integer
    Public Property UseGradient As Boolean
End Class

Public Class MetroButton
    Inherits Button

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
    End Sub

    Public Property BorderColor As Color
    Public Property DefaultColor As Color
    Public Property DisabledColor As Color
    Public Property HoverColor As Color
    Public Property IsRound As Boolean
    Public Property PressedColor As Color
    Public Property RoundingArc As Integer
End Class

Public Class MetroComboBox
    Inherits ComboBox

    Public Property AccentColor As Color
    Public Property ArrowColor As Color
    Public Property AutoStyle As Boolean
    Public Property BorderColor As Color
    Public Property DefaultColor As Color
    Public Property DisabledColor As Color
    Public Property SelectionColor As Color

    ''' <summary>
    ''' Draws an item, and the chosen item in the closed box: DefaultColor behind it, SelectionColor
    ''' over that where it is selected, and its text in ForeColor.
    ''' </summary>
    Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
        Using back As New SolidBrush(DefaultColor), selection As New SolidBrush(SelectionColor)
            e.Graphics.FillRectangle(back, e.Bounds)
            If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then e.Graphics.FillRectangle(selection, e.Bounds)
        End Using
        If e.Index >= 0 Then
            TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), Font, e.Bounds, ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
        End If
        MyBase.OnDrawItem(e)
    End Sub
End Class

Namespace Components
    Public Class MetroAnimator
        Inherits System.ComponentModel.Component
    End Class
End Namespace
