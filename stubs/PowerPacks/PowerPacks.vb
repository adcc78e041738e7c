' Stand-in for Microsoft.VisualBasic.PowerPacks, which no registry here serves: only the members
' that the forms' designer code calls. A ShapeContainer is a control that paints its line and
' oval shapes with their border colour and width.
Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property BorderColor As Color = SystemColors.WindowText
        Public Property BorderWidth As Integer = 1

        Friend MustOverride Sub Draw(ByVal g As Graphics, ByVal pen As Pen)
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property X1 As Integer
        Public Property X2 As Integer
        Public Property Y1 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(ByVal g As Graphics, ByVal pen As Pen)
            g.DrawLine(pen, X1, Y1, X2, Y2)
        End Sub
    End Class

    Public Class OvalShape
        Inherits Shape
        Public Property Location As Point
        Public Property Size As Size

        ''' <summary>
        ''' This stub only strokes the ellipse's outline, while the real OvalShape can also fill its
        ''' interior through fill and back style properties that the stub lacks.
        ''' </summary>
        Friend Overrides Sub Draw(ByVal g As Graphics, ByVal pen As Pen)
            g.DrawEllipse(pen, New Rectangle(Location, Size))
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New ShapeCollection(Me)

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                Using pen As New Pen(s.BorderColor, s.BorderWidth)
                    s.Draw(e.Graphics, pen)
                End Using
            Next
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)
        Private ReadOnly owner As Control

        Friend Sub New(ByVal owner As Control)
            Me.owner = owner
        End Sub

        Public Sub AddRange(ByVal shapes As Shape())
            For Each s As Shape In shapes
                Add(s)
            Next
            owner.Invalidate()
        End Sub
    End Class
End Namespace
