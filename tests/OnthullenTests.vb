''' <summary>
''' Each test starts a fresh game through NieuwSpel, clicks cells, and compares the shown text with
''' Telling, which counts "B" neighbours from the digits in the button names.
''' </summary>
Public Class OnthullenTests

    <Fact>
    Sub KlikToontHoeveelBurenEenBomZijn()
        NieuwSpel()
        ' A cell with a nonzero count shows only its own count and opens no neighbours.
        Dim Cel = Verborgen().First(Function(Veld) Telling(Veld) <> "0")

        Cel.PerformClick()

        Assert.Equal(Telling(Cel), Cel.Text)
        Assert.Equal(Color.Black, Cel.ForeColor)
    End Sub

    <Fact>
    Sub EenNulOpentDeBurenEnEenNulBuurDieVanHem()
        NieuwSpel()
        ' One bomb, three rows above the clicked cell, so the cell right above it is a 0 as well.
        For Each Bom In Bommen()
            ' Clearing every bomb first leaves Button42 as the only bomb, so all counts are known.
            Bom.Text = ""
        Next
        My.Forms.Form1.Button42.Text = "B"

        My.Forms.Form1.Button46.PerformClick()

        Assert.All(Buren(My.Forms.Form1.Button46), Sub(Buur) Assert.Equal(Telling(Buur), Buur.Text))
        ' Button45 is itself a zero neighbour, so its neighbours must be opened as well.
        Assert.All(Buren(My.Forms.Form1.Button45), Sub(Buur) Assert.Equal(Telling(Buur), Buur.Text))
    End Sub

    <Fact>
    Sub EenVlagNegeertDeLinkerklik()
        NieuwSpel()
        Dim Bom = Bommen()(0)
        ' The flag turns the cell green, and the click handler tests for green before it tests for
        ' "B".
        RechtsKlik(Bom)

        Bom.PerformClick()

        Assert.Equal(Color.Green, Bom.BackColor)
        Assert.True(My.Forms.Form1.Timer1.Enabled)
    End Sub

End Class
