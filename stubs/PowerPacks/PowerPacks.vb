' Stand-in for the Visual Basic PowerPacks shapes, which can't be had here: only the members that the
' forms' designers use. A ShapeContainer is a control behind the form's others that draws its lines.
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

        Public Sub New()
            SetStyle(System.Windows.Forms.ControlStyles.SupportsTransparentBackColor, True)
            BackColor = System.Drawing.Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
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
