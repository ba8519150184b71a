' Stand-in for BunifuThinButton2 of the Bunifu UI library, which is not served here: a button that
' raises Click and draws ButtonText at TextAlign inside a rounded border, with the Idle colours,
' corner radius and border thickness, and with the Active ones while the pointer is over it.
Namespace Bunifu.Framework.UI
    Public Class BunifuThinButton2
        Inherits Control

        Private hovering As Boolean

        Public Property ButtonText As String = ""
        Public Property TextAlign As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property IdleBorderThickness As Integer
        Public Property IdleCornerRadius As Integer
        Public Property IdleFillColor As Color
        Public Property IdleForecolor As Color
        Public Property IdleLineColor As Color
        Public Property ActiveBorderThickness As Integer
        Public Property ActiveCornerRadius As Integer
        Public Property ActiveFillColor As Color
        Public Property ActiveForecolor As Color
        Public Property ActiveLineColor As Color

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

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim thickness = If(hovering, ActiveBorderThickness, IdleBorderThickness)
            Dim diameter = 2 * Math.Max(1, If(hovering, ActiveCornerRadius, IdleCornerRadius))
            Dim box As New Rectangle(thickness, thickness, Width - 2 * thickness - 1, Height - 2 * thickness - 1)
            diameter = Math.Min(diameter, Math.Min(box.Width, box.Height))
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Using outline As New Drawing2D.GraphicsPath(),
                  fill As New SolidBrush(If(hovering, ActiveFillColor, IdleFillColor)),
                  line As New Pen(If(hovering, ActiveLineColor, IdleLineColor), thickness),
                  writing As New SolidBrush(If(hovering, ActiveForecolor, IdleForecolor)),
                  format As New StringFormat()
                outline.AddArc(box.Left, box.Top, diameter, diameter, 180, 90)
                outline.AddArc(box.Right - diameter, box.Top, diameter, diameter, 270, 90)
                outline.AddArc(box.Right - diameter, box.Bottom - diameter, diameter, diameter, 0, 90)
                outline.AddArc(box.Left, box.Bottom - diameter, diameter, diameter, 90, 90)
                outline.CloseFigure()
                e.Graphics.FillPath(fill, outline)
                e.Graphics.DrawPath(line, outline)
                ' ContentAlignment goes 1, 2, 4 along a row and steps by 16 for each row down.
                Dim row = If(TextAlign < ContentAlignment.MiddleLeft, 0, If(TextAlign < ContentAlignment.BottomLeft, 1, 2))
                format.LineAlignment = CType(row, StringAlignment)
                format.Alignment = CType(CInt(TextAlign) >> (4 * row) >> 1, StringAlignment)
                e.Graphics.DrawString(ButtonText, Font, writing, box, format)
            End Using
        End Sub
    End Class
End Namespace
