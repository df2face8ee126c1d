<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Plays the game as a player does: the start screen and the board are the program's own
''' default instances (My.Forms), made afresh for each test.
''' </summary>
Friend Module Spel

    Sub Begin(Naam As String, Speeltijd As String)
        My.Forms.Form1 = Nothing
        My.Forms.Form2 = Nothing
        My.Forms.Form2.Show()
        My.Forms.Form2.TextBox1.Text = Naam
        My.Forms.Form2.TextBox2.Text = Speeltijd
        My.Forms.Form2.Button1.PerformClick()
    End Sub

    Sub NieuwSpel()
        Begin("Piet", "2")
        My.Forms.Form1.Button1.PerformClick()
    End Sub

    Function Cellen() As List(Of Button)
        Return My.Forms.Form1.Panel1.Controls.OfType(Of Button)().ToList()
    End Function

    Function Bommen() As List(Of Button)
        Return Cellen().Where(Function(Cel) Cel.Text = "B").ToList()
    End Function

End Module
