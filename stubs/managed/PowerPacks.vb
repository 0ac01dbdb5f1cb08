' Stand-in for Microsoft.VisualBasic.PowerPacks (ShapeContainer, Shape, LineShape), which is not
' available here. Only the members the forms use. The container draws its lines on its parent's
' surface and stays hidden itself, so it neither covers nor takes clicks from the parent's controls.
Namespace Microsoft.VisualBasic.PowerPacks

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
            ' Always one pixel wide in the control text colour: this stub has no BorderColor,
            ' BorderWidth or BorderStyle, which LineShape offers.
            g.DrawLine(SystemPens.ControlText, X1, Y1, X2, Y2)
        End Sub
    End Class

    Public Class ShapeCollection
        Private ReadOnly owner As ShapeContainer
        Private ReadOnly items As New List(Of Shape)

        Friend Sub New(ByVal container As ShapeContainer)
            owner = container
        End Sub

        Public Sub AddRange(ByVal shapes As Shape())
            items.AddRange(shapes)
            owner.RedrawParent()
        End Sub

        Friend ReadOnly Property All As List(Of Shape)
            Get
                Return items
            End Get
        End Property
    End Class

    Public Class ShapeContainer
        Inherits Control

        Private host As Control

        Public Sub New()
            Shapes = New ShapeCollection(Me)
            MyBase.Visible = False
        End Sub

        Public ReadOnly Property Shapes As ShapeCollection

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            If host IsNot Nothing Then RemoveHandler host.Paint, AddressOf PaintShapes
            host = Parent
            If host IsNot Nothing Then AddHandler host.Paint, AddressOf PaintShapes
            RedrawParent()
        End Sub

        Protected Overrides Sub SetVisibleCore(ByVal value As Boolean)
            MyBase.SetVisibleCore(False)
        End Sub

        Friend Sub RedrawParent()
            If host IsNot Nothing Then host.Invalidate()
        End Sub

        Private Sub PaintShapes(ByVal sender As Object, ByVal e As PaintEventArgs)
            For Each s As Shape In Shapes.All
                s.Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
