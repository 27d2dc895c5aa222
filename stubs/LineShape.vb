' Replacement for the PowerPacks line shapes (not to be had here), written for this program from
' its callers in Linha and F_Principal: only the members they use.

''' <summary>
''' A straight line from (X1, Y1) to (X2, Y2) in its container's coordinates, drawn in BorderColor.
''' </summary>
Public Class LineShape
    Inherits Shape

    Private start, finish As Point

    Public Property X1 As Integer
        Get
            Return start.X
        End Get
        Set(ByVal value As Integer)
            start.X = value
            Repaint()
        End Set
    End Property

    Public Property Y1 As Integer
        Get
            Return start.Y
        End Get
        Set(ByVal value As Integer)
            start.Y = value
            Repaint()
        End Set
    End Property

    Public Property X2 As Integer
        Get
            Return finish.X
        End Get
        Set(ByVal value As Integer)
            finish.X = value
            Repaint()
        End Set
    End Property

    Public Property Y2 As Integer
        Get
            Return finish.Y
        End Get
        Set(ByVal value As Integer)
            finish.Y = value
            Repaint()
        End Set
    End Property

    Friend Overrides Sub Draw(ByVal g As Graphics)
        Using pen As New Pen(BorderColor)
            g.DrawLine(pen, start, finish)
        End Using
    End Sub

End Class
