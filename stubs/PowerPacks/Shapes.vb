' Stand-in for Microsoft.VisualBasic.PowerPacks (Visual Basic Power Packs): ShapeContainer and
' LineShape. The container draws its lines on its parent's surface, behind the parent's controls.
Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Inherits System.ComponentModel.Component

        Public Property Name As String = ""
        Public Property Anchor As AnchorStyles = AnchorStyles.Top Or AnchorStyles.Left
        Public Property BorderColor As Color = SystemColors.WindowText
        Public Property BorderWidth As Integer = 1

        ''' <summary>Draws the shape; dx and dy are how far the parent grew since design time.</summary>
        Friend MustOverride Sub Dibujar(g As Graphics, dx As Integer, dy As Integer)
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Dibujar(g As Graphics, dx As Integer, dy As Integer)
            Dim a As New Point(X1, Y1), b As New Point(X2, Y2)
            ' Anchored on both sides the far end stretches; anchored on the far side only, both move.
            Mover(a.X, b.X, dx, AnchorStyles.Left, AnchorStyles.Right)
            Mover(a.Y, b.Y, dy, AnchorStyles.Top, AnchorStyles.Bottom)
            Using p As New Pen(BorderColor, BorderWidth)
                g.DrawLine(p, a, b)
            End Using
        End Sub

        Private Sub Mover(ByRef c1 As Integer, ByRef c2 As Integer, d As Integer, cerca As AnchorStyles, lejos As AnchorStyles)
            If (Anchor And lejos) = 0 Then Return
            If (Anchor And cerca) = 0 Then
                c1 += d
                c2 += d
            ElseIf c2 >= c1 Then
                c2 += d
            Else
                c1 += d
            End If
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits List(Of Shape)
    End Class

    ''' <summary>
    ''' Holds the shapes of a form or panel. It takes no room of its own: its designed Size is the
    ''' parent's size at design time, against which the anchored shapes stretch.
    ''' </summary>
    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New ShapeCollection
        Private _padre As Control

        Public Sub New()
            Visible = False
        End Sub

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            If _padre IsNot Nothing Then
                RemoveHandler _padre.Paint, AddressOf PintarPadre
                RemoveHandler _padre.Resize, AddressOf RedibujarPadre
            End If
            _padre = Parent
            If _padre IsNot Nothing Then
                AddHandler _padre.Paint, AddressOf PintarPadre
                AddHandler _padre.Resize, AddressOf RedibujarPadre
                _padre.Invalidate()
            End If
        End Sub

        Private Sub RedibujarPadre(sender As Object, e As EventArgs)
            _padre.Invalidate()
        End Sub

        Private Sub PintarPadre(sender As Object, e As PaintEventArgs)
            Dim dx As Integer = _padre.ClientSize.Width - Width
            Dim dy As Integer = _padre.ClientSize.Height - Height
            For Each s As Shape In Shapes
                s.Dibujar(e.Graphics, dx, dy)
            Next
        End Sub
    End Class

End Namespace
