' Stand-in for BunifuImageButton of the Bunifu UI library, which is not served here: a clickable
' image that shows ImageActive, if it has one, under the pointer, and is drawn Zoom pixels
' smaller than its box until the pointer is over it.
Namespace Bunifu.Framework.UI
    Public Class BunifuImageButton
        Inherits PictureBox

        Private hovering As Boolean

        Public Property ImageActive As Image
        Public Property Zoom As Integer

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            hovering = True
            Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            hovering = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnPaint(pe As PaintEventArgs)
            Dim picture = If(hovering AndAlso ImageActive IsNot Nothing, ImageActive, Image)
            If picture Is Nothing Then Return
            Dim box = ClientRectangle
            If Not hovering Then box.Inflate(-Zoom \ 2, -Zoom \ 2)
            pe.Graphics.DrawImage(picture, box)
        End Sub
    End Class
End Namespace
