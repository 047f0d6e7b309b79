' Stand-in for Microsoft.VisualBasic.PowerPacks (Visual Basic Power Packs), which is not to be
' had here. Only what the program's designer code uses: ShapeContainer (a control holding the
' shapes), Shape, RectangleShape, LineShape and BackStyle. The container paints its rectangles
' as plain outlines (filled when opaque) and its lines as plain lines onto its parent, beneath the
' parent's controls, and is itself hidden and of no size, so every click reaches the controls (as
' the real one lets them through); the shapes do nothing else.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    Public Enum BackStyle
        Transparent = 0
        Opaque = 1
    End Enum

    ''' <summary>A shape drawn by its ShapeContainer.</summary>
    Public MustInherit Class Shape
        Inherits Component

        Private m_Parent As ShapeContainer

        Public Property Name As String = ""

        Friend Sub SetParent(value As ShapeContainer)
            m_Parent = value
        End Sub

        Protected Sub Repaint()
            If m_Parent IsNot Nothing Then m_Parent.Repaint()
        End Sub

        Friend MustOverride Sub Draw(g As Graphics, foreColor As Color)
    End Class

    Public Class RectangleShape
        Inherits Shape

        Private m_Location As Point
        Private m_Size As New Size(75, 23)
        Private m_CornerRadius As Integer
        Private m_BackColor As Color = SystemColors.Control
        Private m_BackStyle As BackStyle = BackStyle.Transparent

        Public Property Location As Point
            Get
                Return m_Location
            End Get
            Set(value As Point)
                m_Location = value
                Repaint()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return m_Size
            End Get
            Set(value As Size)
                m_Size = value
                Repaint()
            End Set
        End Property

        Public Property CornerRadius As Integer
            Get
                Return m_CornerRadius
            End Get
            Set(value As Integer)
                m_CornerRadius = value
                Repaint()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return m_BackColor
            End Get
            Set(value As Color)
                m_BackColor = value
                Repaint()
            End Set
        End Property

        Public Property BackStyle As BackStyle
            Get
                Return m_BackStyle
            End Get
            Set(value As BackStyle)
                m_BackStyle = value
                Repaint()
            End Set
        End Property

        Friend Overrides Sub Draw(g As Graphics, foreColor As Color)
            Dim r As New Rectangle(m_Location, m_Size)
            If r.Width <= 0 OrElse r.Height <= 0 Then Exit Sub
            Using path As GraphicsPath = Outline(r)
                If m_BackStyle = BackStyle.Opaque Then
                    Using b As New SolidBrush(m_BackColor)
                        g.FillPath(b, path)
                    End Using
                End If
                Using p As New Pen(foreColor)
                    g.DrawPath(p, path)
                End Using
            End Using
        End Sub

        Private Function Outline(r As Rectangle) As GraphicsPath
            Dim path As New GraphicsPath()
            Dim d As Integer = Math.Min(2 * m_CornerRadius, Math.Min(r.Width, r.Height))
            If d <= 0 Then
                path.AddRectangle(r)
            Else
                path.AddArc(r.X, r.Y, d, d, 180, 90)
                path.AddArc(r.Right - d, r.Y, d, d, 270, 90)
                path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
                path.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
                path.CloseFigure()
            End If
            Return path
        End Function
    End Class

    Public Class LineShape
        Inherits Shape

        Private m_X1, m_Y1, m_X2, m_Y2 As Integer

        Public Property X1 As Integer
            Get
                Return m_X1
            End Get
            Set(value As Integer)
                m_X1 = value
                Repaint()
            End Set
        End Property

        Public Property Y1 As Integer
            Get
                Return m_Y1
            End Get
            Set(value As Integer)
                m_Y1 = value
                Repaint()
            End Set
        End Property

        Public Property X2 As Integer
            Get
                Return m_X2
            End Get
            Set(value As Integer)
                m_X2 = value
                Repaint()
            End Set
        End Property

        Public Property Y2 As Integer
            Get
                Return m_Y2
            End Get
            Set(value As Integer)
                m_Y2 = value
                Repaint()
            End Set
        End Property

        Friend Overrides Sub Draw(g As Graphics, foreColor As Color)
            Using p As New Pen(foreColor)
                g.DrawLine(p, m_X1, m_Y1, m_X2, m_Y2)
            End Using
        End Sub
    End Class

    ''' <summary>The shapes of one ShapeContainer; adding a shape makes the container its parent.</summary>
    Public Class ShapeCollection
        Inherits Collection(Of Shape)

        Private ReadOnly m_Owner As ShapeContainer

        Friend Sub New(owner As ShapeContainer)
            m_Owner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each s As Shape In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Shape)
            MyBase.InsertItem(index, item)
            item.SetParent(m_Owner)
            m_Owner.Repaint()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As Shape)
            Me(index).SetParent(Nothing)
            MyBase.SetItem(index, item)
            item.SetParent(m_Owner)
            m_Owner.Repaint()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).SetParent(Nothing)
            MyBase.RemoveItem(index)
            m_Owner.Repaint()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each s As Shape In Me
                s.SetParent(Nothing)
            Next
            MyBase.ClearItems()
            m_Owner.Repaint()
        End Sub
    End Class

    ''' <summary>
    ''' The control that holds the shapes and paints them, in the order they were added, on its
    ''' parent's background (the parent's controls stay above them and get every click).
    ''' </summary>
    Public Class ShapeContainer
        Inherits UserControl

        Private ReadOnly m_Shapes As ShapeCollection
        Private m_Host As Control

        Public Sub New()
            m_Shapes = New ShapeCollection(Me)
            ' Unlike the Power Packs container, a visible control over its parent whose shapes
            ' take mouse events, this one stays hidden and draws only through its parent's Paint
            ' event, so its shapes get no clicks.
            Visible = False
        End Sub

        Public ReadOnly Property Shapes As ShapeCollection
            Get
                Return m_Shapes
            End Get
        End Property

        ''' <summary>Of no size, so no point of the parent finds it (GetChildAtPoint).</summary>
        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            ' Width and height are always forced to 0 and the asked size is dropped; only Left and
            ' Top still count, as the offset PaintShapes applies to every shape.
            MyBase.SetBoundsCore(x, y, 0, 0, specified)
        End Sub

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            If m_Host IsNot Nothing Then RemoveHandler m_Host.Paint, AddressOf PaintShapes
            m_Host = Parent
            If m_Host IsNot Nothing Then AddHandler m_Host.Paint, AddressOf PaintShapes
            MyBase.OnParentChanged(e)
            Repaint()
        End Sub

        Friend Sub Repaint()
            If m_Host IsNot Nothing Then m_Host.Invalidate()
        End Sub

        Private Sub PaintShapes(sender As Object, e As PaintEventArgs)
            Dim vl_State As Drawing2D.GraphicsState = e.Graphics.Save()
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            e.Graphics.TranslateTransform(Left, Top)
            For Each s As Shape In m_Shapes
                ' Every shape is drawn in the container's ForeColor, while each Power Packs shape
                ' has its own BorderColor, which this stub does not have.
                s.Draw(e.Graphics, ForeColor)
            Next
            e.Graphics.Restore(vl_State)
        End Sub
    End Class

End Namespace
