''' <summary>
''' The countdown is driven tick by tick through OnTick, so no real seconds pass.
''' </summary>
Public Class TijdTests

    <Fact>
    Sub DeTijdTeltAfEnOpNulIsHetSpelOver()
        NieuwSpel("1")

        ' From 1:0 the first tick sets Minuut to 0 and Seconde to 60, then counts down to 59.
        Tik(1)
        Assert.Equal("0:59", My.Forms.Form1.Label1.Text)
        Tik(54)
        Assert.Equal("0:5", My.Forms.Form1.Label1.Text)
        ' Four more ticks reach 0:1, so the timer is still running.
        Tik(4)
        Assert.True(My.Forms.Form1.Timer1.Enabled)

        ' The tick that reaches 0:0 calls GameOver, which stops the timer and disables the board.
        Tik(1)
        Assert.Equal("0:0", My.Forms.Form1.Label1.Text)
        Assert.False(My.Forms.Form1.Timer1.Enabled)
        Assert.All(Cellen(), Sub(Cel) Assert.False(Cel.Enabled))
    End Sub

    <Fact>
    Sub ElkeMinuutDuurtZestigTikken()
        NieuwSpel("2")

        ' Starting at 2:0, the first tick shows 1:59 and the sixtieth shows 1:0.
        Tik(60)
        Assert.Equal("1:0", My.Forms.Form1.Label1.Text)
        Tik(1)
        Assert.Equal("0:59", My.Forms.Form1.Label1.Text)
        Tik(58)
        Assert.True(My.Forms.Form1.Timer1.Enabled)

        Tik(1)
        Assert.Equal("0:0", My.Forms.Form1.Label1.Text)
        Assert.False(My.Forms.Form1.Timer1.Enabled)
        Assert.All(Cellen(), Sub(Cel) Assert.False(Cel.Enabled))
    End Sub

    Private Sub Tik(Aantal As Integer)
        For i = 1 To Aantal
            Roep(My.Forms.Form1.Timer1, "OnTick", EventArgs.Empty)
        Next
    End Sub

End Class
