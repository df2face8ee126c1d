Public Class StartschermTests

    <Fact>
    Sub NaamEnSpeeltijdOpenenHetBord()
        Begin("Piet", "2")

        Assert.False(My.Forms.Form2.Visible)
        Assert.True(My.Forms.Form1.Visible)
    End Sub

End Class
