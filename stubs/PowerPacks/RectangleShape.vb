' Stand-in for Microsoft.VisualBasic.PowerPacks.RectangleShape (Visual Basic Power Packs, not to be had
' for Mono): the outline of a rectangle at Location with Size in its ShapeContainer's client coordinates,
' drawn in BorderColor. The designers set Location and Size through resources.ApplyResources.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public Class RectangleShape
        Inherits Shape

        Private m_Location As Point
        Private m_Size As Size = New Size(75, 23)

        Public Property Location As Point
            Get
                Return m_Location
            End Get
            Set(ByVal value As Point)
                m_Location = value
                Invalidate()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return m_Size
            End Get
            Set(ByVal value As Size)
                m_Size = value
                Invalidate()
            End Set
        End Property

        Protected Friend Overrides Sub Draw(ByVal g As Graphics)
            Using p As New Pen(BorderColor, BorderWidth)
                g.DrawRectangle(p, m_Location.X, m_Location.Y, m_Size.Width, m_Size.Height)
            End Using
        End Sub

    End Class

End Namespace
