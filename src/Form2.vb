''' <summary>
''' Requires both text boxes to be filled and the second to hold a playing time from 1 to 10, then
''' hides this form and shows Form1; otherwise a message box says what is missing.
''' </summary>
Public Class Form2

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox1.Text <> "" And TextBox2.Text <> "" Then
            If IsNumeric(TextBox2.Text) Then
                ' The text is converted to a number for these comparisons, so "10" passes while
                ' "0" or "11" shows the range message.
                If TextBox2.Text <= 10 And TextBox2.Text >= 1 Then
                    Me.Hide()
                    Form1.Show()
                Else : MsgBox("Vul een waarde tussen de 1 en 10 in.")
                End If
            Else : MsgBox("Vul een geldig getal in bij speeltijd.")
            End If
        Else : MsgBox("Vul de tekstvakken in.")
        End If
    End Sub

End Class
