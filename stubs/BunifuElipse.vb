' Stand-in for BunifuElipse of the Bunifu UI library, which is not served here: it rounds the
' corners of its target control, and rounds them again whenever the control changes size.
Namespace Bunifu.Framework.UI
    Public Class BunifuElipse
        Inherits System.ComponentModel.Component

        Private radius As Integer
        Private WithEvents target As Control

        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property ElipseRadius As Integer
            Get
                Return radius
            End Get
            Set(value As Integer)
                radius = value
                RoundCorners()
            End Set
        End Property

        Public Property TargetControl As Control
            Get
                Return target
            End Get
            Set(value As Control)
                target = value
                RoundCorners()
            End Set
        End Property

        ' The rounded outline is built from one-pixel rows rather than from arcs: Mono's graphics
        ' library mishandles painting inside a region made from a curved path.
        Private Sub RoundCorners() Handles target.SizeChanged
            If target Is Nothing OrElse radius <= 0 Then Return
            Dim width = target.Width, height = target.Height
            Dim outline As New Region(New Rectangle(0, radius, width, height - 2 * radius))
            For row = 0 To radius - 1
                Dim rise = radius - row - 0.5
                Dim inset = radius - CInt(Math.Sqrt(radius * radius - rise * rise))
                outline.Union(New Rectangle(inset, row, width - 2 * inset, 1))
                outline.Union(New Rectangle(inset, height - 1 - row, width - 2 * inset, 1))
            Next
            target.Region = outline
        End Sub
    End Class
End Namespace
