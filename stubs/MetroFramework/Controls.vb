' Stand-in for MetroFramework.Controls: plain Windows Forms controls; the look-only settings are kept, not drawn.
Namespace Controls
    Public Class MetroButton
        Inherits Button
        Public Property FontSize As MetroButtonSize
        Public Property FontWeight As MetroButtonWeight
        Public Property Highlight As Boolean
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
        Public Property UseCustomBackColor As Boolean
        Public Property UseCustomForeColor As Boolean
        Public Property UseSelectable As Boolean
        Public Property UseStyleColors As Boolean
    End Class

    Public Class MetroTextBox
        Inherits TextBox
        ''' <summary>
        ''' This button is never added to the text box's controls, so it never shows inside the box,
        ''' unlike the library, whose text box hosts it.
        ''' </summary>
        Public ReadOnly Property CustomButton As New MetroButton
        Public Property Style As MetroColorStyle
        Public Property UseCustomBackColor As Boolean
        Public Property UseCustomForeColor As Boolean
        Public Property UseSelectable As Boolean
        Public Property WaterMarkColor As Color
        Public Property WaterMarkFont As Font
    End Class

    Public Class MetroLabel
        Inherits Label
        Public Property FontWeight As MetroLabelWeight
        Public Property Style As MetroColorStyle
        Public Property UseStyleColors As Boolean
    End Class

    Public Class MetroComboBox
        Inherits ComboBox
        Public Property Style As MetroColorStyle
        Public Property UseCustomBackColor As Boolean
        Public Property UseCustomForeColor As Boolean
        Public Property UseSelectable As Boolean

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub
    End Class
End Namespace
