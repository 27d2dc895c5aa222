' Replacement for the PowerPacks line shapes (not to be had here), written for this program from
' its callers in Linha and F_Principal: only the members they use.

''' <summary>
''' A shape drawn by its ShapeContainer; changing how it looks repaints the container at once.
''' </summary>
Public MustInherit Class Shape

    Private shown As Boolean = True
    Private lineColor As Color = Color.Black

    Public Property Name As String
    Public Property Cursor As Cursor
    Public Property SelectionColor As Color

    Friend Property Parent As ShapeContainer

    Public Property Visible As Boolean
        Get
            Return shown
        End Get
        Set(ByVal value As Boolean)
            shown = value
            Repaint()
        End Set
    End Property

    Public Property BorderColor As Color
        Get
            Return lineColor
        End Get
        Set(ByVal value As Color)
            lineColor = value
            Repaint()
        End Set
    End Property

    Protected Sub Repaint()
        If Parent IsNot Nothing Then Parent.Invalidate()
    End Sub

    Friend MustOverride Sub Draw(ByVal g As Graphics)

End Class
