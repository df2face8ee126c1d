Public Class GameOverTests

    <Fact>
    Sub KlikOpBomKleurtBommenRoodEnLegtHetBordStil()
        NieuwSpel()
        Dim Bom = Bommen()

        Bom(0).PerformClick()

        Assert.All(Bom, Sub(Cel) Assert.Equal(Color.Red, Cel.BackColor))
        Assert.All(Cellen(), Sub(Cel) Assert.False(Cel.Enabled))
        Assert.False(My.Forms.Form1.Timer1.Enabled)
        ' GameOver plays it by this name from the working directory; a missing file ends the program.
        Assert.True(IO.File.Exists("gameover.wav"))
    End Sub

End Class
