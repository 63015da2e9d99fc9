''' <summary>
''' Shows a meter for three-phase currents in one of three modes: the R, Y and B currents as
''' numbers, the MVA, MW and MVAR values as numbers, or a scrolling trend of the last 300 current
''' samples. Each RefreshData call pushes one sample into the rolling buffers whatever the mode, so
''' switching to the trend shows history already gathered. The MfmState setter lays out the labels
''' and resizes the control for each mode, and Button1 cycles through the modes. CTR must be set
''' before the trend is drawn, since it fixes the vertical scale.
''' </summary>
Public Class Mfm
    Private mMfmState As Integer
    Private mCtr As Double

    ''' <summary>
    ''' Amperes per trend pixel, derived from CTR; it stays zero until CTR is assigned.
    ''' </summary>
    Private ZoomIn As Double
    Private TopMargin As Integer = 27
    Private BottomMargin As Integer = 5
    Private LeftMargin As Integer = 20
    Private RightMargin As Integer = 3
    Private MyFont As New Font("Arial", 8)

    Private MaxA As Double
    ''' <summary>
    ''' Rolling sample buffers, one per phase; index 299 holds the newest sample and index 0 the
    ''' oldest one shown.
    ''' </summary>
    Private AmpR(300) As Double
    Private AmpY(300) As Double
    Private AmpB(300) As Double

    Private MW As Double

    Private Mvar As Double

    Private Mva As Double

    Public Sub RefreshData(ByVal r As Double, ByVal y As Double, ByVal b As Double, ByVal va As Double, ByVal m As Double, ByVal vr As Double)
        Dim MyDraw As Graphics
        Dim TrendBitmap As Bitmap
        Dim ZoomR As Double
        Dim ZoomY As Double
        Dim ZoomB As Double
        Dim Count As Integer

        ' Shifts every sample one slot toward index 0, dropping the oldest, before the new reading
        ' goes in at 299.
        For Count = 1 To 299
            AmpR(Count - 1) = AmpR(Count)
            AmpY(Count - 1) = AmpY(Count)
            AmpB(Count - 1) = AmpB(Count)
        Next
        AmpR(299) = r
        AmpY(299) = y
        AmpB(299) = b

        Mva = va
        MW = m
        Mvar = vr

        ' Only the current mode's display is updated, while the buffers and stored values change
        ' in every mode.
        If MfmState = 0 Then
            LblVal1.Text = r
            LblVal2.Text = y
            LblVal3.Text = b

        End If

        If MfmState = 1 Then
            LblVal1.Text = va
            LblVal2.Text = m
            LblVal3.Text = vr
        End If

        If MfmState = 2 Then
            MyDraw = Me.CreateGraphics
            MyDraw.DrawLine(Pens.Black, LeftMargin, TopMargin, LeftMargin, Me.Height)
            MyDraw.DrawLine(Pens.Black, Me.Width - RightMargin, TopMargin, Me.Width - RightMargin, Me.Height)
            MyDraw.DrawLine(Pens.Magenta, 0, Me.Height - BottomMargin, Me.Width, Me.Height - BottomMargin)
            ' At the trend size of 330 by 150 the bitmap is 307 by 118 pixels, wide enough for all
            ' 300 samples at one column each.
            TrendBitmap = New Bitmap(Me.Width - LeftMargin - RightMargin, Me.Height - TopMargin - BottomMargin)

            ' The full-scale label is rounded to tens from the plot height the trend is drawn at.
            ' At height 150 with CTR 400 it gives (150-27-5-4)*5 = 570 A.
            MaxA = (Math.Round(((Me.Height - TopMargin - BottomMargin - 4) * ZoomIn / 10))) * 10
            MyDraw.FillRectangle(Brushes.AliceBlue, LeftMargin + 2, TopMargin + 2, Me.Width - LeftMargin - RightMargin - 4, Me.Height - TopMargin - BottomMargin - 4)
            MyDraw.DrawString(Trim(Str(MaxA)) & "Amp", MyFont, Brushes.Black, LeftMargin + 2, TopMargin + 2)
            ' Half-scale line; at height 150 it sits at y = 27 + 118 \ 2 = 86.
            MyDraw.DrawLine(Pens.Black, LeftMargin, TopMargin + (Me.Height - TopMargin - BottomMargin) \ 2, Me.Width - RightMargin, TopMargin + (Me.Height - TopMargin - BottomMargin) \ 2)
            For Count = 0 To 299
                ' Zero or negative readings are not plotted. With CTR 400, a 200 A reading is 40
                ' pixels up, so rows 77, 78 and 79 of the 118-pixel bitmap are coloured, giving a
                ' trace three pixels thick.
                If AmpR(Count) > 0 Then
                    ZoomR = AmpR(Count) / ZoomIn
                    PlotPixel(TrendBitmap, Count, TrendBitmap.Height - ZoomR - 1, Color.Red)
                    PlotPixel(TrendBitmap, Count, TrendBitmap.Height - ZoomR, Color.Red)
                    PlotPixel(TrendBitmap, Count, TrendBitmap.Height - ZoomR + 1, Color.Red)
                End If

                If AmpY(Count) > 0 Then
                    ZoomY = AmpY(Count) / ZoomIn
                    PlotPixel(TrendBitmap, Count, TrendBitmap.Height - ZoomY - 1, Color.Orange)
                    PlotPixel(TrendBitmap, Count, TrendBitmap.Height - ZoomY, Color.Orange)
                    PlotPixel(TrendBitmap, Count, TrendBitmap.Height - ZoomY + 1, Color.Orange)
                End If

                If AmpB(Count) > 0 Then
                    ZoomB = AmpB(Count) / ZoomIn
                    PlotPixel(TrendBitmap, Count, TrendBitmap.Height - ZoomB - 1, Color.Blue)
                    PlotPixel(TrendBitmap, Count, TrendBitmap.Height - ZoomB, Color.Blue)
                    PlotPixel(TrendBitmap, Count, TrendBitmap.Height - ZoomB + 1, Color.Blue)
                End If

            Next
            MyDraw.DrawImage(TrendBitmap, LeftMargin + 2, TopMargin + 2)
            TrendBitmap.Dispose()
            MyDraw.Dispose()

        End If
    End Sub

    ''' <summary>
    ''' Drops points that are NaN or that would round outside the bitmap rows; CInt rounds to
    ''' nearest, so -0.4 lands on row 0. The column is not checked and depends on the caller passing
    ''' 0 to 299.
    ''' </summary>
    Private Sub PlotPixel(ByVal bmp As Bitmap, ByVal x As Integer, ByVal y As Double, ByVal c As Color)
        If Double.IsNaN(y) OrElse y < -0.5 OrElse y >= bmp.Height - 0.5 Then Exit Sub
        bmp.SetPixel(x, CInt(y), c)
    End Sub


    Public Property MfmState() As Integer
        Get
            Return mMfmState
        End Get
        Set(ByVal value As Integer)
            mMfmState = value

            ' Each mode sets the heading, label visibility and control size, then right-aligns
            ' Button1 5 pixels from the edge and stretches LineShape1 across the width. Values
            ' other than 0 to 2 only store the number.
            If mMfmState = 0 Then
                LblHeading.Text = "Ampere"
                LblNm1.Visible = True
                LblNm2.Visible = True
                LblNm3.Visible = True
                LblVal1.Visible = True
                LblVal2.Visible = True
                LblVal3.Visible = True
                LblNm1.Text = "R-Ph"
                LblNm2.Text = "Y-Ph"
                LblNm3.Text = "B-Ph"

                Me.Width = 145
                Me.Height = 125
                Button1.Left = Me.Width - Button1.Width - 5
                LineShape1.X2 = Me.Width
            End If

            If mMfmState = 1 Then
                LblHeading.Text = "MW and MVAR"
                LblNm1.Visible = True
                LblNm2.Visible = True
                LblNm3.Visible = True
                LblVal1.Visible = True
                LblVal2.Visible = True
                LblVal3.Visible = True
                LblNm1.Text = "MVA"
                LblNm2.Text = "MW"
                LblNm3.Text = "MVAR"

                Me.Width = 145
                Me.Height = 125
                Button1.Left = Me.Width - Button1.Width - 5
                LineShape1.X2 = Me.Width
            End If

            ' The trend mode enlarges the control to 330 by 150, the size at which the 300 samples
            ' fit across the plot area.
            If mMfmState = 2 Then

                LblHeading.Text = "Ampere Trend"
                LblNm1.Visible = False
                LblNm2.Visible = False
                LblNm3.Visible = False
                LblVal1.Visible = False
                LblVal2.Visible = False
                LblVal3.Visible = False

                Me.Width = 330
                Me.Height = 150
                Button1.Left = Me.Width - Button1.Width - 5
                LineShape1.X2 = Me.Width

            End If

        End Set
    End Property

    Public Property CTR() As Double
        Get
            Return mCtr
        End Get
        Set(ByVal value As Double)
            mCtr = value
            ' One trend pixel equals CTR / 80 amperes, so CTR 400 gives 5 A per pixel.
            ZoomIn = value / 80
        End Set
    End Property

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Cycles the modes 0, 1, 2 and back to 0. BringToFront lifts the control above its
        ' siblings, which matters once the trend mode has widened it.
        If MfmState < 2 Then
            MfmState += 1
        Else
            MfmState = 0
        End If
        Me.BringToFront()
    End Sub
End Class
