' Stand-in for Microsoft.VisualBasic.PowerPacks.LineShape (Visual Basic Power Packs, not to be had for Mono):
' a line from (X1, Y1) to (X2, Y2) in its ShapeContainer's client coordinates, drawn in BorderColor.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public Class LineShape
        Inherits Shape

        Private m_X1, m_X2, m_Y1, m_Y2 As Integer

        Public Property X1 As Integer
            Get
                Return m_X1
            End Get
            Set(ByVal value As Integer)
                m_X1 = value
                Invalidate()
            End Set
        End Property

        Public Property X2 As Integer
            Get
                Return m_X2
            End Get
            Set(ByVal value As Integer)
                m_X2 = value
                Invalidate()
            End Set
        End Property

        Public Property Y1 As Integer
            Get
                Return m_Y1
            End Get
            Set(ByVal value As Integer)
                m_Y1 = value
                Invalidate()
            End Set
        End Property

        Public Property Y2 As Integer
            Get
                Return m_Y2
            End Get
            Set(ByVal value As Integer)
                m_Y2 = value
                Invalidate()
            End Set
        End Property

        Protected Friend Overrides Sub Draw(ByVal g As Graphics)
            Using p As New Pen(BorderColor, BorderWidth)
                g.DrawLine(p, m_X1, m_Y1, m_X2, m_Y2)
            End Using
        End Sub

    End Class

End Namespace
