''' <summary>
''' Checks right-click flagging: a flag turns a hidden cell green and lowers the Label2 counter from
''' 10, a second right-click undoes both, and no flag lands on an opened cell or at zero.
''' </summary>
Public Class VlagTests

    <Fact>
    Sub VlagKleurtGroenEnTeltAfEnWeerTerug()
        NieuwSpel()
        Dim Cel = Verborgen()(0)

        RechtsKlik(Cel)
        Assert.Equal(Color.Green, Cel.BackColor)
        Assert.Equal("9", My.Forms.Form1.Label2.Text)

        RechtsKlik(Cel)
        Assert.Equal(Color.White, Cel.BackColor)
        Assert.Equal("10", My.Forms.Form1.Label2.Text)
    End Sub

    <Fact>
    Sub GeenVlagOpEenOpenCelOfAlsDeTellerOpNulStaat()
        NieuwSpel()
        Dim Open = Verborgen()(0)
        Open.PerformClick()
        RechtsKlik(Open)
        Assert.NotEqual(Color.Green, Open.BackColor)
        Assert.Equal("10", My.Forms.Form1.Label2.Text)

        Dim Cel = Verborgen()
        ' Ten flags use up the counter, so the eleventh right-click on Cel(10) must leave that
        ' cell white and the counter at 0.
        For i = 0 To 9
            RechtsKlik(Cel(i))
        Next
        RechtsKlik(Cel(10))
        Assert.Equal(Color.White, Cel(10).BackColor)
        Assert.Equal("0", My.Forms.Form1.Label2.Text)
        ' Ten flags, none on a bomb, win nothing.
        Assert.False(My.Forms.Form1.Label3.Visible)
    End Sub

End Class
