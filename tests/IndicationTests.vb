''' <summary>
''' Checks the lockout lamp's blink by sampling pixel (25, 25) of Panel1's background image against
''' the lit-red and grey placeholder colours. SetInd lights the lamp and starts the blink. ResetInd
''' and Button1 each stop it, and 700 ms later the lamp rests grey.
''' </summary>
Public Class IndicationTests
    ' The placeholder images: On a lit red, Off grey.
    Private Shared ReadOnly Lit As Integer = Color.FromArgb(255, 32, 32).ToArgb()
    Private Shared ReadOnly Dark As Integer = Color.FromArgb(128, 128, 128).ToArgb()

    <Fact>
    Public Sub LockoutLampBlinksUntilReset()
        Dim lamp As New Indication
        Using Place(lamp)
            ' Colours are compared as ARGB integers because Color equality also compares names.
            Dim shown As Func(Of Integer) = Function() CType(Part(lamp, "Panel1").BackgroundImage, Bitmap).GetPixel(25, 25).ToArgb()
            Assert.Equal(Dark, shown())
            lamp.SetInd()
            Assert.True(lamp.State)
            Assert.Equal(Lit, shown())
            Pump(700)
            Assert.False(lamp.State)
            Assert.Equal(Dark, shown())
            Pump(500)
            Assert.Equal(Lit, shown())
            lamp.ResetInd()
            Pump(700)
            Assert.Equal(Dark, shown())
            lamp.SetInd()
            Press(lamp, "Button1")
            Pump(700)
            Assert.False(lamp.State)
            Assert.Equal(Dark, shown())
        End Using
    End Sub
End Class
