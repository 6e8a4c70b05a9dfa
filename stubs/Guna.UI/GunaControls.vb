' Stand-in for Guna.UI, a commercial Windows Forms controls library that no package registry here
' serves. Namespace Guna.UI.WinForms: plain Windows Forms controls holding the properties that the
' soiled windows' designers set, with the button drawn in its BaseColor. No effects, animation or lines.
Public Class GunaLabel
    Inherits Label
End Class

Public Class GunaLinePanel
    Inherits Panel
    Public Property LineColor As Color
    Public Property LineStyle As BorderStyle
End Class

Public Class GunaButton
    Inherits Button
    Public Property AnimationHoverSpeed As Single
    Public Property AnimationSpeed As Single
    Public Property BorderColor As Color
    Public Property FocusedColor As Color
    Public Property ImageSize As Size
    Public Property OnHoverBaseColor As Color
    Public Property OnHoverBorderColor As Color
    Public Property OnHoverForeColor As Color
    Public Property OnHoverImage As Image
    Public Property OnPressedColor As Color
    Public Shadows Property TextAlign As HorizontalAlignment

    Public Property BaseColor As Color
        Get
            Return BackColor
        End Get
        Set(value As Color)
            BackColor = value
        End Set
    End Property
End Class
