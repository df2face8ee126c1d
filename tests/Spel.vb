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

    Function Verborgen() As List(Of Button)
        Return Cellen().Where(Function(Cel) Cel.Text <> "B" And Cel.ForeColor = Color.White).ToList()
    End Function

    ''' <summary>A right click, raised through the button itself so that its MouseDown handler runs.</summary>
    Sub RechtsKlik(Cel As Button)
        GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(Cel, {New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0)})
    End Sub

End Module
