''' <summary>
''' Shows an on/off lamp as Panel1's background image and can make it flash. SetInd lights it and
''' starts Timer1, whose ticks flip State, while ResetInd or a click on Button1 stop the timer and
''' leave the lamp off.
''' </summary>
Public Class Indication
    'Private variables
    Private mState As Boolean
    Private mOffPic As String = "Off.png"
    Private mOnPic As String = "On.png"


    Public Property State() As Boolean
        Get
            Return mState
        End Get
        Set(ByVal value As Boolean)
            mState = value
            ' Each assignment replaces the image, even when the value has not changed.
            If Not value Then
                Panel1.BackgroundImage = My.Resources.Off
            Else
                Panel1.BackgroundImage = My.Resources._On
            End If
        End Set
    End Property


    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        OnPic = "On.png"
        OffPic = "Off.png"


    End Sub

    Public Sub ResetInd()
        Timer1.Enabled = False
        State = False
    End Sub


    Public Sub SetInd()
        ' The lamp starts lit, so the first tick turns it off and the flashing begins from the on
        ' image.
        State = True
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If State Then
            State = False
        Else
            State = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Has the same effect as ResetInd, with its two steps in the opposite order.
        State = False
        Timer1.Enabled = False
    End Sub


    Public Property OffPic() As String
        Get
            Return mOffPic
        End Get
        Set(ByVal value As String)
            mOffPic = value
        End Set
    End Property

    Public Property OnPic() As String
        Get
            Return mOnPic
        End Get
        Set(ByVal value As String)
            mOnPic = value
        End Set
    End Property


End Class
