' Stand-in for BunifuMaterialTextbox of the Bunifu UI library, which is not served here: a
' one-line text box with a line under it. While it is empty and out of focus it shows HintText in
' HintForeColor; the line is LineThickness thick, in LineFocusedColor while the box has the focus,
' in LineMouseHoverColor under the pointer, and in LineIdleColor otherwise.
Namespace Bunifu.Framework.UI
    Public Class BunifuMaterialTextbox
        Inherits Control

        Private WithEvents box As New TextBox With {.BorderStyle = BorderStyle.None}
        Private hinting, hovering As Boolean
        Private hint As String = ""
        Private password As Boolean

        Public Property HintForeColor As Color
        Public Property LineThickness As Integer
        Public Property LineIdleColor As Color
        Public Property LineMouseHoverColor As Color
        Public Property LineFocusedColor As Color

        Public Sub New()
            Controls.Add(box)
        End Sub

        Public Overrides Property Text As String
            Get
                Return If(hinting, "", box.Text)
            End Get
            Set(value As String)
                LeaveHint()
                box.Text = value
                ShowHint()
            End Set
        End Property

        Public Property HintText As String
            Get
                Return hint
            End Get
            Set(value As String)
                LeaveHint()
                hint = value
                ShowHint()
            End Set
        End Property

        Public Property isPassword As Boolean
            Get
                Return password
            End Get
            Set(value As Boolean)
                password = value
                box.UseSystemPasswordChar = value AndAlso Not hinting
            End Set
        End Property

        Public Property TextAlign As HorizontalAlignment
            Get
                Return box.TextAlign
            End Get
            Set(value As HorizontalAlignment)
                box.TextAlign = value
            End Set
        End Property

        Private Sub ShowHint() Handles box.LostFocus
            Invalidate()
            If box.Focused OrElse box.Text <> "" Then Return
            hinting = True
            box.UseSystemPasswordChar = False
            box.ForeColor = HintForeColor
            box.Text = hint
        End Sub

        Private Sub LeaveHint() Handles box.GotFocus
            If hinting Then
                hinting = False
                box.Text = ""
                box.ForeColor = ForeColor
                box.UseSystemPasswordChar = password
            End If
            Invalidate()
        End Sub

        Private Sub Hover(sender As Object, e As EventArgs) Handles box.MouseEnter, Me.MouseEnter
            hovering = True
            Invalidate()
        End Sub

        Private Sub Unhover(sender As Object, e As EventArgs) Handles box.MouseLeave, Me.MouseLeave
            hovering = False
            Invalidate()
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            box.Font = Font
            MyBase.OnFontChanged(e)
        End Sub

        Protected Overrides Sub OnForeColorChanged(e As EventArgs)
            If Not hinting Then box.ForeColor = ForeColor
            MyBase.OnForeColorChanged(e)
        End Sub

        Protected Overrides Sub OnBackColorChanged(e As EventArgs)
            box.BackColor = BackColor
            MyBase.OnBackColorChanged(e)
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            box.SetBounds(0, Height - LineThickness - box.Height, Width, box.Height)
            MyBase.OnLayout(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim line = If(box.Focused, LineFocusedColor, If(hovering, LineMouseHoverColor, LineIdleColor))
            Using brush As New SolidBrush(line)
                e.Graphics.FillRectangle(brush, 0, Height - LineThickness, Width, LineThickness)
            End Using
        End Sub
    End Class
End Namespace
