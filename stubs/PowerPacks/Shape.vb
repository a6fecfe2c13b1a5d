' Stand-in for Microsoft.VisualBasic.PowerPacks.Shape (Visual Basic Power Packs, not to be had for Mono):
' the base of the shapes a ShapeContainer draws. Only what the designers use: Name, BorderColor,
' BorderWidth, Visible, and the container the shape is drawn on.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Inherits System.ComponentModel.Component

        Private m_Parent As ShapeContainer
        Private m_BorderColor As Color = SystemColors.WindowText
        Private m_BorderWidth As Integer = 1
        Private m_Visible As Boolean = True

        Public Property Name As String

        Public ReadOnly Property Parent As ShapeContainer
            Get
                Return m_Parent
            End Get
        End Property

        Public Property BorderColor As Color
            Get
                Return m_BorderColor
            End Get
            Set(ByVal value As Color)
                m_BorderColor = value
                Invalidate()
            End Set
        End Property

        Public Property BorderWidth As Integer
            Get
                Return m_BorderWidth
            End Get
            Set(ByVal value As Integer)
                m_BorderWidth = value
                Invalidate()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return m_Visible
            End Get
            Set(ByVal value As Boolean)
                m_Visible = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Redraws the container the shape is on.</summary>
        Public Sub Invalidate()
            If m_Parent IsNot Nothing Then m_Parent.Invalidate()
        End Sub

        ''' <summary>Draws the shape in the container's client coordinates.</summary>
        Protected Friend MustOverride Sub Draw(ByVal g As Graphics)

        Friend Sub SetParent(ByVal container As ShapeContainer)
            m_Parent = container
        End Sub

    End Class

End Namespace
