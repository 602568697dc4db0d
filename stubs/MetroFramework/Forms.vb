' Stand-in for MetroFramework.Forms: a plain Windows Forms window.
Namespace Forms
    Public Enum MetroFormTextAlign
        Center
    End Enum

    Public Class MetroForm
        Inherits Form
        Public Property TextAlign As MetroFormTextAlign

        ' False keeps the user from resizing the window.
        Public Property Resizable As Boolean
            Get
                Return FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            End Get
            Set(value As Boolean)
                FormBorderStyle = If(value, Windows.Forms.FormBorderStyle.Sizable, Windows.Forms.FormBorderStyle.FixedSingle)
            End Set
        End Property
    End Class
End Namespace
