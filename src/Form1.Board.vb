' Runs one round of a 9 by 9 bomb-search game on the Speelveld grid, plus a countdown timer.
' Startsituatie clears the grid and must run before BommenGenereren, which places ten bombs as
' hidden "B" text. A white forecolor marks a cell as hidden, and black marks it as revealed.
' CheckBommen and Nulcontrole both read the shared fields a and b as the current cell, and
' CheckBommen leaves its count in BommenTeller for the caller to read.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the counters and the clock, taking the starting minutes from Form2's second textbox,
    ''' and hides every cell again.
    ''' </summary>
    Private Sub Startsituatie()
        AantalBommen = 10
        Label2.Text = AantalBommen
        Seconde = 0
        Minuut = Form2.TextBox2.Text

        GoedTeller = 0
        Label3.Visible = False

        For i = 1 To 9
            For j = 1 To 9
                Speelveld(i, j).Enabled = True
                ' Clearing the text also removes the last round's "B" markers, so BommenGenereren
                ' starts from an empty grid.
                Speelveld(i, j).text = ""
                Speelveld(i, j).backcolor = Color.White
                ' White text on a white background keeps a cell's content invisible, and the white
                ' forecolor is the hidden-state test Nulcontrole relies on.
                Speelveld(i, j).forecolor = Color.White
            Next
        Next

    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If Seconde = 0 And Minuut > 0 Then
            Minuut -= 1
            ' The rollover comes on the tick after m:0 and sets 60, so a minute lasts sixty ticks.
            ' For example, 2:0 ticks to 1:59 and 1:0 to 0:59.
            Seconde = 60
        End If
        ' This only happens at 0:0. Seconde goes to 1 and straight back to 0, so the clock never
        ' shows a negative value.
        If Seconde = 0 Then Seconde += 1
        Seconde -= 1

        Label1.Text = Minuut & ":" & Seconde
        ' For example, at 0:1 a tick lowers Seconde to 0 and the round ends here.
        If Minuut = 0 And Seconde = 0 Then
            GameOver()
        Else
            Timer1.Start()
        End If
    End Sub

    Private Sub BommenGenereren()
        For i = 1 To 10
            ' Rnd gives 0 up to below 1, so this spans 1 to below 10. Int then cuts it to 1..9,
            ' giving each value the same chance.
            Dim x As Integer = Int(Rnd() * 9 + 1)
            Dim y As Integer = Int(Rnd() * 9 + 1)
            ' If the cell already holds a bomb, lowering i makes Next repeat the same count. That
            ' way exactly ten different cells get bombs. For example, if the third draw hits an
            ' occupied cell, i drops to 2 and returns to 3.
            If Speelveld(x, y).text = "B" Then
                i -= 1
            End If
            Speelveld(x, y).text = "B"

            ' A white forecolor hides the "B" like any other unrevealed cell.
            Speelveld(x, y).forecolor = Color.White
        Next
    End Sub

    ''' <summary>
    ''' Counts the bombs in the eight cells around (a, b), which the caller must set first. Neighbor
    ''' slots that hold Nothing are skipped. For example, bombs to the left and upper-right give
    ''' BommenTeller = 2.
    ''' </summary>
    Private Sub CheckBommen()
        BommenTeller = 0
        If IsNothing(Speelveld(a, b - 1)) = False Then

            If Speelveld(a, b - 1).Text = "B" Then BommenTeller += 1

        End If
        If IsNothing(Speelveld(a, b + 1)) = False Then

            If Speelveld(a, b + 1).Text = "B" Then BommenTeller += 1

        End If
        If IsNothing(Speelveld(a - 1, b)) = False Then

            If Speelveld(a - 1, b).Text = "B" Then BommenTeller += 1

        End If

        If IsNothing(Speelveld(a - 1, b - 1)) = False Then

            If Speelveld(a - 1, b - 1).Text = "B" Then BommenTeller += 1

        End If
        If IsNothing(Speelveld(a - 1, b + 1)) = False Then

            If Speelveld(a - 1, b + 1).Text = "B" Then BommenTeller += 1

        End If

        If IsNothing(Speelveld(a + 1, b)) = False Then

            If Speelveld(a + 1, b).Text = "B" Then BommenTeller += 1

        End If
        If IsNothing(Speelveld(a + 1, b - 1)) = False Then

            If Speelveld(a + 1, b - 1).Text = "B" Then BommenTeller += 1

        End If
        If IsNothing(Speelveld(a + 1, b + 1)) = False Then

            If Speelveld(a + 1, b + 1).Text = "B" Then BommenTeller += 1

        End If

    End Sub

    ''' <summary>
    ''' Reveals each still-white neighbor of (a, b) by writing its bomb count in black. Revealed
    ''' neighbors are not themselves expanded further.
    ''' </summary>
    Private Sub Nulcontrole()

        If IsNothing(Speelveld(a, b - 1)) = False Then
            If Speelveld(a, b - 1).forecolor = Color.White Then
                ' a and b are moved onto the neighbor because CheckBommen only looks around (a,
                ' b).
                a = a
                b = b - 1
                CheckBommen()
                Speelveld(a, b).text = BommenTeller
                Speelveld(a, b).forecolor = Color.Black
                ' This steps back to the original cell. Without it, the remaining neighbor checks
                ' would be centered on the wrong cell.
                a = a
                b = b + 1
            End If

        End If

        If IsNothing(Speelveld(a, b + 1)) = False Then

            If Speelveld(a, b + 1).forecolor = Color.White Then
                a = a
                b = b + 1
                CheckBommen()
                Speelveld(a, b).text = BommenTeller
                Speelveld(a, b).forecolor = Color.Black
                a = a
                b = b - 1
            End If
        End If


        If IsNothing(Speelveld(a - 1, b)) = False Then

            If Speelveld(a - 1, b).forecolor = Color.White Then
                a = a - 1
                b = b
                CheckBommen()
                Speelveld(a, b).text = BommenTeller
                Speelveld(a, b).forecolor = Color.Black
                a = a + 1
                b = b
            End If
        End If


        If IsNothing(Speelveld(a + 1, b)) = False Then

            If Speelveld(a + 1, b).forecolor = Color.White Then
                a = a + 1
                b = b
                CheckBommen()
                Speelveld(a, b).text = BommenTeller
                Speelveld(a, b).forecolor = Color.Black
                a = a - 1
                b = b
            End If
        End If

        If IsNothing(Speelveld(a - 1, b - 1)) = False Then

            If Speelveld(a - 1, b - 1).forecolor = Color.White Then
                a = a - 1
                b = b - 1
                CheckBommen()
                Speelveld(a, b).text = BommenTeller
                Speelveld(a, b).forecolor = Color.Black
                a = a + 1
                b = b + 1
            End If
        End If

        If IsNothing(Speelveld(a - 1, b + 1)) = False Then

            If Speelveld(a - 1, b + 1).forecolor = Color.White Then
                a = a - 1
                b = b + 1
                CheckBommen()
                Speelveld(a, b).text = BommenTeller
                Speelveld(a, b).forecolor = Color.Black
                a = a + 1
                b = b - 1
            End If
        End If


        If IsNothing(Speelveld(a + 1, b - 1)) = False Then

            If Speelveld(a + 1, b - 1).forecolor = Color.White Then
                a = a + 1
                b = b - 1
                CheckBommen()
                Speelveld(a, b).text = BommenTeller
                Speelveld(a, b).forecolor = Color.Black
                a = a - 1
                b = b + 1
            End If
        End If

        ' Every block undoes its own shift, so a and b end up where the caller left them.
        If IsNothing(Speelveld(a + 1, b + 1)) = False Then

            If Speelveld(a + 1, b + 1).forecolor = Color.White Then
                a = a + 1
                b = b + 1
                CheckBommen()
                Speelveld(a, b).text = BommenTeller
                Speelveld(a, b).forecolor = Color.Black
                a = a - 1
                b = b - 1
            End If
        End If

    End Sub

End Class
