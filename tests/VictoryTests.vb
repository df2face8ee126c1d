''' <summary>
''' A win needs ten flags on bomb cells. GoedTeller must not count a re-flagged bomb twice.
''' </summary>
Public Class VictoryTests

    <Fact>
    Sub VlaggenOpDeTienBommenWinnenEnEenBomTeltEenKeer()
        NieuwSpel()
        Dim Bom = Bommen()

        ' Flag, take it off, flag again: still one bomb.
        RechtsKlik(Bom(0))
        ' Removing the flag lowers GoedTeller, and flagging again raises it back to one.
        RechtsKlik(Bom(0))
        RechtsKlik(Bom(0))
        For i = 1 To 8
            RechtsKlik(Bom(i))
        Next
        Assert.False(My.Forms.Form1.Label3.Visible)

        ' The tenth correct flag brings GoedTeller to 10.
        RechtsKlik(Bom(9))
        Assert.True(My.Forms.Form1.Label3.Visible)
        Assert.False(My.Forms.Form1.Timer1.Enabled)
        Assert.True(IO.File.Exists("applause.wav"))
    End Sub

End Class
