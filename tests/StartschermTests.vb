''' <summary>
''' These tests check the start screen: it is the main form, valid input hides it and shows the
''' board, and bad input shows a message while the board stays hidden.
''' </summary>
Public Class StartschermTests

    <Fact>
    Sub HetStartschermIsHetHoofdvenster()
        ' Calling this protected framework hook through Roep sets MainForm, which the test then
        ' reads.
        Roep(My.Application, "OnCreateMainForm")

        Assert.Same(My.Forms.Form2, Roep(My.Application, "get_MainForm"))
    End Sub

    <Fact>
    Sub NaamEnSpeeltijdOpenenHetBord()
        Invullen("Piet", "2")
        My.Forms.Form2.Button1.PerformClick()

        Assert.False(My.Forms.Form2.Visible)
        Assert.True(My.Forms.Form1.Visible)
    End Sub

    <Theory>
    <InlineData("", "2", "Vul de tekstvakken in.")>
    <InlineData("Piet", "twee", "Vul een geldig getal in bij speeltijd.")>
    <InlineData("Piet", "11", "Vul een waarde tussen de 1 en 10 in.")>
    Sub FouteInvoerGeeftEenMeldingEnHoudtHetStartschermOpen(Naam As String, Speeltijd As String, Tekst As String)
        Invullen(Naam, Speeltijd)

        ' Melding closes the message box from a timer, so the click returns with the box's text.
        Assert.Equal(Tekst, Melding(My.Forms.Form2.Button1))
        Assert.True(My.Forms.Form2.Visible)
        Assert.False(My.Forms.Form1.Visible)
    End Sub

End Class
