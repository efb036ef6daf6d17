' Stand-in for the Visual Basic PowerPacks shapes, which can't be had here: only the members that the
' forms' designers use. A ShapeContainer is a hidden control that draws its lines on its parent.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String
        Friend MustOverride Sub Dessiner(ByVal g As System.Drawing.Graphics)
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Dessiner(ByVal g As System.Drawing.Graphics)
            g.DrawLine(System.Drawing.Pens.Black, X1, Y1, X2, Y2)
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits System.Windows.Forms.Control

        Public ReadOnly Property Shapes As New ShapeCollection

        ' Left hidden, so it covers none of the form's controls: its lines are drawn on the parent's
        ' surface, behind those controls.
        Public Sub New()
            Visible = False
        End Sub

        Protected Overrides Sub OnParentChanged(ByVal e As System.EventArgs)
            MyBase.OnParentChanged(e)
            If Parent IsNot Nothing Then AddHandler Parent.Paint, AddressOf Parent_Paint
        End Sub

        Private Sub Parent_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
            For Each s As Shape In Shapes
                s.Dessiner(e.Graphics)
            Next
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)

        Public Sub AddRange(ByVal shapes() As Shape)
            For Each s As Shape In shapes
                Add(s)
            Next
        End Sub
    End Class
End Namespace
