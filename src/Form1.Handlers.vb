' Runs a 9 by 9 minesweeper board made of 81 buttons. Loading the form fills the 1-based Speelveld
' grid from the button names. The start button calls Startsituatie, starts Timer1 and then calls
' BommenGenereren. A left click either ends the game on a bomb or shows the cell's count: the
' cell's position is parsed from the button name into the shared fields a and b, CheckBommen is
' called, and the count is read from BommenTeller; a zero count opens the unopened neighbours. A
' right click toggles a green flag, keeping a tally of flags left and correct flags, and ten
' correct flags stop the timer. Colours hold the cell state: white foreground means unopened,
' black means opened, and green back and fore colours mean flagged.
Imports System.Drawing.Drawing2D
Imports System.CodeDom

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Starts a round with three calls in this order: Startsituatie, then Timer1.Start, then
        ' BommenGenereren, so the timer is already running when the bombs are placed.
        Startsituatie()
        Timer1.Start()
        BommenGenereren()

    End Sub

    Private Sub MineSweeper_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A button named ButtonXY goes to Speelveld(X + 1, Y + 1), so Button80 lands in
        ' Speelveld(9, 1). Only indices 1 to 9 are filled, so any slot at index 0 or 10 that the
        ' array has stays Nothing. The click handler parses button names with this same rule, so
        ' renaming a button or changing this mapping would break it.
        Speelveld(1, 1) = Button00
        Speelveld(2, 1) = Button10
        Speelveld(3, 1) = Button20
        Speelveld(4, 1) = Button30
        Speelveld(5, 1) = Button40
        Speelveld(6, 1) = Button50
        Speelveld(7, 1) = Button60
        Speelveld(8, 1) = Button70
        Speelveld(9, 1) = Button80
        Speelveld(1, 2) = Button01
        Speelveld(2, 2) = Button11
        Speelveld(3, 2) = Button21
        Speelveld(4, 2) = Button31
        Speelveld(5, 2) = Button41
        Speelveld(6, 2) = Button51
        Speelveld(7, 2) = Button61
        Speelveld(8, 2) = Button71
        Speelveld(9, 2) = Button81
        Speelveld(1, 3) = Button02
        Speelveld(2, 3) = Button12
        Speelveld(3, 3) = Button22
        Speelveld(4, 3) = Button32
        Speelveld(5, 3) = Button42
        Speelveld(6, 3) = Button52
        Speelveld(7, 3) = Button62
        Speelveld(8, 3) = Button72
        Speelveld(9, 3) = Button82
        Speelveld(1, 4) = Button03
        Speelveld(2, 4) = Button13
        Speelveld(3, 4) = Button23
        Speelveld(4, 4) = Button33
        Speelveld(5, 4) = Button43
        Speelveld(6, 4) = Button53
        Speelveld(7, 4) = Button63
        Speelveld(8, 4) = Button73
        Speelveld(9, 4) = Button83
        Speelveld(1, 5) = Button04
        Speelveld(2, 5) = Button14
        Speelveld(3, 5) = Button24
        Speelveld(4, 5) = Button34
        Speelveld(5, 5) = Button44
        Speelveld(6, 5) = Button54
        Speelveld(7, 5) = Button64
        Speelveld(8, 5) = Button74
        Speelveld(9, 5) = Button84
        Speelveld(1, 6) = Button05
        Speelveld(2, 6) = Button15
        Speelveld(3, 6) = Button25
        Speelveld(4, 6) = Button35
        Speelveld(5, 6) = Button45
        Speelveld(6, 6) = Button55
        Speelveld(7, 6) = Button65
        Speelveld(8, 6) = Button75
        Speelveld(9, 6) = Button85
        Speelveld(1, 7) = Button06
        Speelveld(2, 7) = Button16
        Speelveld(3, 7) = Button26
        Speelveld(4, 7) = Button36
        Speelveld(5, 7) = Button46
        Speelveld(6, 7) = Button56
        Speelveld(7, 7) = Button66
        Speelveld(8, 7) = Button76
        Speelveld(9, 7) = Button86
        Speelveld(1, 8) = Button07
        Speelveld(2, 8) = Button17
        Speelveld(3, 8) = Button27
        Speelveld(4, 8) = Button37
        Speelveld(5, 8) = Button47
        Speelveld(6, 8) = Button57
        Speelveld(7, 8) = Button67
        Speelveld(8, 8) = Button77
        Speelveld(9, 8) = Button87
        Speelveld(1, 9) = Button08
        Speelveld(2, 9) = Button18
        Speelveld(3, 9) = Button28
        Speelveld(4, 9) = Button38
        Speelveld(5, 9) = Button48
        Speelveld(6, 9) = Button58
        Speelveld(7, 9) = Button68
        Speelveld(8, 9) = Button78
        Speelveld(9, 9) = Button88

    End Sub


    ''' <summary>
    ''' Reveals a cell. a and b are shared fields. Each neighbour step below moves them, calls
    ''' CheckBommen, writes the count and moves them back, so every offset stays relative to the
    ''' clicked cell.
    ''' </summary>
    Private Sub Speelveld_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Button00.Click, Button10.Click, Button20.Click, Button01.Click, Button11.Click, Button21.Click,
        Button02.Click, Button12.Click, Button22.Click, Button03.Click, Button13.Click, Button23.Click,
        Button04.Click, Button14.Click, Button24.Click, Button05.Click, Button15.Click, Button25.Click,
        Button06.Click, Button16.Click, Button26.Click, Button07.Click, Button17.Click, Button27.Click,
        Button08.Click, Button18.Click, Button28.Click, Button30.Click, Button40.Click, Button50.Click,
        Button60.Click, Button70.Click, Button80.Click, Button31.Click, Button41.Click, Button51.Click,
        Button61.Click, Button71.Click, Button81.Click, Button32.Click, Button42.Click, Button52.Click,
        Button62.Click, Button72.Click, Button82.Click, Button33.Click, Button43.Click, Button53.Click,
        Button63.Click, Button73.Click, Button83.Click, Button34.Click, Button44.Click, Button54.Click,
        Button64.Click, Button74.Click, Button84.Click, Button35.Click, Button45.Click, Button55.Click,
        Button65.Click, Button75.Click, Button85.Click, Button36.Click, Button46.Click, Button56.Click,
        Button66.Click, Button76.Click, Button86.Click, Button37.Click, Button47.Click, Button57.Click,
        Button67.Click, Button77.Click, Button87.Click, Button38.Click, Button48.Click, Button58.Click,
        Button68.Click, Button78.Click, Button88.Click

        ' sender is typed Object, so BackColor, Text and Name here are resolved at run time, which
        ' needs Option Strict Off. A green back colour marks a flagged cell, and a left click on a
        ' flagged cell does nothing.
        If (sender.backcolor <> Color.Green) Then
            ' Bomb cells are recognised only by the text "B", so clicking one goes straight to
            ' GameOver and no count is written.
            If (sender.text = "B") Then
                GameOver()
            Else
                ' Button names have the form ButtonAB. "Button" is six characters, so characters 7
                ' and 8 are the two digits, and the +1 turns them into the 1-based array index.
                ' For example, Button37 gives a = 4, b = 8, matching the mapping in
                ' MineSweeper_Load.
                a = CInt(Mid(sender.name, 7, 1)) + 1
                ' a and b are fields, not locals, because CheckBommen is called with no arguments
                ' and the code sets them before each call.
                b = CInt(Mid(sender.name, 8, 1)) + 1
                ' CheckBommen runs on the cell in a and b, and BommenTeller is read right after
                ' it. The same order is used for every neighbour below.
                CheckBommen()
                ' A black foreground marks the cell as opened. The neighbour tests below open only
                ' white-foreground cells, so an opened cell is never opened twice.
                Speelveld(a, b).forecolor = Color.Black
                Speelveld(a, b).text = BommenTeller

                ' Neighbours are opened only when the clicked cell has no bombs around it. For
                ' example, a clicked cell showing 0 opens up to eight neighbours, while a cell
                ' showing 2 opens nothing more.
                If (BommenTeller = 0) Then
                    ' Checking for Nothing first skips neighbours past the board edge: only
                    ' indices 1 to 9 are filled in MineSweeper_Load, so an edge slot that exists
                    ' in the array is Nothing.
                    If (Not (IsNothing(Speelveld(a, b - 1)))) Then
                        ' A white foreground means the neighbour is neither opened (black) nor
                        ' flagged (green), so flagged cells keep their flag when an area opens.
                        If (Speelveld(a, b - 1).forecolor = Color.White) Then
                            a = a
                            b = b - 1
                            CheckBommen()
                            Speelveld(a, b).text = BommenTeller
                            Speelveld(a, b).forecolor = Color.Black

                            ' Text was just set from BommenTeller, so this compares the
                            ' neighbour's count with zero. Late binding converts the string to a
                            ' number for the comparison.
                            If (Speelveld(a, b).text = 0) Then
                                ' TweeControle is called while a and b still point at this
                                ' neighbour, not at the clicked cell. That is why a and b are
                                ' moved back only after it returns.
                                TweeControle()
                            End If

                            a = a
                            b = b + 1
                        End If
                    End If

                    ' The same step repeats for the opposite offset. Because the previous step
                    ' restored b, b + 1 is measured from the clicked cell again.
                    If (Not (IsNothing(Speelveld(a, b + 1)))) Then
                        If (Speelveld(a, b + 1).forecolor = Color.White) Then
                            a = a
                            b = b + 1
                            CheckBommen()
                            Speelveld(a, b).text = BommenTeller
                            Speelveld(a, b).forecolor = Color.Black

                            If (Speelveld(a, b).text = 0) Then
                                TweeControle()
                            End If

                            a = a
                            b = b - 1
                        End If
                    End If

                    If (Not (IsNothing(Speelveld(a - 1, b)))) Then
                        If (Speelveld(a - 1, b).forecolor = Color.White) Then
                            a = a - 1
                            b = b
                            CheckBommen()
                            Speelveld(a, b).text = BommenTeller
                            Speelveld(a, b).forecolor = Color.Black

                            If (Speelveld(a, b).text = 0) Then
                                TweeControle()
                            End If

                            a = a + 1
                            b = b
                        End If
                    End If

                    If (Not (IsNothing(Speelveld(a + 1, b)))) Then
                        If (Speelveld(a + 1, b).forecolor = Color.White) Then
                            a = a + 1
                            b = b
                            CheckBommen()
                            Speelveld(a, b).text = BommenTeller
                            Speelveld(a, b).forecolor = Color.Black

                            If (Speelveld(a, b).text = 0) Then
                                TweeControle()
                            End If

                            a = a - 1
                            b = b
                        End If
                    End If

                    ' The four diagonal neighbours follow the same steps as the four straight
                    ' ones. Each pair of offsets is undone exactly, for example a - 1 and b - 1
                    ' here are undone by a + 1 and b + 1.
                    If (Not (IsNothing(Speelveld(a - 1, b - 1)))) Then
                        If (Speelveld(a - 1, b - 1).forecolor = Color.White) Then
                            a = a - 1
                            b = b - 1
                            CheckBommen()
                            Speelveld(a, b).text = BommenTeller
                            Speelveld(a, b).forecolor = Color.Black

                            If (Speelveld(a, b).text = 0) Then
                                TweeControle()
                            End If

                            a = a + 1
                            b = b + 1
                        End If

                    End If

                    If (Not (IsNothing(Speelveld(a - 1, b + 1)))) Then
                        If (Speelveld(a - 1, b + 1).forecolor = Color.White) Then
                            a = a - 1
                            b = b + 1
                            CheckBommen()
                            Speelveld(a, b).text = BommenTeller
                            Speelveld(a, b).forecolor = Color.Black

                            If (Speelveld(a, b).text = 0) Then
                                TweeControle()
                            End If

                            a = a + 1
                            b = b - 1

                        End If
                    End If

                    If (Not (IsNothing(Speelveld(a + 1, b - 1)))) Then

                        If (Speelveld(a + 1, b - 1).forecolor = Color.White) Then
                            a = a + 1
                            b = b - 1
                            CheckBommen()
                            Speelveld(a, b).text = BommenTeller
                            Speelveld(a, b).forecolor = Color.Black

                            If (Speelveld(a, b).text = 0) Then
                                TweeControle()
                            End If

                            a = a - 1
                            b = b + 1
                        End If
                    End If

                    ' This is the last neighbour, and its restore step leaves a and b back on the
                    ' clicked cell.
                    If (Not (IsNothing(Speelveld(a + 1, b + 1)))) Then

                        If (Speelveld(a + 1, b + 1).forecolor = Color.White) Then
                            a = a + 1
                            b = b + 1
                            CheckBommen()
                            Speelveld(a, b).text = BommenTeller
                            Speelveld(a, b).forecolor = Color.Black

                            If (Speelveld(a, b).text = 0) Then
                                TweeControle()
                            End If

                            a = a - 1
                            b = b - 1

                        End If
                    End If

                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' A right click toggles a flag. AantalBommen is the number of flags still available, shown in
    ''' Label2. GoedTeller counts the flags that stand on cells whose text is "B".
    ''' </summary>
    Private Sub Speelveld_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        Button00.MouseDown, Button10.MouseDown, Button20.MouseDown, Button01.MouseDown, Button11.MouseDown, _
        Button21.MouseDown, Button02.MouseDown, Button12.MouseDown, Button22.MouseDown, Button03.MouseDown,
        Button13.MouseDown, Button23.MouseDown, Button04.MouseDown, Button14.MouseDown, Button24.MouseDown, _
        Button05.MouseDown, Button15.MouseDown, Button25.MouseDown, Button06.MouseDown, Button16.MouseDown, _
        Button26.MouseDown, Button07.MouseDown, Button17.MouseDown, Button27.MouseDown, Button08.MouseDown, _
        Button18.MouseDown, Button28.MouseDown, Button30.MouseDown, Button40.MouseDown, Button50.MouseDown, _
        Button60.MouseDown, Button70.MouseDown, Button80.MouseDown, Button31.MouseDown, Button41.MouseDown, _
        Button51.MouseDown, Button61.MouseDown, Button71.MouseDown, Button81.MouseDown, Button32.MouseDown, _
        Button42.MouseDown, Button52.MouseDown, Button62.MouseDown, Button72.MouseDown, Button82.MouseDown, _
        Button33.MouseDown, Button43.MouseDown, Button53.MouseDown, Button63.MouseDown, Button73.MouseDown, _
        Button83.MouseDown, Button34.MouseDown, Button44.MouseDown, Button54.MouseDown, Button64.MouseDown, _
        Button74.MouseDown, Button84.MouseDown, Button35.MouseDown, Button45.MouseDown, Button55.MouseDown, _
        Button65.MouseDown, Button75.MouseDown, Button85.MouseDown, Button36.MouseDown, Button46.MouseDown, _
        Button56.MouseDown, Button66.MouseDown, Button76.MouseDown, Button86.MouseDown, Button37.MouseDown, _
        Button47.MouseDown, Button57.MouseDown, Button67.MouseDown, Button77.MouseDown, Button87.MouseDown, _
        Button38.MouseDown, Button48.MouseDown, Button58.MouseDown, Button68.MouseDown, Button78.MouseDown, _
        Button88.MouseDown

        ' Only the right button is handled here; left clicks reach Speelveld_Click through the
        ' Click event instead.
        If e.Button = Windows.Forms.MouseButtons.Right Then

            ' Removing a flag gives back the white background and white foreground of an unopened
            ' cell, so Speelveld_Click's neighbour tests treat the cell as unopened again. The
            ' flag goes back to AantalBommen.
            If sender.backcolor = Color.Green Then
                sender.backcolor = Color.White
                sender.forecolor = Color.White
                AantalBommen = AantalBommen + 1
                Label2.Text = AantalBommen
                ' GoedTeller drops only if the unflagged cell was a bomb, so it keeps matching the
                ' number of flags on bomb cells.
                If sender.text = "B" Then GoedTeller = GoedTeller - 1
            Else
                ' A flag can be placed only while flags remain and the cell is unopened, since
                ' opened cells have a black foreground. When AantalBommen is 0 the click changes
                ' nothing, but the win check below still runs.
                If AantalBommen <> 0 And sender.forecolor = Color.White Then
                    AantalBommen = AantalBommen - 1
                    Label2.Text = AantalBommen

                    ' The "B" test is done before the colours change, so a flag on a bomb cell
                    ' counts toward GoedTeller exactly once.
                    If sender.text = "B" Then
                        If (sender.backcolor) <> Color.Green Then
                            GoedTeller = GoedTeller + 1
                        End If
                    End If

                    ' Setting both colours to green marks the cell as flagged for both handlers.
                    ' Speelveld_Click ignores a green background, and the neighbour opening skips
                    ' a cell whose foreground is not white.
                    sender.backcolor = Color.Green
                    sender.forecolor = Color.Green
                End If

                ' The win is checked only in the flag-placing branch, after the cell has been
                ' flagged. It needs GoedTeller to reach exactly 10.
                If GoedTeller = 10 Then
                    Label3.Visible = True
                    Timer1.Stop()
                    ' My.Computer.Audio.Play resolves the relative file name against the current
                    ' working directory. It plays in the background by default, so the handler
                    ' does not wait for the sound to finish.
                    My.Computer.Audio.Play("applause.wav")
                End If
            End If
        End If
    End Sub

End Class
