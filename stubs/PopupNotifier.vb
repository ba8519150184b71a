' Stand-in for PopupNotifier of the Tulpep notification window library, which is not served here:
' Popup() shows a small borderless notice at the bottom right of the screen, with a header strip,
' a border, the image on the left of the body and the title above the content, and closes it after
' a few seconds.
Namespace Tulpep.NotificationWindow
    Public Class PopupNotifier
        Private Const ShownFor As Integer = 3000

        Public Property Image As Image
        Public Property HeaderColor As Color
        Public Property BorderColor As Color
        Public Property BodyColor As Color
        Public Property TitleFont As Font
        Public Property TitleColor As Color
        Public Property TitleText As String = ""
        Public Property ContentFont As Font
        Public Property ContentColor As Color
        Public Property ContentText As String = ""

        Public Sub Popup()
            Dim notice As New Form With {.FormBorderStyle = FormBorderStyle.None, .ShowInTaskbar = False,
                .TopMost = True, .StartPosition = FormStartPosition.Manual, .Size = New Size(400, 120),
                .BackColor = BodyColor, .Text = TitleText}
            Dim area = Screen.PrimaryScreen.WorkingArea
            notice.Location = New Point(area.Right - notice.Width - 10, area.Bottom - notice.Height - 10)
            AddHandler notice.Paint, Sub(sender, e) Draw(e.Graphics, notice.ClientRectangle)
            Dim closer As New Timer With {.Interval = ShownFor}
            AddHandler closer.Tick, Sub()
                                        closer.Dispose()
                                        notice.Close()
                                    End Sub
            notice.Show()
            closer.Start()
        End Sub

        Private Sub Draw(canvas As Graphics, area As Rectangle)
            Const Strip As Integer = 9, Margin As Integer = 10
            Using headerFill As New SolidBrush(HeaderColor), border As New Pen(BorderColor),
                  title As New SolidBrush(TitleColor), content As New SolidBrush(ContentColor)
                canvas.FillRectangle(headerFill, 0, 0, area.Width, Strip)
                canvas.DrawRectangle(border, 0, 0, area.Width - 1, area.Height - 1)
                Dim left = Margin
                If Image IsNot Nothing Then
                    canvas.DrawImage(Image, Margin, Strip + Margin, 64, 64)
                    left += 64 + Margin
                End If
                Dim titleHeight = CInt(canvas.MeasureString(TitleText, TitleFont).Height)
                canvas.DrawString(TitleText, TitleFont, title, left, Strip + Margin)
                canvas.DrawString(ContentText, ContentFont, content,
                    New RectangleF(left, Strip + Margin + titleHeight, area.Width - left - Margin, area.Height - Strip - 2 * Margin - titleHeight))
            End Using
        End Sub
    End Class
End Namespace
