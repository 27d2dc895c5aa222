' Replacement for the PowerPacks line shapes (not to be had here), written for this program from
' its callers in Linha and F_Principal: only the members they use.

''' <summary>
''' A control that holds shapes and paints them over its own background.
''' </summary>
Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Property Shapes As ShapeCollection

    Public Sub New()
        Shapes = New ShapeCollection(Me)
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint, True)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each item As Shape In Shapes
            If item.Visible Then item.Draw(e.Graphics)
        Next
    End Sub

End Class

''' <summary>
''' The shapes of one container; a shape added here repaints that container when it changes.
''' </summary>
Public Class ShapeCollection
    Inherits System.Collections.ObjectModel.Collection(Of Shape)

    Private ReadOnly owner As ShapeContainer

    Friend Sub New(ByVal owner As ShapeContainer)
        Me.owner = owner
    End Sub

    Public Sub AddRange(ByVal items As Shape())
        For Each item As Shape In items
            Add(item)
        Next
    End Sub

    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Shape)
        MyBase.InsertItem(index, item)
        item.Parent = owner
        owner.Invalidate()
    End Sub

End Class
