' Shows sixteen alarm flags as a control that switches between a small colour tile and a larger
' view of oval lamps. Flags 0 to 7 show red and flags 8 to 15 show gold. The Sz setter picks the
' layout and the State setter repaints it; both apply the same colour rules. SetLed and the clear
' button change the flags and then go through State, so the display is refreshed after every
' change.
Imports Microsoft.VisualBasic.PowerPacks

Public Class RlyAuxTf
    Private mSz As Boolean
    Private mState As Boolean
    ''' <summary>
    ''' Alarm flags indexed by the oval shapes' Tag values. Only indices 0 to 15 are read or
    ''' cleared.
    ''' </summary>
    Private mLed(16) As Boolean
    Private mRc As String
    Private mYc As String
    Private mBc As String
    Private mRv As String
    Private mYv As String
    Private mBv As String
    Private mKm As String
    '
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' When collapsed, this expands by reusing the panel click. Otherwise it collapses and
        ' shows the overlay panel again.
        If Sz = False Then
            Panel1_Click(sender, e)
            Exit Sub
        End If
        Sz = False
        Panel1.Visible = True
        Exit Sub
    End Sub
    '
    Public Property Sz() As Boolean
        Get
            Return mSz
        End Get
        Set(ByVal value As Boolean)
            Dim ob As Object
            mSz = value
            ' Collapsed view is a 52-by-52 tile. Its colour comes from the first set flag, and any
            ' red flag beats any gold one. Example: with flags 3 and 10 set the tile turns red;
            ' with only flag 10 set it turns gold.
            If mSz = False Then
                Me.Width = 52
                Me.Height = 52
                ' Keeps the button 8 pixels from the right edge in both sizes.
                Button1.Left = Me.Width - Button1.Width - 8
                Button1.Top = 1
                If State Then
                    For x As Integer = 0 To 7
                        If mLed(x) Then
                            Me.BackColor = Color.Red
                            Panel1.BackColor = Color.Red
                            ' Stops at the first lit flag, so the gold loop runs only when no red
                            ' flag is set.
                            Exit Property
                        End If
                    Next x
                    For x As Integer = 8 To 15
                        If mLed(x) Then
                            Me.BackColor = Color.Gold
                            Panel1.BackColor = Color.Gold
                            Exit Property
                        End If
                    Next x
                Else
                    Me.BackColor = Color.LightGray
                    Panel1.BackColor = Color.LightGray
                End If
                Exit Property
            End If
            Me.Width = 450
            Me.Height = 245
            Button1.Left = Me.Width - Button1.Width - 8
            Button1.Top = 1
            Me.BackColor = Color.LightGray
            ' Expanded view paints each oval from its own flag, using the Tag both as the index
            ' and to choose red (below 8) or gold. Other shapes are skipped.
            For Each ob In ShapeContainer1.Shapes
                If TypeOf (ob) Is OvalShape Then
                    If mLed(DirectCast(ob, Shape).Tag) Then
                        If DirectCast(ob, Shape).Tag < 8 Then
                            DirectCast(ob, OvalShape).FillColor = Color.Red
                            DirectCast(ob, OvalShape).FillStyle = FillStyle.Solid
                        Else
                            DirectCast(ob, OvalShape).FillColor = Color.Gold
                            DirectCast(ob, OvalShape).FillStyle = FillStyle.Solid
                        End If
                    Else
                        DirectCast(ob, OvalShape).FillColor = Color.LightGray
                        DirectCast(ob, OvalShape).FillStyle = FillStyle.Solid
                    End If
                End If
            Next ob
        End Set
    End Property
    '
    Public Property State() As Boolean
        Get
            Return mState
        End Get
        Set(ByVal value As Boolean)
            Dim shp As Shape
            Dim x As Integer
            mState = value
            ' Mirrors the colour rules of the Sz setter, so a state change repaints whichever
            ' layout is showing.
            If Sz = False Then
                If value Then
                    For x = 0 To 7
                        If mLed(x) Then
                            Me.BackColor = Color.Red
                            Panel1.BackColor = Color.Red
                            Exit Property
                        End If
                    Next x
                    For x = 8 To 15
                        If mLed(x) Then
                            Me.BackColor = Color.Gold
                            Panel1.BackColor = Color.Gold
                            Exit Property
                        End If
                    Next x
                Else
                    Me.BackColor = Color.LightGray
                    Panel1.BackColor = Color.LightGray
                End If
                Exit Property
            End If
            For Each shp In ShapeContainer1.Shapes
                If TypeOf (shp) Is OvalShape Then
                    If mLed(shp.Tag) Then
                        If shp.Tag < 8 Then
                            DirectCast(shp, OvalShape).FillColor = Color.Red
                            DirectCast(shp, OvalShape).FillStyle = FillStyle.Solid
                        Else
                            DirectCast(shp, OvalShape).FillColor = Color.Gold
                            DirectCast(shp, OvalShape).FillStyle = FillStyle.Solid
                        End If
                    Else
                        DirectCast(shp, OvalShape).FillColor = Color.LightGray
                        DirectCast(shp, OvalShape).FillStyle = FillStyle.Solid
                        Panel1.BackColor = Color.LightGray
                    End If
                End If
            Next shp
        End Set
    End Property
    '
    Public Sub SetLed(ByVal value As Integer)
        ' Raises State, which repaints at once. Flags are only ever cleared together by the clear
        ' button.
        mLed(value) = True
        State = True
    End Sub
    '
    Public Function GetLed(ByVal value As Integer) As Boolean
        Return mLed(value)
    End Function
    '
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Clears every flag before State is set false, so the repaint shows them all unlit.
        For x As Integer = 0 To 15
            mLed(x) = False
        Next x
        State = False
        ' Resets the control background, which the State setter leaves unchanged in the expanded
        ' view.
        Me.BackColor = Color.LightGray
    End Sub
    '
    Private Sub Panel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.Click, Label4.Click
        ' Expands, hides the overlay panel and brings the control to the front, so the larger view
        ' is not covered by nearby controls.
        Sz = True
        Panel1.Visible = False
        Me.BringToFront()
    End Sub
    '
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Sz = False
    End Sub

End Class
