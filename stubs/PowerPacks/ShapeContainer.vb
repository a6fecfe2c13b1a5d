' Stand-in for Microsoft.VisualBasic.PowerPacks.ShapeContainer and ShapeCollection (Visual Basic Power
' Packs, not to be had for Mono): a transparent control laid over its parent that draws the shapes
' added to Shapes.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    ''' <summary>
    ''' Draws every visible shape of Shapes in list order when painted, over a transparent
    ''' background. ShapeCollection keeps a shape in one container at a time: Add moves it from its
    ''' old container and ignores duplicates, and Remove clears its Parent.
    ''' </summary>
    Public Class ShapeContainer
        Inherits UserControl

        Private ReadOnly m_Shapes As ShapeCollection

        Public Sub New()
            m_Shapes = New ShapeCollection(Me)
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.Transparent
        End Sub

        Public ReadOnly Property Shapes As ShapeCollection
            Get
                Return m_Shapes
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In m_Shapes
                If s.Visible Then s.Draw(e.Graphics)
            Next
        End Sub

    End Class

    Public Class ShapeCollection
        Implements IEnumerable

        Private ReadOnly m_Owner As ShapeContainer
        Private ReadOnly m_List As New List(Of Shape)

        Friend Sub New(ByVal owner As ShapeContainer)
            m_Owner = owner
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return m_List.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Shape
            Get
                Return m_List(index)
            End Get
        End Property

        Public Sub Add(ByVal value As Shape)
            If m_List.Contains(value) Then Return
            If value.Parent IsNot Nothing AndAlso value.Parent IsNot m_Owner Then value.Parent.Shapes.Remove(value)
            m_List.Add(value)
            value.SetParent(m_Owner)
            m_Owner.Invalidate()
        End Sub

        Public Sub AddRange(ByVal shapes As Shape())
            For Each s As Shape In shapes
                Add(s)
            Next
        End Sub

        Public Sub Remove(ByVal value As Shape)
            If m_List.Remove(value) Then
                value.SetParent(Nothing)
                m_Owner.Invalidate()
            End If
        End Sub

        Public Function Contains(ByVal value As Shape) As Boolean
            Return m_List.Contains(value)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return m_List.GetEnumerator()
        End Function

    End Class

End Namespace
