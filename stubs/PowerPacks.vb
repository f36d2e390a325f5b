' Stand-in for Microsoft.VisualBasic.PowerPacks, which is not to be had here. It holds only what
' FolderOrganizerInternalDataModificationForm.Designer.vb uses: a ShapeContainer that paints its
' rectangles filled in their colours, and RectangleShape with FillColor, FillStyle, Location,
' Name and Size. A change of Location or Size repaints the container.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public Enum FillStyle
        Transparent
        Solid
    End Enum

    Public MustInherit Class Shape
        Private _Location As Point
        Private _Size As Size
        Public Name As String
        Public FillColor As Color
        Public FillStyle As FillStyle = FillStyle.Transparent
        Friend Parent As ShapeContainer

        Public Property Location As Point
            Get
                Return _Location
            End Get
            Set(ByVal value As Point)
                _Location = value
                If Parent IsNot Nothing Then Parent.Invalidate()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return _Size
            End Get
            Set(ByVal value As Size)
                _Size = value
                If Parent IsNot Nothing Then Parent.Invalidate()
            End Set
        End Property

        Friend MustOverride Sub Draw(ByVal Graphics As Graphics)
    End Class

    Public Class RectangleShape
        Inherits Shape

        Friend Overrides Sub Draw(ByVal Graphics As Graphics)
            Dim Bounds As New Rectangle(Location, Size)
            If FillStyle = FillStyle.Solid Then
                Using Brush As New SolidBrush(FillColor)
                    Graphics.FillRectangle(Brush, Bounds)
                End Using
            End If
            Graphics.DrawRectangle(Pens.Black, Bounds)
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)
        Private ReadOnly Owner As ShapeContainer

        Friend Sub New(ByVal Owner As ShapeContainer)
            Me.Owner = Owner
        End Sub

        Public Sub AddRange(ByVal Shapes As Shape())
            For Each Item As Shape In Shapes
                Add(Item)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal Index As Integer, ByVal Item As Shape)
            Item.Parent = Owner
            MyBase.InsertItem(Index, Item)
            Owner.Invalidate()
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits UserControl
        Public ReadOnly Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
            DoubleBuffered = True
        End Sub

        ''' <summary>
        ''' The first shape lies on top, so the list is painted from its end.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Index = Shapes.Count - 1 To 0 Step -1
                Shapes(Index).Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
