' Stand-in for the third-party SemitransparentForm.StButton control that the launcher's designers
' use; no package registry serves it. A plain button that draws its BaseColor face with a
' GlowColor rim, its Image and its ButtonText, and raises Click like any Control. Only the
' properties the designers set are here; it is not the original control.
Namespace SemitransparentForm
Public Class StButton
    Inherits Control

    Public Property ButtonText As String
    Public Property Image As Image
    Public Property BaseColor As Color = Color.Black
    Public Property CornerRadius As Integer
    Public Property GlowColor As Color = Color.White
    Public Property HighlightColor As Color = Color.White
    Public Property ImageAlign As ContentAlignment = ContentAlignment.MiddleLeft
    Public Property ImageSize As Size = New Size(24, 24)

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Using face As New SolidBrush(BaseColor), rim As New Pen(GlowColor)
            e.Graphics.FillRectangle(face, 0, 0, Width - 1, Height - 1)
            e.Graphics.DrawRectangle(rim, 0, 0, Width - 1, Height - 1)
        End Using
        If Image IsNot Nothing Then
            Dim x As Integer = If(ImageAlign = ContentAlignment.MiddleCenter, (Width - ImageSize.Width) \ 2, 2)
            e.Graphics.DrawImage(Image, x, (Height - ImageSize.Height) \ 2, ImageSize.Width, ImageSize.Height)
        End If
        TextRenderer.DrawText(e.Graphics, ButtonText, Font, ClientRectangle, HighlightColor)
    End Sub
End Class
End Namespace
