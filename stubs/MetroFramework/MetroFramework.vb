' Stand-in for MetroFramework: only what Home uses, written from its callers.
Public Enum MetroButtonSize
    Medium
End Enum

Public Enum MetroButtonWeight
    Regular
End Enum

Public Enum MetroColorStyle
    Blue
    Lime
    Red
End Enum

Public Enum MetroThemeStyle
    Light
End Enum

Public Enum MetroLabelWeight
    Regular
    Bold
End Enum

Public Class MetroMessageBox
    ' A real modal message box over owner; returns the user's answer.
    Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
        Return MessageBox.Show(owner, text, caption, buttons, icon)
    End Function
End Class
