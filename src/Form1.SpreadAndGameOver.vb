Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reveals the eight neighbours of (a, b). Only white cells are handled, and each turns black
    ''' before Nulcontrole spreads further, so no cell is opened twice and the spreading ends.
    ''' </summary>
    Private Sub TweeControle()
        ' The neighbour is read before the Nothing check, so at a=1 or b=1 index 0 must be in the
        ' array.
        If IsNothing(Speelveld(a, b - 1)) = False Then
            If Speelveld(a, b - 1).forecolor = Color.White Then 'Als er een control bestaat en deze wel aangeklikt kan worden (forecolor wit) dan wordt deze controlerouting uitgevoerd
                ' Move the cursor onto the neighbour first, because CheckBommen and the field
                ' writes below use (a, b).
                a = a 'a en b resetten om te voorkomen dat scripts geen controles meer kunnen uitvoeren na een aantal keer afwijden
                b = b - 1 'Deze control zetten op de plek waar de controle uitgevoerd moet worden
                CheckBommen() 'De bommen in de omgeving van deze positie tellen of door te laten gaan met controleren als er op deze positie geen bommen liggen
                Speelveld(a, b).text = BommenTeller 'Het veld laten zien hoeveel bommen er liggen (welke kleur is passend bij welke BommenTeller doet SpeelveldInvulling)
                Speelveld(a, b).forecolor = Color.Black 'Er omheen vinden controles plaats.
                ' Text holds the count as a string; the late-bound compare turns "0" into 0.
                If Speelveld(a, b).text = 0 Then 'Als er op deze positie geen bommen liggen wordt Nulcontrole() uitgevoerd.
                    Nulcontrole()
                End If
                ' Stepping back assumes a and b hold the neighbour again when Nulcontrole returns;
                ' the next directions are taken from them.
                a = a 'a en b weer resetten zodat er een nieuwe control uitgevoerd kan worden. Deze keer wel in een andere richting
                b = b + 1
            End If
        End If

        If IsNothing(Speelveld(a, b + 1)) = False Then
            If Speelveld(a, b + 1).forecolor = Color.White Then 'Als er een control bestaat en deze wel aangeklikt kan worden (forecolor wit) dan wordt deze controlerouting uitgevoerd
                a = a
                b = b + 1
                CheckBommen()
                Speelveld(a, b).text = BommenTeller
                Speelveld(a, b).forecolor = Color.Black
                If Speelveld(a, b).text = 0 Then
                    Nulcontrole()
                End If
                a = a
                b = b - 1
            End If
        End If

        If IsNothing(Speelveld(a - 1, b)) = False Then
            If Speelveld(a - 1, b).forecolor = Color.White Then 'Als er een control bestaat en deze wel aangeklikt kan worden (forecolor wit) dan wordt deze controlerouting uitgevoerd
                a = a - 1
                b = b
                CheckBommen()
                Speelveld(a, b).text = BommenTeller
                Speelveld(a, b).forecolor = Color.Black
                If Speelveld(a, b).text = 0 Then
                    Nulcontrole()
                End If
                a = a + 1
                b = b
            End If
        End If

        If IsNothing(Speelveld(a + 1, b)) = False Then
            If Speelveld(a + 1, b).forecolor = Color.White Then 'Als er een control bestaat en deze wel aangeklikt kan worden (forecolor wit) dan wordt deze controlerouting uitgevoerd
                a = a + 1
                b = b
                CheckBommen()
                Speelveld(a, b).text = BommenTeller
                Speelveld(a, b).forecolor = Color.Black
                If Speelveld(a, b).text = 0 Then
                    Nulcontrole()
                End If
                a = a - 1
                b = b
            End If
        End If

        If IsNothing(Speelveld(a - 1, b - 1)) = False Then 'Als er een control bestaat en deze wel aangeklikt kan worden (forecolor wit) dan wordt deze controlerouting uitgevoerd
            If Speelveld(a - 1, b - 1).forecolor = Color.White Then
                a = a - 1
                b = b - 1
                CheckBommen()
                Speelveld(a, b).text = BommenTeller
                Speelveld(a, b).forecolor = Color.Black
                If Speelveld(a, b).text = 0 Then
                    Nulcontrole()
                End If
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
                If Speelveld(a, b).text = 0 Then
                    Nulcontrole()
                End If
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
                If Speelveld(a, b).text = 0 Then
                    Nulcontrole()
                End If
                a = a - 1
                b = b + 1
            End If
        End If

        If IsNothing(Speelveld(a + 1, b + 1)) = False Then
            If Speelveld(a + 1, b + 1).forecolor = Color.White Then
                a = a + 1
                b = b + 1
                CheckBommen()
                Speelveld(a, b).text = BommenTeller
                Speelveld(a, b).forecolor = Color.Black
                If Speelveld(a, b).text = 0 Then
                    Nulcontrole()
                End If
                a = a - 1
                b = b - 1
            End If
        End If
    End Sub

    Private Sub GameOver() 'Als er op een bom wordt gedrukt 
        Timer1.Stop()
        For rijx = 1 To 9
            For rijy = 1 To 9
                ' Bomb cells are recognised only by the text "B".
                If Speelveld(rijx, rijy).text = "B" Then 'Dan worden alle bommen gemarkeerd met een rode kleur en zijn er geen velden meer aanklikbaar.
                    Speelveld(rijx, rijy).forecolor = Color.Red
                    Speelveld(rijx, rijy).backcolor = Color.Red
                End If
                ' Every cell is disabled, not just bombs, so no click works after a loss.
                Speelveld(rijx, rijy).enabled = False
            Next
        Next
        Timer1.Stop()
        ' The relative file name is resolved from the current working directory.
        My.Computer.Audio.Play("gameover.wav")
    End Sub

End Class
