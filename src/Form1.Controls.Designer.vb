Partial Class Form1
    Inherits System.Windows.Forms.Form


    Friend WithEvents Button1 As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Button00 As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button20 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button88 As Button
    Friend WithEvents Button78 As Button
    Friend WithEvents Button68 As Button
    Friend WithEvents Button58 As Button
    Friend WithEvents Button48 As Button
    Friend WithEvents Button38 As Button
    Friend WithEvents Button28 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button08 As Button
    Friend WithEvents Button87 As Button
    Friend WithEvents Button77 As Button
    Friend WithEvents Button67 As Button
    Friend WithEvents Button57 As Button
    Friend WithEvents Button47 As Button
    Friend WithEvents Button37 As Button
    Friend WithEvents Button27 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Button07 As Button
    Friend WithEvents Button86 As Button
    Friend WithEvents Button76 As Button
    Friend WithEvents Button66 As Button
    Friend WithEvents Button56 As Button
    Friend WithEvents Button46 As Button
    Friend WithEvents Button36 As Button
    Friend WithEvents Button26 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Button06 As Button
    Friend WithEvents Button85 As Button
    Friend WithEvents Button75 As Button
    Friend WithEvents Button65 As Button
    Friend WithEvents Button55 As Button
    Friend WithEvents Button45 As Button
End Class
