<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Plays the game as a player does: the start screen and the board are the program's own
''' default instances (My.Forms), made afresh for each test.
''' </summary>
Friend Module Spel

    Sub Invullen(Naam As String, Speeltijd As String)
        My.Forms.Form1 = Nothing
        My.Forms.Form2 = Nothing
        My.Forms.Form2.Show()
        My.Forms.Form2.TextBox1.Text = Naam
        My.Forms.Form2.TextBox2.Text = Speeltijd
    End Sub

    Sub NieuwSpel(Optional Speeltijd As String = "2")
        Invullen("Piet", Speeltijd)
        My.Forms.Form2.Button1.PerformClick()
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

    ''' <summary>The eight cells (fewer at the edge) around a cell, found from the digits in the names.</summary>
    Function Buren(Cel As Button) As List(Of Button)
        Return Cellen().Where(Function(Buur) Buur IsNot Cel And
            Math.Abs(CInt(Mid(Buur.Name, 7, 1)) - CInt(Mid(Cel.Name, 7, 1))) <= 1 And
            Math.Abs(CInt(Mid(Buur.Name, 8, 1)) - CInt(Mid(Cel.Name, 8, 1))) <= 1).ToList()
    End Function

    Function Telling(Cel As Button) As String
        Return Buren(Cel).Where(Function(Buur) Buur.Text = "B").Count().ToString()
    End Function

    ''' <summary>Calls a Protected member of the program's objects, as the framework itself does.</summary>
    Function Roep(Doel As Object, Naam As String, ParamArray Args() As Object) As Object
        Return Doel.GetType().GetMethod(Naam, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Doel, Args)
    End Function

    ''' <summary>A right click, raised through the button itself so that its MouseDown handler runs.</summary>
    Sub RechtsKlik(Cel As Button)
        Roep(Cel, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
    End Sub

    ''' <summary>Clicks the button and returns the text of the message box it opens, closing the box.</summary>
    Function Melding(Knop As Button) As String
        Dim Tekst As String = Nothing
        Dim Wacht As New Timer With {.Interval = 100}
        AddHandler Wacht.Tick,
            Sub()
                For Each Venster As Form In Application.OpenForms
                    If Venster.GetType().Name = "MessageBoxForm" Then
                        Wacht.Stop()
                        Tekst = Venster.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Venster)
                        Venster.Close()
                        Exit For
                    End If
                Next
            End Sub
        Wacht.Start()
        Knop.PerformClick()
        Wacht.Dispose()
        Return Tekst
    End Function

End Module
