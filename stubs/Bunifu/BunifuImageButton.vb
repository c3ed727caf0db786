' Stand-in for the Bunifu control of this name: Bunifu's library can't be had here.
Namespace Bunifu.Framework.UI

    ''' <summary>
    ''' A picture that acts as a button: while the mouse is over it, it shows ImageActive (when one
    ''' is set) and draws its image Zoom pixels larger.
    ''' </summary>
    Public Class BunifuImageButton
        Inherits PictureBox

        Public Property ImageActive As Image
        Public Property Zoom As Integer

        Private hovered As Boolean

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            hovered = True
            Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            hovered = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnPaint(pe As PaintEventArgs)
            Dim shown As Image = If(ImageActive, Image)
            If Not hovered OrElse shown Is Nothing Then
                MyBase.OnPaint(pe)
                Return
            End If
            pe.Graphics.DrawImage(shown, -Zoom \ 2, -Zoom \ 2, Width + Zoom, Height + Zoom)
        End Sub
    End Class
End Namespace
