''' <summary>
''' Draws a two-input indicator: an oval base with three line shapes, LnH, LnV and LnO, whose
''' visibility shows the pair of Boolean inputs. Both inputs true shows LnH and LnV, both false
''' shows only LnO, InputOn alone shows LnH and InputOff alone shows LnV. Each setter recomputes all
''' three lines from its new value and the other stored input, so either may be set first.
''' IndicatorColor reads and writes the oval's back colour directly. Clicking the oval arms a
''' self-test that Timer1 runs: one tick draws a different line pattern, and the next tick reapplies
''' the stored inputs through the setters.
''' </summary>
Public Class SemaphoreH

#Region "Локальные переменные"

    'Локальные переменные для определения выводимого цвета индикатора
    Private mInputOn As Boolean
    Private mInputOff As Boolean
    Private mIndicatorColor As System.Drawing.Color

    'Локальные переменные для самотестирования индикатора
    Dim TestStart As Boolean  'Запускает автоматическое самотестирование при старте процедуры
    ''' <summary>
    ''' Only ever 0 or 1 here: at 0 the next armed tick draws the test pattern, at 1 it restores the
    ''' real display and resets the test.
    ''' </summary>
    Dim Tick As Integer       'Счётчик тактов для реализации конечного автомата 
    'Для хранения временных состояний вывода индикатора
    Dim tmpOn As Boolean
    ''' <summary>
    ''' The tmpOn/tmpOff snapshot only chooses the test pattern; restoring uses mInputOn and
    ''' mInputOff instead.
    ''' </summary>
    Dim tmpOff As Boolean

#End Region

#Region "Свойства и методы"

    'Включение или выключение показа
    Public Property InputOn()
        Get
            Return mInputOn
        End Get
        Set(ByVal value)
            ' Both inputs on gives the cross of LnH and LnV.
            If value = True And InputOff = True Then
                Me.LnH.Visible = True
                Me.LnV.Visible = True
                Me.LnO.Visible = False
                mInputOn = value
            Else
                ' Both off: only LnO shows.
                If value = False And Not mInputOff Then
                    Me.LnH.Visible = False
                    Me.LnV.Visible = False
                    Me.LnO.Visible = True
                Else
                    ' Exactly one input is on here: InputOff alone (value False) shows LnV,
                    ' InputOn alone shows LnH.
                    If value = False Then
                        Me.LnV.Visible = True
                        Me.LnH.Visible = False
                    Else
                        Me.LnV.Visible = False
                        Me.LnH.Visible = True
                    End If
                    Me.LnO.Visible = False
                End If
                mInputOn = value
            End If
        End Set
    End Property

    'Включение или выключение показа
    Public Property InputOff()
        Get
            Return mInputOff
        End Get
        Set(ByVal value)
            ' Same table as the InputOn setter, seen from the other input: if InputOn is already
            ' true, setting InputOff to True gives the cross.
            If InputOn = True And value = True Then
                Me.LnH.Visible = True
                Me.LnV.Visible = True
                Me.LnO.Visible = False
                mInputOff = value
            Else
                If InputOn = False And value = False Then
                    Me.LnH.Visible = False
                    Me.LnV.Visible = False
                    Me.LnO.Visible = True
                Else
                    ' InputOn alone shows LnH, InputOff alone shows LnV, matching the InputOn
                    ' setter.
                    If value = False Then
                        Me.LnH.Visible = True
                        Me.LnV.Visible = False
                    Else
                        Me.LnH.Visible = False
                        Me.LnV.Visible = True
                    End If
                    Me.LnO.Visible = False
                End If
                mInputOff = value
            End If
        End Set
    End Property

    'Цвет
    Public Property IndicatorColor()
        Get
            ' The colour lives on the oval itself, so it is read back from there rather than from
            ' a field.
            Return Me.OvalShapeBase.BackColor
        End Get
        Set(ByVal value)
            Me.OvalShapeBase.BackColor = value
        End Set
    End Property

#End Region

#Region "Методы"

    Public Sub New()

        ' Этот вызов является обязательным.
        InitializeComponent()
        Me.OvalShapeBase.SendToBack()
        Me.OvalShapeBase.SendToBack()
        Me.LnH.Visible = False
        Me.LnV.Visible = False
        ' With both inputs false the setters leave only LnO visible.
        Me.InputOn = False
        Me.InputOff = False
        ' Добавьте все инициализирующие действия после вызова InitializeComponent().

    End Sub

    Private Sub OvalShapeBase_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OvalShapeBase.Click
        ' Tick goes back to 0 so the next timer tick starts a fresh test even if one was already
        ' underway.
        TestStart = True
        Tick = 0
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        'Проверка самотестирования
        If TestStart = True Then
            If Tick = 0 Then
                'Сохраняем текущее состояния
                tmpOff = Me.InputOff
                tmpOn = Me.InputOn
                'Добавляем черточки для характерного внешнего вида
                If (tmpOn = False And tmpOff = False) Or (tmpOn = True And tmpOff = True) Then
                    If tmpOn = False And tmpOff = False Then
                        Me.LnO.Visible = False
                        Me.LnH.Visible = False
                        Me.LnV.Visible = True
                    Else
                        Me.LnO.Visible = True
                        Me.LnH.Visible = False
                        Me.LnV.Visible = False
                    End If
                Else
                    If tmpOn = False Then
                        Me.LnH.Visible = True
                        Me.LnV.Visible = False
                    Else
                        Me.LnH.Visible = False
                        Me.LnV.Visible = True
                    End If
                    Me.LnO.Visible = False
                End If
                Tick = Tick + 1
            Else
                'Восстанавливаем состояния
                Me.InputOn = mInputOn
                Me.InputOff = mInputOff
                'Сбрасываем флаги для корректной работы 
                TestStart = False
                Tick = 0
            End If
        End If
    End Sub

#End Region

End Class
