' Stand-in for Microsoft.VisualBasic.PowerPacks, which no package registry serves: only the line
' shapes that the screens' designers use. A ShapeContainer is a control that holds its Shapes and
' draws each LineShape from (X1, Y1) to (X2, Y2) in its own client coordinates.
Imports System.Collections.ObjectModel

Public MustInherit Class Shape
    Public Property Name As String

    Friend MustOverride Sub Draw(ByVal g As Graphics)
End Class

Public Class LineShape
    Inherits Shape

    Public Property X1 As Integer
    Public Property Y1 As Integer
    Public Property X2 As Integer
    Public Property Y2 As Integer

    Friend Overrides Sub Draw(ByVal g As Graphics)
        g.DrawLine(Pens.Black, X1, Y1, X2, Y2)
    End Sub
End Class

Public Class ShapeCollection
    Inherits Collection(Of Shape)

    Public Sub AddRange(ByVal shapes As Shape())
        For Each item As Shape In shapes
            Add(item)
        Next
    End Sub
End Class

Public Class ShapeContainer
    Inherits UserControl

    Public ReadOnly Property Shapes As New ShapeCollection

    Public Sub New()
        ' The container covers the lines' area of its parent, so it is drawn see-through.
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        BackColor = Color.Transparent
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each item As Shape In Shapes
            item.Draw(e.Graphics)
        Next
    End Sub
End Class
