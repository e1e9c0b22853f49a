' Stand-in for Microsoft.VisualBasic.PowerPacks (ShapeContainer, Shape, LineShape), which is not
' on this machine: the container draws its LineShapes as lines on its parent's area.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks
    Public MustInherit Class Shape
        Public Property Name As String
        ''' <summary>
        ''' In this stub nothing ever raises Click, unlike PowerPacks, where clicking a shape raises
        ''' it.
        ''' </summary>
        Public Event Click As EventHandler
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New ShapeCollection(Me)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s In Shapes.Items
                Dim l = TryCast(s, LineShape)
                If l IsNot Nothing Then e.Graphics.DrawLine(Pens.Black, l.X1, l.Y1, l.X2, l.Y2)
            Next
        End Sub
    End Class

    Public Class ShapeCollection
        Friend ReadOnly Items As New List(Of Shape)
        Private ReadOnly owner As ShapeContainer

        Friend Sub New(owner As ShapeContainer)
            Me.owner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            Items.AddRange(shapes)
            owner.Invalidate()
        End Sub
    End Class
End Namespace
