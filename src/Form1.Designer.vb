Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button00 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button88 = New System.Windows.Forms.Button()
        Me.Button78 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button08 = New System.Windows.Forms.Button()
        Me.Button87 = New System.Windows.Forms.Button()
        Me.Button77 = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button07 = New System.Windows.Forms.Button()
        Me.Button86 = New System.Windows.Forms.Button()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button06 = New System.Windows.Forms.Button()
        Me.Button85 = New System.Windows.Forms.Button()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button05 = New System.Windows.Forms.Button()
        Me.Button84 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button04 = New System.Windows.Forms.Button()
        Me.Button83 = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button03 = New System.Windows.Forms.Button()
        Me.Button82 = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button02 = New System.Windows.Forms.Button()
        Me.Button81 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button01 = New System.Windows.Forms.Button()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Castellar", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(119, 15)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(64, 70)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Start"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Font = New System.Drawing.Font("Castellar", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Lime
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 70)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Tijd"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Font = New System.Drawing.Font("Castellar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(189, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 70)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Aantal bommen"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button00
        '
        Me.Button00.AutoSize = True
        Me.Button00.BackColor = System.Drawing.Color.White
        Me.Button00.Enabled = False
        Me.Button00.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button00.Location = New System.Drawing.Point(2, 3)
        Me.Button00.Name = "Button00"
        Me.Button00.Size = New System.Drawing.Size(24, 24)
        Me.Button00.TabIndex = 3
        Me.Button00.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button00.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Button88)
        Me.Panel1.Controls.Add(Me.Button78)
        Me.Panel1.Controls.Add(Me.Button68)
        Me.Panel1.Controls.Add(Me.Button58)
        Me.Panel1.Controls.Add(Me.Button48)
        Me.Panel1.Controls.Add(Me.Button38)
        Me.Panel1.Controls.Add(Me.Button28)
        Me.Panel1.Controls.Add(Me.Button18)
        Me.Panel1.Controls.Add(Me.Button08)
        Me.Panel1.Controls.Add(Me.Button87)
        Me.Panel1.Controls.Add(Me.Button77)
        Me.Panel1.Controls.Add(Me.Button67)
        Me.Panel1.Controls.Add(Me.Button57)
        Me.Panel1.Controls.Add(Me.Button47)
        Me.Panel1.Controls.Add(Me.Button37)
        Me.Panel1.Controls.Add(Me.Button27)
        Me.Panel1.Controls.Add(Me.Button17)
        Me.Panel1.Controls.Add(Me.Button07)
        Me.Panel1.Controls.Add(Me.Button86)
        Me.Panel1.Controls.Add(Me.Button76)
        Me.Panel1.Controls.Add(Me.Button66)
        Me.Panel1.Controls.Add(Me.Button56)
        Me.Panel1.Controls.Add(Me.Button46)
        Me.Panel1.Controls.Add(Me.Button36)
        Me.Panel1.Controls.Add(Me.Button26)
        Me.Panel1.Controls.Add(Me.Button16)
        Me.Panel1.Controls.Add(Me.Button06)
        Me.Panel1.Controls.Add(Me.Button85)
        Me.Panel1.Controls.Add(Me.Button75)
        Me.Panel1.Controls.Add(Me.Button65)
        Me.Panel1.Controls.Add(Me.Button55)
        Me.Panel1.Controls.Add(Me.Button45)
        Me.Panel1.Controls.Add(Me.Button35)
        Me.Panel1.Controls.Add(Me.Button25)
        Me.Panel1.Controls.Add(Me.Button15)
        Me.Panel1.Controls.Add(Me.Button05)
        Me.Panel1.Controls.Add(Me.Button84)
        Me.Panel1.Controls.Add(Me.Button74)
        Me.Panel1.Controls.Add(Me.Button64)
        Me.Panel1.Controls.Add(Me.Button54)
        Me.Panel1.Controls.Add(Me.Button44)
        Me.Panel1.Controls.Add(Me.Button34)
        Me.Panel1.Controls.Add(Me.Button24)
        Me.Panel1.Controls.Add(Me.Button14)
        Me.Panel1.Controls.Add(Me.Button04)
        Me.Panel1.Controls.Add(Me.Button83)
        Me.Panel1.Controls.Add(Me.Button73)
        Me.Panel1.Controls.Add(Me.Button63)
        Me.Panel1.Controls.Add(Me.Button53)
        Me.Panel1.Controls.Add(Me.Button43)
        Me.Panel1.Controls.Add(Me.Button33)
        Me.Panel1.Controls.Add(Me.Button23)
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.Button03)
        Me.Panel1.Controls.Add(Me.Button82)
        Me.Panel1.Controls.Add(Me.Button72)
        Me.Panel1.Controls.Add(Me.Button62)
        Me.Panel1.Controls.Add(Me.Button52)
        Me.Panel1.Controls.Add(Me.Button42)
        Me.Panel1.Controls.Add(Me.Button32)
        Me.Panel1.Controls.Add(Me.Button22)
        Me.Panel1.Controls.Add(Me.Button12)
        Me.Panel1.Controls.Add(Me.Button02)
        Me.Panel1.Controls.Add(Me.Button81)
        Me.Panel1.Controls.Add(Me.Button71)
        Me.Panel1.Controls.Add(Me.Button61)
        Me.Panel1.Controls.Add(Me.Button51)
        Me.Panel1.Controls.Add(Me.Button41)
        Me.Panel1.Controls.Add(Me.Button31)
        Me.Panel1.Controls.Add(Me.Button21)
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Controls.Add(Me.Button01)
        Me.Panel1.Controls.Add(Me.Button80)
        Me.Panel1.Controls.Add(Me.Button70)
        Me.Panel1.Controls.Add(Me.Button60)
        Me.Panel1.Controls.Add(Me.Button50)
        Me.Panel1.Controls.Add(Me.Button40)
        Me.Panel1.Controls.Add(Me.Button30)
        Me.Panel1.Controls.Add(Me.Button20)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.Button00)
        Me.Panel1.Location = New System.Drawing.Point(47, 130)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(211, 195)
        Me.Panel1.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Font = New System.Drawing.Font("Castellar", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(1, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(209, 195)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Victory"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Visible = False
        '
        'Button88
        '
        Me.Button88.AutoSize = True
        Me.Button88.BackColor = System.Drawing.Color.White
        Me.Button88.Enabled = False
        Me.Button88.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button88.Location = New System.Drawing.Point(186, 171)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(24, 24)
        Me.Button88.TabIndex = 83
        Me.Button88.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Button78
        '
        Me.Button78.AutoSize = True
        Me.Button78.BackColor = System.Drawing.Color.White
        Me.Button78.Enabled = False
        Me.Button78.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button78.Location = New System.Drawing.Point(163, 171)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(24, 24)
        Me.Button78.TabIndex = 82
        Me.Button78.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.AutoSize = True
        Me.Button68.BackColor = System.Drawing.Color.White
        Me.Button68.Enabled = False
        Me.Button68.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button68.Location = New System.Drawing.Point(140, 171)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(24, 24)
        Me.Button68.TabIndex = 81
        Me.Button68.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.AutoSize = True
        Me.Button58.BackColor = System.Drawing.Color.White
        Me.Button58.Enabled = False
        Me.Button58.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.Location = New System.Drawing.Point(117, 171)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(24, 24)
        Me.Button58.TabIndex = 80
        Me.Button58.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.AutoSize = True
        Me.Button48.BackColor = System.Drawing.Color.White
        Me.Button48.Enabled = False
        Me.Button48.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.Location = New System.Drawing.Point(94, 171)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(24, 24)
        Me.Button48.TabIndex = 79
        Me.Button48.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.AutoSize = True
        Me.Button38.BackColor = System.Drawing.Color.White
        Me.Button38.Enabled = False
        Me.Button38.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.Location = New System.Drawing.Point(71, 171)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(24, 24)
        Me.Button38.TabIndex = 78
        Me.Button38.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.AutoSize = True
        Me.Button28.BackColor = System.Drawing.Color.White
        Me.Button28.Enabled = False
        Me.Button28.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.Location = New System.Drawing.Point(48, 171)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(24, 24)
        Me.Button28.TabIndex = 77
        Me.Button28.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.AutoSize = True
        Me.Button18.BackColor = System.Drawing.Color.White
        Me.Button18.Enabled = False
        Me.Button18.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(25, 171)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(24, 24)
        Me.Button18.TabIndex = 76
        Me.Button18.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button08
        '
        Me.Button08.AutoSize = True
        Me.Button08.BackColor = System.Drawing.Color.White
        Me.Button08.Enabled = False
        Me.Button08.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button08.Location = New System.Drawing.Point(2, 171)
        Me.Button08.Name = "Button08"
        Me.Button08.Size = New System.Drawing.Size(24, 24)
        Me.Button08.TabIndex = 75
        Me.Button08.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button08.UseVisualStyleBackColor = False
        '
        'Button87
        '
        Me.Button87.AutoSize = True
        Me.Button87.BackColor = System.Drawing.Color.White
        Me.Button87.Enabled = False
        Me.Button87.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button87.Location = New System.Drawing.Point(186, 150)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(24, 24)
        Me.Button87.TabIndex = 74
        Me.Button87.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Button77
        '
        Me.Button77.AutoSize = True
        Me.Button77.BackColor = System.Drawing.Color.White
        Me.Button77.Enabled = False
        Me.Button77.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button77.Location = New System.Drawing.Point(163, 150)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(24, 24)
        Me.Button77.TabIndex = 73
        Me.Button77.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button77.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.AutoSize = True
        Me.Button67.BackColor = System.Drawing.Color.White
        Me.Button67.Enabled = False
        Me.Button67.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button67.Location = New System.Drawing.Point(140, 150)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(24, 24)
        Me.Button67.TabIndex = 72
        Me.Button67.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.AutoSize = True
        Me.Button57.BackColor = System.Drawing.Color.White
        Me.Button57.Enabled = False
        Me.Button57.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button57.Location = New System.Drawing.Point(117, 150)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(24, 24)
        Me.Button57.TabIndex = 71
        Me.Button57.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.AutoSize = True
        Me.Button47.BackColor = System.Drawing.Color.White
        Me.Button47.Enabled = False
        Me.Button47.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.Location = New System.Drawing.Point(94, 150)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(24, 24)
        Me.Button47.TabIndex = 70
        Me.Button47.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.AutoSize = True
        Me.Button37.BackColor = System.Drawing.Color.White
        Me.Button37.Enabled = False
        Me.Button37.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.Location = New System.Drawing.Point(71, 150)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(24, 24)
        Me.Button37.TabIndex = 69
        Me.Button37.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.AutoSize = True
        Me.Button27.BackColor = System.Drawing.Color.White
        Me.Button27.Enabled = False
        Me.Button27.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.Location = New System.Drawing.Point(48, 150)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(24, 24)
        Me.Button27.TabIndex = 68
        Me.Button27.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.AutoSize = True
        Me.Button17.BackColor = System.Drawing.Color.White
        Me.Button17.Enabled = False
        Me.Button17.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(25, 150)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(24, 24)
        Me.Button17.TabIndex = 67
        Me.Button17.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button07
        '
        Me.Button07.AutoSize = True
        Me.Button07.BackColor = System.Drawing.Color.White
        Me.Button07.Enabled = False
        Me.Button07.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button07.Location = New System.Drawing.Point(2, 150)
        Me.Button07.Name = "Button07"
        Me.Button07.Size = New System.Drawing.Size(24, 24)
        Me.Button07.TabIndex = 66
        Me.Button07.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button07.UseVisualStyleBackColor = False
        '
        'Button86
        '
        Me.Button86.AutoSize = True
        Me.Button86.BackColor = System.Drawing.Color.White
        Me.Button86.Enabled = False
        Me.Button86.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button86.Location = New System.Drawing.Point(186, 129)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(24, 24)
        Me.Button86.TabIndex = 65
        Me.Button86.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button86.UseVisualStyleBackColor = False
        '
        'Button76
        '
        Me.Button76.AutoSize = True
        Me.Button76.BackColor = System.Drawing.Color.White
        Me.Button76.Enabled = False
        Me.Button76.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button76.Location = New System.Drawing.Point(163, 129)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(24, 24)
        Me.Button76.TabIndex = 64
        Me.Button76.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button76.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.AutoSize = True
        Me.Button66.BackColor = System.Drawing.Color.White
        Me.Button66.Enabled = False
        Me.Button66.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button66.Location = New System.Drawing.Point(140, 129)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(24, 24)
        Me.Button66.TabIndex = 63
        Me.Button66.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.AutoSize = True
        Me.Button56.BackColor = System.Drawing.Color.White
        Me.Button56.Enabled = False
        Me.Button56.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.Location = New System.Drawing.Point(117, 129)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(24, 24)
        Me.Button56.TabIndex = 62
        Me.Button56.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.AutoSize = True
        Me.Button46.BackColor = System.Drawing.Color.White
        Me.Button46.Enabled = False
        Me.Button46.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.Location = New System.Drawing.Point(94, 129)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(24, 24)
        Me.Button46.TabIndex = 61
        Me.Button46.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.AutoSize = True
        Me.Button36.BackColor = System.Drawing.Color.White
        Me.Button36.Enabled = False
        Me.Button36.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.Location = New System.Drawing.Point(71, 129)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(24, 24)
        Me.Button36.TabIndex = 60
        Me.Button36.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.AutoSize = True
        Me.Button26.BackColor = System.Drawing.Color.White
        Me.Button26.Enabled = False
        Me.Button26.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.Location = New System.Drawing.Point(48, 129)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(24, 24)
        Me.Button26.TabIndex = 59
        Me.Button26.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.AutoSize = True
        Me.Button16.BackColor = System.Drawing.Color.White
        Me.Button16.Enabled = False
        Me.Button16.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(25, 129)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(24, 24)
        Me.Button16.TabIndex = 58
        Me.Button16.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button06
        '
        Me.Button06.AutoSize = True
        Me.Button06.BackColor = System.Drawing.Color.White
        Me.Button06.Enabled = False
        Me.Button06.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button06.Location = New System.Drawing.Point(2, 129)
        Me.Button06.Name = "Button06"
        Me.Button06.Size = New System.Drawing.Size(24, 24)
        Me.Button06.TabIndex = 57
        Me.Button06.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button06.UseVisualStyleBackColor = False
        '
        'Button85
        '
        Me.Button85.AutoSize = True
        Me.Button85.BackColor = System.Drawing.Color.White
        Me.Button85.Enabled = False
        Me.Button85.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button85.Location = New System.Drawing.Point(186, 108)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(24, 24)
        Me.Button85.TabIndex = 56
        Me.Button85.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button85.UseVisualStyleBackColor = False
        '
        'Button75
        '
        Me.Button75.AutoSize = True
        Me.Button75.BackColor = System.Drawing.Color.White
        Me.Button75.Enabled = False
        Me.Button75.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button75.Location = New System.Drawing.Point(163, 108)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(24, 24)
        Me.Button75.TabIndex = 55
        Me.Button75.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button75.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.AutoSize = True
        Me.Button65.BackColor = System.Drawing.Color.White
        Me.Button65.Enabled = False
        Me.Button65.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.Location = New System.Drawing.Point(140, 108)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(24, 24)
        Me.Button65.TabIndex = 54
        Me.Button65.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.AutoSize = True
        Me.Button55.BackColor = System.Drawing.Color.White
        Me.Button55.Enabled = False
        Me.Button55.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.Location = New System.Drawing.Point(117, 108)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(24, 24)
        Me.Button55.TabIndex = 53
        Me.Button55.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.AutoSize = True
        Me.Button45.BackColor = System.Drawing.Color.White
        Me.Button45.Enabled = False
        Me.Button45.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.Location = New System.Drawing.Point(94, 108)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(24, 24)
        Me.Button45.TabIndex = 52
        Me.Button45.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.AutoSize = True
        Me.Button35.BackColor = System.Drawing.Color.White
        Me.Button35.Enabled = False
        Me.Button35.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.Location = New System.Drawing.Point(71, 108)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(24, 24)
        Me.Button35.TabIndex = 51
        Me.Button35.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.AutoSize = True
        Me.Button25.BackColor = System.Drawing.Color.White
        Me.Button25.Enabled = False
        Me.Button25.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.Location = New System.Drawing.Point(48, 108)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(24, 24)
        Me.Button25.TabIndex = 50
        Me.Button25.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.AutoSize = True
        Me.Button15.BackColor = System.Drawing.Color.White
        Me.Button15.Enabled = False
        Me.Button15.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(25, 108)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(24, 24)
        Me.Button15.TabIndex = 49
        Me.Button15.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button05
        '
        Me.Button05.AutoSize = True
        Me.Button05.BackColor = System.Drawing.Color.White
        Me.Button05.Enabled = False
        Me.Button05.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button05.Location = New System.Drawing.Point(2, 108)
        Me.Button05.Name = "Button05"
        Me.Button05.Size = New System.Drawing.Size(24, 24)
        Me.Button05.TabIndex = 48
        Me.Button05.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button05.UseVisualStyleBackColor = False
        '
        'Button84
        '
        Me.Button84.AutoSize = True
        Me.Button84.BackColor = System.Drawing.Color.White
        Me.Button84.Enabled = False
        Me.Button84.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button84.Location = New System.Drawing.Point(186, 87)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(24, 24)
        Me.Button84.TabIndex = 47
        Me.Button84.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button84.UseVisualStyleBackColor = False
        '
        'Button74
        '
        Me.Button74.AutoSize = True
        Me.Button74.BackColor = System.Drawing.Color.White
        Me.Button74.Enabled = False
        Me.Button74.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button74.Location = New System.Drawing.Point(163, 87)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(24, 24)
        Me.Button74.TabIndex = 46
        Me.Button74.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Me.Button64.AutoSize = True
        Me.Button64.BackColor = System.Drawing.Color.White
        Me.Button64.Enabled = False
        Me.Button64.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button64.Location = New System.Drawing.Point(140, 87)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(24, 24)
        Me.Button64.TabIndex = 45
        Me.Button64.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.AutoSize = True
        Me.Button54.BackColor = System.Drawing.Color.White
        Me.Button54.Enabled = False
        Me.Button54.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.Location = New System.Drawing.Point(117, 87)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(24, 24)
        Me.Button54.TabIndex = 44
        Me.Button54.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.AutoSize = True
        Me.Button44.BackColor = System.Drawing.Color.White
        Me.Button44.Enabled = False
        Me.Button44.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.Location = New System.Drawing.Point(94, 87)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(24, 24)
        Me.Button44.TabIndex = 43
        Me.Button44.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.AutoSize = True
        Me.Button34.BackColor = System.Drawing.Color.White
        Me.Button34.Enabled = False
        Me.Button34.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.Location = New System.Drawing.Point(71, 87)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(24, 24)
        Me.Button34.TabIndex = 42
        Me.Button34.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.AutoSize = True
        Me.Button24.BackColor = System.Drawing.Color.White
        Me.Button24.Enabled = False
        Me.Button24.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.Location = New System.Drawing.Point(48, 87)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(24, 24)
        Me.Button24.TabIndex = 41
        Me.Button24.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.AutoSize = True
        Me.Button14.BackColor = System.Drawing.Color.White
        Me.Button14.Enabled = False
        Me.Button14.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(25, 87)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(24, 24)
        Me.Button14.TabIndex = 40
        Me.Button14.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button04
        '
        Me.Button04.AutoSize = True
        Me.Button04.BackColor = System.Drawing.Color.White
        Me.Button04.Enabled = False
        Me.Button04.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button04.Location = New System.Drawing.Point(2, 87)
        Me.Button04.Name = "Button04"
        Me.Button04.Size = New System.Drawing.Size(24, 24)
        Me.Button04.TabIndex = 39
        Me.Button04.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button04.UseVisualStyleBackColor = False
        '
        'Button83
        '
        Me.Button83.AutoSize = True
        Me.Button83.BackColor = System.Drawing.Color.White
        Me.Button83.Enabled = False
        Me.Button83.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button83.Location = New System.Drawing.Point(186, 66)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(24, 24)
        Me.Button83.TabIndex = 38
        Me.Button83.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button83.UseVisualStyleBackColor = False
        '
        'Button73
        '
        Me.Button73.AutoSize = True
        Me.Button73.BackColor = System.Drawing.Color.White
        Me.Button73.Enabled = False
        Me.Button73.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button73.Location = New System.Drawing.Point(163, 66)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(24, 24)
        Me.Button73.TabIndex = 37
        Me.Button73.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.AutoSize = True
        Me.Button63.BackColor = System.Drawing.Color.White
        Me.Button63.Enabled = False
        Me.Button63.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.Location = New System.Drawing.Point(140, 66)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(24, 24)
        Me.Button63.TabIndex = 36
        Me.Button63.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.AutoSize = True
        Me.Button53.BackColor = System.Drawing.Color.White
        Me.Button53.Enabled = False
        Me.Button53.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.Location = New System.Drawing.Point(117, 66)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(24, 24)
        Me.Button53.TabIndex = 35
        Me.Button53.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.AutoSize = True
        Me.Button43.BackColor = System.Drawing.Color.White
        Me.Button43.Enabled = False
        Me.Button43.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.Location = New System.Drawing.Point(94, 66)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(24, 24)
        Me.Button43.TabIndex = 34
        Me.Button43.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.AutoSize = True
        Me.Button33.BackColor = System.Drawing.Color.White
        Me.Button33.Enabled = False
        Me.Button33.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.Location = New System.Drawing.Point(71, 66)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(24, 24)
        Me.Button33.TabIndex = 33
        Me.Button33.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.AutoSize = True
        Me.Button23.BackColor = System.Drawing.Color.White
        Me.Button23.Enabled = False
        Me.Button23.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.Location = New System.Drawing.Point(48, 66)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(24, 24)
        Me.Button23.TabIndex = 32
        Me.Button23.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.AutoSize = True
        Me.Button13.BackColor = System.Drawing.Color.White
        Me.Button13.Enabled = False
        Me.Button13.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(25, 66)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(24, 24)
        Me.Button13.TabIndex = 31
        Me.Button13.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button03
        '
        Me.Button03.AutoSize = True
        Me.Button03.BackColor = System.Drawing.Color.White
        Me.Button03.Enabled = False
        Me.Button03.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button03.Location = New System.Drawing.Point(2, 66)
        Me.Button03.Name = "Button03"
        Me.Button03.Size = New System.Drawing.Size(24, 24)
        Me.Button03.TabIndex = 30
        Me.Button03.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button03.UseVisualStyleBackColor = False
        '
        'Button82
        '
        Me.Button82.AutoSize = True
        Me.Button82.BackColor = System.Drawing.Color.White
        Me.Button82.Enabled = False
        Me.Button82.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button82.Location = New System.Drawing.Point(186, 45)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(24, 24)
        Me.Button82.TabIndex = 29
        Me.Button82.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button82.UseVisualStyleBackColor = False
        '
        'Button72
        '
        Me.Button72.AutoSize = True
        Me.Button72.BackColor = System.Drawing.Color.White
        Me.Button72.Enabled = False
        Me.Button72.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button72.Location = New System.Drawing.Point(163, 45)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(24, 24)
        Me.Button72.TabIndex = 28
        Me.Button72.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Me.Button62.AutoSize = True
        Me.Button62.BackColor = System.Drawing.Color.White
        Me.Button62.Enabled = False
        Me.Button62.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.Location = New System.Drawing.Point(140, 45)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(24, 24)
        Me.Button62.TabIndex = 27
        Me.Button62.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.AutoSize = True
        Me.Button52.BackColor = System.Drawing.Color.White
        Me.Button52.Enabled = False
        Me.Button52.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.Location = New System.Drawing.Point(117, 45)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(24, 24)
        Me.Button52.TabIndex = 26
        Me.Button52.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.AutoSize = True
        Me.Button42.BackColor = System.Drawing.Color.White
        Me.Button42.Enabled = False
        Me.Button42.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.Location = New System.Drawing.Point(94, 45)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(24, 24)
        Me.Button42.TabIndex = 25
        Me.Button42.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.AutoSize = True
        Me.Button32.BackColor = System.Drawing.Color.White
        Me.Button32.Enabled = False
        Me.Button32.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(71, 45)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(24, 24)
        Me.Button32.TabIndex = 24
        Me.Button32.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.AutoSize = True
        Me.Button22.BackColor = System.Drawing.Color.White
        Me.Button22.Enabled = False
        Me.Button22.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.Location = New System.Drawing.Point(48, 45)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(24, 24)
        Me.Button22.TabIndex = 23
        Me.Button22.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.AutoSize = True
        Me.Button12.BackColor = System.Drawing.Color.White
        Me.Button12.Enabled = False
        Me.Button12.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(25, 45)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(24, 24)
        Me.Button12.TabIndex = 22
        Me.Button12.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button02
        '
        Me.Button02.AutoSize = True
        Me.Button02.BackColor = System.Drawing.Color.White
        Me.Button02.Enabled = False
        Me.Button02.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button02.Location = New System.Drawing.Point(2, 45)
        Me.Button02.Name = "Button02"
        Me.Button02.Size = New System.Drawing.Size(24, 24)
        Me.Button02.TabIndex = 21
        Me.Button02.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button02.UseVisualStyleBackColor = False
        '
        'Button81
        '
        Me.Button81.AutoSize = True
        Me.Button81.BackColor = System.Drawing.Color.White
        Me.Button81.Enabled = False
        Me.Button81.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button81.Location = New System.Drawing.Point(186, 24)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(24, 24)
        Me.Button81.TabIndex = 20
        Me.Button81.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.AutoSize = True
        Me.Button71.BackColor = System.Drawing.Color.White
        Me.Button71.Enabled = False
        Me.Button71.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button71.Location = New System.Drawing.Point(163, 24)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(24, 24)
        Me.Button71.TabIndex = 19
        Me.Button71.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.AutoSize = True
        Me.Button61.BackColor = System.Drawing.Color.White
        Me.Button61.Enabled = False
        Me.Button61.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.Location = New System.Drawing.Point(140, 24)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(24, 24)
        Me.Button61.TabIndex = 18
        Me.Button61.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.AutoSize = True
        Me.Button51.BackColor = System.Drawing.Color.White
        Me.Button51.Enabled = False
        Me.Button51.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.Location = New System.Drawing.Point(117, 24)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(24, 24)
        Me.Button51.TabIndex = 17
        Me.Button51.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.AutoSize = True
        Me.Button41.BackColor = System.Drawing.Color.White
        Me.Button41.Enabled = False
        Me.Button41.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.Location = New System.Drawing.Point(94, 24)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(24, 24)
        Me.Button41.TabIndex = 16
        Me.Button41.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.AutoSize = True
        Me.Button31.BackColor = System.Drawing.Color.White
        Me.Button31.Enabled = False
        Me.Button31.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.Location = New System.Drawing.Point(71, 24)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(24, 24)
        Me.Button31.TabIndex = 15
        Me.Button31.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.AutoSize = True
        Me.Button21.BackColor = System.Drawing.Color.White
        Me.Button21.Enabled = False
        Me.Button21.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.Location = New System.Drawing.Point(48, 24)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(24, 24)
        Me.Button21.TabIndex = 14
        Me.Button21.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.AutoSize = True
        Me.Button11.BackColor = System.Drawing.Color.White
        Me.Button11.Enabled = False
        Me.Button11.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(25, 24)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(24, 24)
        Me.Button11.TabIndex = 13
        Me.Button11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button01
        '
        Me.Button01.AutoSize = True
        Me.Button01.BackColor = System.Drawing.Color.White
        Me.Button01.Enabled = False
        Me.Button01.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button01.Location = New System.Drawing.Point(2, 24)
        Me.Button01.Name = "Button01"
        Me.Button01.Size = New System.Drawing.Size(24, 24)
        Me.Button01.TabIndex = 12
        Me.Button01.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button01.UseVisualStyleBackColor = False
        '
        'Button80
        '
        Me.Button80.AutoSize = True
        Me.Button80.BackColor = System.Drawing.Color.White
        Me.Button80.Enabled = False
        Me.Button80.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button80.Location = New System.Drawing.Point(186, 3)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(24, 24)
        Me.Button80.TabIndex = 11
        Me.Button80.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.AutoSize = True
        Me.Button70.BackColor = System.Drawing.Color.White
        Me.Button70.Enabled = False
        Me.Button70.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button70.Location = New System.Drawing.Point(163, 3)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(24, 24)
        Me.Button70.TabIndex = 10
        Me.Button70.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.AutoSize = True
        Me.Button60.BackColor = System.Drawing.Color.White
        Me.Button60.Enabled = False
        Me.Button60.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button60.Location = New System.Drawing.Point(140, 3)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(24, 24)
        Me.Button60.TabIndex = 9
        Me.Button60.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.AutoSize = True
        Me.Button50.BackColor = System.Drawing.Color.White
        Me.Button50.Enabled = False
        Me.Button50.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.Location = New System.Drawing.Point(118, 3)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(24, 24)
        Me.Button50.TabIndex = 8
        Me.Button50.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.AutoSize = True
        Me.Button40.BackColor = System.Drawing.Color.White
        Me.Button40.Enabled = False
        Me.Button40.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.Location = New System.Drawing.Point(94, 3)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(24, 24)
        Me.Button40.TabIndex = 7
        Me.Button40.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.AutoSize = True
        Me.Button30.BackColor = System.Drawing.Color.White
        Me.Button30.Enabled = False
        Me.Button30.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.Location = New System.Drawing.Point(71, 3)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(24, 24)
        Me.Button30.TabIndex = 6
        Me.Button30.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.AutoSize = True
        Me.Button20.BackColor = System.Drawing.Color.White
        Me.Button20.Enabled = False
        Me.Button20.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(48, 3)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(24, 24)
        Me.Button20.TabIndex = 5
        Me.Button20.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.AutoSize = True
        Me.Button10.BackColor = System.Drawing.Color.White
        Me.Button10.Enabled = False
        Me.Button10.Font = New System.Drawing.Font("Castellar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(25, 3)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(24, 24)
        Me.Button10.TabIndex = 4
        Me.Button10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(307, 354)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Form1"
        Me.Text = "MijnenVeger"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
