Public Class NieuwSpelTests

    <Fact>
    Sub StartLegtTienVerborgenBommenOpEenLeegBord()
        NieuwSpel()
        ControleerLeegBord()

        ' After a lost game a second Start clears the old bombs and opens the board again.
        Bommen()(0).PerformClick()
        My.Forms.Form1.Button1.PerformClick()
        ControleerLeegBord()
    End Sub

    Private Sub ControleerLeegBord()
        Assert.All(Cellen(), Sub(Cel) Assert.True(Cel.Enabled And Cel.BackColor = Color.White And Cel.ForeColor = Color.White))
        Assert.Equal(10, Bommen().Count)
        Assert.Equal("10", My.Forms.Form1.Label2.Text)
        Assert.False(My.Forms.Form1.Label3.Visible)
        Assert.True(My.Forms.Form1.Timer1.Enabled)
    End Sub

End Class
