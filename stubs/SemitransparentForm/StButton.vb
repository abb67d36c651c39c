' Stand-in for the third-party SemitransparentForm.StButton control that the launcher's designers
' use; no package registry serves it. A plain Windows Forms button that shows its ButtonText and
' Image and raises Click. The look properties the designers set are kept but draw nothing of their
' own. It is not the original control.
Namespace SemitransparentForm
Public Class StButton
    Inherits Button

    Public Property ButtonText As String
        Get
            Return Text
        End Get
        Set(ByVal value As String)
            Text = value
        End Set
    End Property
    Public Property BaseColor As Color
    Public Property CornerRadius As Integer
    Public Property GlowColor As Color
    Public Property HighlightColor As Color
    Public Property ImageSize As Size
End Class
End Namespace
