' Stand-in for Microsoft.VisualBasic.PowerPacks, which no registry reached here serves. Written from
' its callers in src/, with only the members they use. The ShapeContainer is no window of its own:
' it paints its shapes on its parent's surface and takes the clicks from it, so that it hides
' nothing that the parent draws.

Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public Enum BackStyle
        Transparent
        Opaque
    End Enum

    Public Enum FillStyle
        Transparent
        Solid
    End Enum

    Public Class ShapeContainer
        Inherits Control

        Private mHost As Control
        Private ReadOnly mShapes As New ShapeCollection(Me)

        Public Sub New()
            ' The real PowerPacks ShapeContainer is a visible control that paints the shapes in
            ' its own window. This one stays hidden, and HostPaint and HostMouseClick use its Left
            ' and Top as offsets on the parent.
            Visible = False
        End Sub

        ''' <summary>The first shape is the front one.</summary>
        Public ReadOnly Property Shapes() As ShapeCollection
            Get
                Return mShapes
            End Get
        End Property

        Friend Sub Redraw()
            If mHost IsNot Nothing Then mHost.Invalidate()
        End Sub

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            If mHost IsNot Nothing Then
                RemoveHandler mHost.Paint, AddressOf HostPaint
                RemoveHandler mHost.MouseClick, AddressOf HostMouseClick
            End If
            mHost = Parent
            If mHost IsNot Nothing Then
                AddHandler mHost.Paint, AddressOf HostPaint
                AddHandler mHost.MouseClick, AddressOf HostMouseClick
            End If
            Redraw()
        End Sub

        Private Sub HostPaint(ByVal sender As Object, ByVal e As PaintEventArgs)
            Dim saved As GraphicsState = e.Graphics.Save()
            e.Graphics.TranslateTransform(Left, Top)
            For i As Integer = mShapes.Count - 1 To 0 Step -1
                If mShapes(i).Visible Then mShapes(i).Draw(e.Graphics)
            Next
            e.Graphics.Restore(saved)
        End Sub

        Private Sub HostMouseClick(ByVal sender As Object, ByVal e As MouseEventArgs)
            Dim p As New Point(e.X - Left, e.Y - Top)
            For Each s As Shape In mShapes
                If s.Visible AndAlso s.HitTest(p) Then
                    s.RaiseClick(e)
                    Exit For
                End If
            Next
        End Sub

        ' Windows Forms' autoscaling reaches the shapes through here.
        Protected Overrides Sub ScaleControl(ByVal factor As SizeF, ByVal specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            For Each s As Shape In mShapes
                s.Scale(factor)
            Next
            Redraw()
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits Collection(Of Shape)

        Private ReadOnly mOwner As ShapeContainer

        Friend Sub New(ByVal owner As ShapeContainer)
            mOwner = owner
        End Sub

        Public Sub AddRange(ByVal shapes As Shape())
            For Each s As Shape In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Shape)
            MyBase.InsertItem(index, item)
            item.Parent = mOwner
            mOwner.Redraw()
        End Sub

        Friend Sub MoveTo(ByVal item As Shape, ByVal front As Boolean)
            Items.Remove(item)
            Items.Insert(If(front, 0, Items.Count), item)
            mOwner.Redraw()
        End Sub
    End Class

    Public MustInherit Class Shape
        Private mVisible As Boolean = True
        Private mBorderColor As Color = SystemColors.WindowText
        Private mBorderStyle As DashStyle = DashStyle.Solid
        Private mBorderWidth As Integer = 1

        Friend Parent As ShapeContainer

        ''' <summary>
        ''' Click is the only event this stub raises. It fires only for the front-most visible shape
        ''' under a click on the host. The real PowerPacks Shape also raises DoubleClick, MouseDown,
        ''' MouseMove and other mouse events.
        ''' </summary>
        Public Event Click(ByVal sender As Object, ByVal e As EventArgs)

        Public Property Name() As String
        Public Property Tag() As Object

        Public Property Visible() As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                SetValue(mVisible, value)
            End Set
        End Property

        Public Property BorderColor() As Color
            Get
                Return mBorderColor
            End Get
            Set(ByVal value As Color)
                SetValue(mBorderColor, value)
            End Set
        End Property

        Public Property BorderStyle() As DashStyle
            Get
                Return mBorderStyle
            End Get
            Set(ByVal value As DashStyle)
                SetValue(mBorderStyle, value)
            End Set
        End Property

        Public Property BorderWidth() As Integer
            Get
                Return mBorderWidth
            End Get
            Set(ByVal value As Integer)
                SetValue(mBorderWidth, value)
            End Set
        End Property

        Public Sub Hide()
            Visible = False
        End Sub

        Public Sub Show()
            Visible = True
        End Sub

        Public Sub BringToFront()
            If Parent IsNot Nothing Then Parent.Shapes.MoveTo(Me, True)
        End Sub

        Public Sub SendToBack()
            If Parent IsNot Nothing Then Parent.Shapes.MoveTo(Me, False)
        End Sub

        ''' <summary>Stores a drawn member and redraws.</summary>
        Protected Sub SetValue(Of T)(ByRef field As T, ByVal value As T)
            field = value
            If Parent IsNot Nothing Then Parent.Redraw()
        End Sub

        Protected Function BorderPen() As Pen
            Return New Pen(mBorderColor, mBorderWidth) With {.DashStyle = mBorderStyle}
        End Function

        Friend Sub RaiseClick(ByVal e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub

        Friend MustOverride Sub Draw(ByVal g As Graphics)
        Friend MustOverride Function HitTest(ByVal p As Point) As Boolean
        Friend MustOverride Sub Scale(ByVal factor As SizeF)
    End Class

    Public Class LineShape
        Inherits Shape

        Private mX1, mY1, mX2, mY2 As Integer

        Public Property X1() As Integer
            Get
                Return mX1
            End Get
            Set(ByVal value As Integer)
                SetValue(mX1, value)
            End Set
        End Property

        Public Property Y1() As Integer
            Get
                Return mY1
            End Get
            Set(ByVal value As Integer)
                SetValue(mY1, value)
            End Set
        End Property

        Public Property X2() As Integer
            Get
                Return mX2
            End Get
            Set(ByVal value As Integer)
                SetValue(mX2, value)
            End Set
        End Property

        Public Property Y2() As Integer
            Get
                Return mY2
            End Get
            Set(ByVal value As Integer)
                SetValue(mY2, value)
            End Set
        End Property

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Using p As Pen = BorderPen()
                g.DrawLine(p, mX1, mY1, mX2, mY2)
            End Using
        End Sub

        ' Within half the line's width of the segment between its ends.
        Friend Overrides Function HitTest(ByVal p As Point) As Boolean
            Dim dx As Double = mX2 - mX1, dy As Double = mY2 - mY1
            Dim lengthSquared As Double = dx * dx + dy * dy
            Dim t As Double = 0
            If lengthSquared > 0 Then t = Math.Max(0, Math.Min(1, ((p.X - mX1) * dx + (p.Y - mY1) * dy) / lengthSquared))
            Dim ex As Double = p.X - (mX1 + t * dx), ey As Double = p.Y - (mY1 + t * dy)
            Return Math.Sqrt(ex * ex + ey * ey) <= BorderWidth / 2.0 + 0.5
        End Function

        Friend Overrides Sub Scale(ByVal factor As SizeF)
            mX1 = CInt(mX1 * factor.Width)
            mX2 = CInt(mX2 * factor.Width)
            mY1 = CInt(mY1 * factor.Height)
            mY2 = CInt(mY2 * factor.Height)
        End Sub
    End Class

    Public Class OvalShape
        Inherits Shape

        Private mLocation As Point
        Private mSize As Size
        Private mBackColor As Color = SystemColors.Control
        Private mBackStyle As BackStyle = BackStyle.Transparent
        Private mFillColor As Color = Color.Black
        Private mFillStyle As FillStyle = FillStyle.Transparent

        Public Property Location() As Point
            Get
                Return mLocation
            End Get
            Set(ByVal value As Point)
                SetValue(mLocation, value)
            End Set
        End Property

        Public Property Size() As Size
            Get
                Return mSize
            End Get
            Set(ByVal value As Size)
                SetValue(mSize, value)
            End Set
        End Property

        Public Property BackColor() As Color
            Get
                Return mBackColor
            End Get
            Set(ByVal value As Color)
                SetValue(mBackColor, value)
            End Set
        End Property

        Public Property BackStyle() As BackStyle
            Get
                Return mBackStyle
            End Get
            Set(ByVal value As BackStyle)
                SetValue(mBackStyle, value)
            End Set
        End Property

        Public Property FillColor() As Color
            Get
                Return mFillColor
            End Get
            Set(ByVal value As Color)
                SetValue(mFillColor, value)
            End Set
        End Property

        Public Property FillStyle() As FillStyle
            Get
                Return mFillStyle
            End Get
            Set(ByVal value As FillStyle)
                SetValue(mFillStyle, value)
            End Set
        End Property

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Dim r As New Rectangle(mLocation, mSize)
            If mBackStyle = BackStyle.Opaque Then
                Using b As New SolidBrush(mBackColor)
                    g.FillEllipse(b, r)
                End Using
            End If
            If mFillStyle = FillStyle.Solid Then
                Using b As New SolidBrush(mFillColor)
                    g.FillEllipse(b, r)
                End Using
            End If
            Using p As Pen = BorderPen()
                g.DrawEllipse(p, r)
            End Using
        End Sub

        ' Inside the ellipse drawn in the shape's rectangle.
        Friend Overrides Function HitTest(ByVal p As Point) As Boolean
            If mSize.Width <= 0 OrElse mSize.Height <= 0 Then Return False
            Dim rx As Double = mSize.Width / 2.0, ry As Double = mSize.Height / 2.0
            Dim dx As Double = (p.X - mLocation.X - rx) / rx, dy As Double = (p.Y - mLocation.Y - ry) / ry
            Return dx * dx + dy * dy <= 1
        End Function

        Friend Overrides Sub Scale(ByVal factor As SizeF)
            mLocation = New Point(CInt(mLocation.X * factor.Width), CInt(mLocation.Y * factor.Height))
            mSize = New Size(CInt(mSize.Width * factor.Width), CInt(mSize.Height * factor.Height))
        End Sub
    End Class

End Namespace
