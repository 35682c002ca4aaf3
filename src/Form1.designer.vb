Partial Class Form1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Heure01 = New System.Windows.Forms.TextBox()
        Me.Minute01 = New System.Windows.Forms.TextBox()
        Me.Seconde01 = New System.Windows.Forms.TextBox()
        Me.Seconde02 = New System.Windows.Forms.TextBox()
        Me.Minute02 = New System.Windows.Forms.TextBox()
        Me.Heure02 = New System.Windows.Forms.TextBox()
        Me.Seconde03 = New System.Windows.Forms.TextBox()
        Me.Minute03 = New System.Windows.Forms.TextBox()
        Me.Heure03 = New System.Windows.Forms.TextBox()
        Me.Depart01 = New System.Windows.Forms.Button()
        Me.Seconde05 = New System.Windows.Forms.TextBox()
        Me.Minute05 = New System.Windows.Forms.TextBox()
        Me.Heure05 = New System.Windows.Forms.TextBox()
        Me.Seconde04 = New System.Windows.Forms.TextBox()
        Me.Minute04 = New System.Windows.Forms.TextBox()
        Me.Heure04 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Lag = New System.Windows.Forms.TextBox()
        Me.Alerte = New System.Windows.Forms.TextBox()
        Me.Seconde07 = New System.Windows.Forms.TextBox()
        Me.Minute07 = New System.Windows.Forms.TextBox()
        Me.Heure07 = New System.Windows.Forms.TextBox()
        Me.Seconde06 = New System.Windows.Forms.TextBox()
        Me.Minute06 = New System.Windows.Forms.TextBox()
        Me.Heure06 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Timer01 = New System.Windows.Forms.Timer(Me.components)
        Me.Dizieme = New System.Windows.Forms.TextBox()
        Me.XA1 = New System.Windows.Forms.Button()
        Me.XA2 = New System.Windows.Forms.Button()
        Me.XA3 = New System.Windows.Forms.Button()
        Me.XA4 = New System.Windows.Forms.Button()
        Me.XA6 = New System.Windows.Forms.Button()
        Me.XB6 = New System.Windows.Forms.Button()
        Me.XB4 = New System.Windows.Forms.Button()
        Me.XB3 = New System.Windows.Forms.Button()
        Me.XB2 = New System.Windows.Forms.Button()
        Me.XB1 = New System.Windows.Forms.Button()
        Me.XC6 = New System.Windows.Forms.Button()
        Me.XC4 = New System.Windows.Forms.Button()
        Me.XC3 = New System.Windows.Forms.Button()
        Me.XC2 = New System.Windows.Forms.Button()
        Me.XC1 = New System.Windows.Forms.Button()
        Me.XD6 = New System.Windows.Forms.Button()
        Me.XD4 = New System.Windows.Forms.Button()
        Me.XD3 = New System.Windows.Forms.Button()
        Me.XD2 = New System.Windows.Forms.Button()
        Me.XD1 = New System.Windows.Forms.Button()
        Me.XE6 = New System.Windows.Forms.Button()
        Me.XE4 = New System.Windows.Forms.Button()
        Me.XE3 = New System.Windows.Forms.Button()
        Me.XE2 = New System.Windows.Forms.Button()
        Me.XE1 = New System.Windows.Forms.Button()
        Me.XF6 = New System.Windows.Forms.Button()
        Me.XF4 = New System.Windows.Forms.Button()
        Me.XF3 = New System.Windows.Forms.Button()
        Me.XF2 = New System.Windows.Forms.Button()
        Me.XF1 = New System.Windows.Forms.Button()
        Me.XG6 = New System.Windows.Forms.Button()
        Me.XG4 = New System.Windows.Forms.Button()
        Me.XG3 = New System.Windows.Forms.Button()
        Me.XG2 = New System.Windows.Forms.Button()
        Me.XG1 = New System.Windows.Forms.Button()
        Me.Clear = New System.Windows.Forms.Button()
        Me.Top = New System.Windows.Forms.Button()
        Me.XA5 = New System.Windows.Forms.Button()
        Me.XB5 = New System.Windows.Forms.Button()
        Me.XC5 = New System.Windows.Forms.Button()
        Me.XD5 = New System.Windows.Forms.Button()
        Me.XE5 = New System.Windows.Forms.Button()
        Me.XF5 = New System.Windows.Forms.Button()
        Me.XG5 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Heure01
        '
        Me.Heure01.BackColor = System.Drawing.Color.White
        Me.Heure01.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Heure01.ForeColor = System.Drawing.Color.Black
        Me.Heure01.Location = New System.Drawing.Point(20, 36)
        Me.Heure01.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Heure01.MaxLength = 2
        Me.Heure01.Name = "Heure01"
        Me.Heure01.Size = New System.Drawing.Size(61, 53)
        Me.Heure01.TabIndex = 0
        Me.Heure01.Text = "00"
        Me.Heure01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minute01
        '
        Me.Minute01.BackColor = System.Drawing.Color.White
        Me.Minute01.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minute01.ForeColor = System.Drawing.Color.Black
        Me.Minute01.Location = New System.Drawing.Point(89, 36)
        Me.Minute01.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minute01.MaxLength = 2
        Me.Minute01.Name = "Minute01"
        Me.Minute01.Size = New System.Drawing.Size(61, 53)
        Me.Minute01.TabIndex = 1
        Me.Minute01.Text = "00"
        Me.Minute01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Seconde01
        '
        Me.Seconde01.BackColor = System.Drawing.Color.White
        Me.Seconde01.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconde01.ForeColor = System.Drawing.Color.Black
        Me.Seconde01.Location = New System.Drawing.Point(158, 36)
        Me.Seconde01.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Seconde01.MaxLength = 2
        Me.Seconde01.Name = "Seconde01"
        Me.Seconde01.Size = New System.Drawing.Size(61, 53)
        Me.Seconde01.TabIndex = 2
        Me.Seconde01.Text = "00"
        Me.Seconde01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Seconde02
        '
        Me.Seconde02.BackColor = System.Drawing.Color.White
        Me.Seconde02.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconde02.ForeColor = System.Drawing.Color.Black
        Me.Seconde02.Location = New System.Drawing.Point(158, 117)
        Me.Seconde02.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Seconde02.MaxLength = 2
        Me.Seconde02.Name = "Seconde02"
        Me.Seconde02.Size = New System.Drawing.Size(61, 53)
        Me.Seconde02.TabIndex = 7
        Me.Seconde02.Text = "00"
        Me.Seconde02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minute02
        '
        Me.Minute02.BackColor = System.Drawing.Color.White
        Me.Minute02.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minute02.ForeColor = System.Drawing.Color.Black
        Me.Minute02.Location = New System.Drawing.Point(89, 117)
        Me.Minute02.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minute02.MaxLength = 2
        Me.Minute02.Name = "Minute02"
        Me.Minute02.Size = New System.Drawing.Size(61, 53)
        Me.Minute02.TabIndex = 6
        Me.Minute02.Text = "00"
        Me.Minute02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Heure02
        '
        Me.Heure02.BackColor = System.Drawing.Color.White
        Me.Heure02.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Heure02.ForeColor = System.Drawing.Color.Black
        Me.Heure02.Location = New System.Drawing.Point(20, 117)
        Me.Heure02.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Heure02.MaxLength = 2
        Me.Heure02.Name = "Heure02"
        Me.Heure02.Size = New System.Drawing.Size(61, 53)
        Me.Heure02.TabIndex = 5
        Me.Heure02.Text = "00"
        Me.Heure02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Seconde03
        '
        Me.Seconde03.BackColor = System.Drawing.Color.White
        Me.Seconde03.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconde03.ForeColor = System.Drawing.Color.Black
        Me.Seconde03.Location = New System.Drawing.Point(158, 178)
        Me.Seconde03.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Seconde03.MaxLength = 2
        Me.Seconde03.Name = "Seconde03"
        Me.Seconde03.Size = New System.Drawing.Size(61, 53)
        Me.Seconde03.TabIndex = 12
        Me.Seconde03.Text = "00"
        Me.Seconde03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minute03
        '
        Me.Minute03.BackColor = System.Drawing.Color.White
        Me.Minute03.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minute03.ForeColor = System.Drawing.Color.Black
        Me.Minute03.Location = New System.Drawing.Point(89, 178)
        Me.Minute03.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minute03.MaxLength = 2
        Me.Minute03.Name = "Minute03"
        Me.Minute03.Size = New System.Drawing.Size(61, 53)
        Me.Minute03.TabIndex = 11
        Me.Minute03.Text = "00"
        Me.Minute03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Heure03
        '
        Me.Heure03.BackColor = System.Drawing.Color.White
        Me.Heure03.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Heure03.ForeColor = System.Drawing.Color.Black
        Me.Heure03.Location = New System.Drawing.Point(20, 178)
        Me.Heure03.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Heure03.MaxLength = 2
        Me.Heure03.Name = "Heure03"
        Me.Heure03.Size = New System.Drawing.Size(61, 53)
        Me.Heure03.TabIndex = 10
        Me.Heure03.Text = "00"
        Me.Heure03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Depart01
        '
        Me.Depart01.Location = New System.Drawing.Point(77, 594)
        Me.Depart01.Name = "Depart01"
        Me.Depart01.Size = New System.Drawing.Size(75, 30)
        Me.Depart01.TabIndex = 50
        Me.Depart01.Text = "Départ"
        Me.Depart01.UseVisualStyleBackColor = True
        '
        'Seconde05
        '
        Me.Seconde05.BackColor = System.Drawing.Color.White
        Me.Seconde05.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconde05.ForeColor = System.Drawing.Color.Black
        Me.Seconde05.Location = New System.Drawing.Point(158, 300)
        Me.Seconde05.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Seconde05.MaxLength = 2
        Me.Seconde05.Name = "Seconde05"
        Me.Seconde05.Size = New System.Drawing.Size(61, 53)
        Me.Seconde05.TabIndex = 22
        Me.Seconde05.Text = "00"
        Me.Seconde05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minute05
        '
        Me.Minute05.BackColor = System.Drawing.Color.White
        Me.Minute05.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minute05.ForeColor = System.Drawing.Color.Black
        Me.Minute05.Location = New System.Drawing.Point(89, 300)
        Me.Minute05.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minute05.MaxLength = 2
        Me.Minute05.Name = "Minute05"
        Me.Minute05.Size = New System.Drawing.Size(61, 53)
        Me.Minute05.TabIndex = 21
        Me.Minute05.Text = "00"
        Me.Minute05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Heure05
        '
        Me.Heure05.BackColor = System.Drawing.Color.White
        Me.Heure05.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Heure05.ForeColor = System.Drawing.Color.Black
        Me.Heure05.Location = New System.Drawing.Point(20, 300)
        Me.Heure05.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Heure05.MaxLength = 2
        Me.Heure05.Name = "Heure05"
        Me.Heure05.Size = New System.Drawing.Size(61, 53)
        Me.Heure05.TabIndex = 20
        Me.Heure05.Text = "00"
        Me.Heure05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Seconde04
        '
        Me.Seconde04.BackColor = System.Drawing.Color.White
        Me.Seconde04.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconde04.ForeColor = System.Drawing.Color.Black
        Me.Seconde04.Location = New System.Drawing.Point(158, 239)
        Me.Seconde04.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Seconde04.MaxLength = 2
        Me.Seconde04.Name = "Seconde04"
        Me.Seconde04.Size = New System.Drawing.Size(61, 53)
        Me.Seconde04.TabIndex = 17
        Me.Seconde04.Text = "00"
        Me.Seconde04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minute04
        '
        Me.Minute04.BackColor = System.Drawing.Color.White
        Me.Minute04.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minute04.ForeColor = System.Drawing.Color.Black
        Me.Minute04.Location = New System.Drawing.Point(89, 239)
        Me.Minute04.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minute04.MaxLength = 2
        Me.Minute04.Name = "Minute04"
        Me.Minute04.Size = New System.Drawing.Size(61, 53)
        Me.Minute04.TabIndex = 16
        Me.Minute04.Text = "00"
        Me.Minute04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Heure04
        '
        Me.Heure04.BackColor = System.Drawing.Color.White
        Me.Heure04.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Heure04.ForeColor = System.Drawing.Color.Black
        Me.Heure04.Location = New System.Drawing.Point(20, 239)
        Me.Heure04.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Heure04.MaxLength = 2
        Me.Heure04.Name = "Heure04"
        Me.Heure04.Size = New System.Drawing.Size(61, 53)
        Me.Heure04.TabIndex = 15
        Me.Heure04.Text = "00"
        Me.Heure04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(25, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 14)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Heures"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(97, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 14)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Minutes"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(163, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 14)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Secondes"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 527)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 14)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Temps de préparation armée"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(259, 527)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 14)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Temps de Lag"
        '
        'Lag
        '
        Me.Lag.BackColor = System.Drawing.Color.White
        Me.Lag.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lag.ForeColor = System.Drawing.Color.Black
        Me.Lag.Location = New System.Drawing.Point(340, 508)
        Me.Lag.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Lag.MaxLength = 1
        Me.Lag.Name = "Lag"
        Me.Lag.Size = New System.Drawing.Size(28, 53)
        Me.Lag.TabIndex = 35
        Me.Lag.Text = "3"
        Me.Lag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Alerte
        '
        Me.Alerte.BackColor = System.Drawing.Color.White
        Me.Alerte.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alerte.ForeColor = System.Drawing.Color.Black
        Me.Alerte.Location = New System.Drawing.Point(158, 508)
        Me.Alerte.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Alerte.MaxLength = 3
        Me.Alerte.Name = "Alerte"
        Me.Alerte.Size = New System.Drawing.Size(71, 53)
        Me.Alerte.TabIndex = 34
        Me.Alerte.Text = "120"
        Me.Alerte.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Seconde07
        '
        Me.Seconde07.BackColor = System.Drawing.Color.White
        Me.Seconde07.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconde07.ForeColor = System.Drawing.Color.Black
        Me.Seconde07.Location = New System.Drawing.Point(158, 422)
        Me.Seconde07.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Seconde07.MaxLength = 2
        Me.Seconde07.Name = "Seconde07"
        Me.Seconde07.Size = New System.Drawing.Size(61, 53)
        Me.Seconde07.TabIndex = 32
        Me.Seconde07.Text = "00"
        Me.Seconde07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minute07
        '
        Me.Minute07.BackColor = System.Drawing.Color.White
        Me.Minute07.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minute07.ForeColor = System.Drawing.Color.Black
        Me.Minute07.Location = New System.Drawing.Point(89, 422)
        Me.Minute07.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minute07.MaxLength = 2
        Me.Minute07.Name = "Minute07"
        Me.Minute07.Size = New System.Drawing.Size(61, 53)
        Me.Minute07.TabIndex = 31
        Me.Minute07.Text = "00"
        Me.Minute07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Heure07
        '
        Me.Heure07.BackColor = System.Drawing.Color.White
        Me.Heure07.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Heure07.ForeColor = System.Drawing.Color.Black
        Me.Heure07.Location = New System.Drawing.Point(20, 422)
        Me.Heure07.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Heure07.MaxLength = 2
        Me.Heure07.Name = "Heure07"
        Me.Heure07.Size = New System.Drawing.Size(61, 53)
        Me.Heure07.TabIndex = 30
        Me.Heure07.Text = "00"
        Me.Heure07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Seconde06
        '
        Me.Seconde06.BackColor = System.Drawing.Color.White
        Me.Seconde06.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconde06.ForeColor = System.Drawing.Color.Black
        Me.Seconde06.Location = New System.Drawing.Point(158, 361)
        Me.Seconde06.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Seconde06.MaxLength = 2
        Me.Seconde06.Name = "Seconde06"
        Me.Seconde06.Size = New System.Drawing.Size(61, 53)
        Me.Seconde06.TabIndex = 27
        Me.Seconde06.Text = "00"
        Me.Seconde06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minute06
        '
        Me.Minute06.BackColor = System.Drawing.Color.White
        Me.Minute06.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minute06.ForeColor = System.Drawing.Color.Black
        Me.Minute06.Location = New System.Drawing.Point(89, 361)
        Me.Minute06.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Minute06.MaxLength = 2
        Me.Minute06.Name = "Minute06"
        Me.Minute06.Size = New System.Drawing.Size(61, 53)
        Me.Minute06.TabIndex = 26
        Me.Minute06.Text = "00"
        Me.Minute06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Heure06
        '
        Me.Heure06.BackColor = System.Drawing.Color.White
        Me.Heure06.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Heure06.ForeColor = System.Drawing.Color.Black
        Me.Heure06.Location = New System.Drawing.Point(20, 361)
        Me.Heure06.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Heure06.MaxLength = 2
        Me.Heure06.Name = "Heure06"
        Me.Heure06.Size = New System.Drawing.Size(61, 53)
        Me.Heure06.TabIndex = 25
        Me.Heure06.Text = "00"
        Me.Heure06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.Black
        Me.TextBox7.Location = New System.Drawing.Point(262, 69)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(180, 20)
        Me.TextBox7.TabIndex = 3
        Me.TextBox7.Text = "Plus grande durée"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.Black
        Me.TextBox8.Location = New System.Drawing.Point(262, 150)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(180, 20)
        Me.TextBox8.TabIndex = 8
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.Black
        Me.TextBox9.Location = New System.Drawing.Point(262, 211)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(180, 20)
        Me.TextBox9.TabIndex = 13
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.White
        Me.TextBox10.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.ForeColor = System.Drawing.Color.Black
        Me.TextBox10.Location = New System.Drawing.Point(262, 272)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(180, 20)
        Me.TextBox10.TabIndex = 18
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.White
        Me.TextBox11.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.ForeColor = System.Drawing.Color.Black
        Me.TextBox11.Location = New System.Drawing.Point(262, 333)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(177, 20)
        Me.TextBox11.TabIndex = 23
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.White
        Me.TextBox12.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.ForeColor = System.Drawing.Color.Black
        Me.TextBox12.Location = New System.Drawing.Point(262, 394)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(180, 20)
        Me.TextBox12.TabIndex = 28
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.White
        Me.TextBox13.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.ForeColor = System.Drawing.Color.Black
        Me.TextBox13.Location = New System.Drawing.Point(262, 455)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(180, 20)
        Me.TextBox13.TabIndex = 33
        '
        'Timer01
        '
        Me.Timer01.Interval = 50
        '
        'Dizieme
        '
        Me.Dizieme.Font = New System.Drawing.Font("Times New Roman", 30.0!)
        Me.Dizieme.Location = New System.Drawing.Point(216, 36)
        Me.Dizieme.Name = "Dizieme"
        Me.Dizieme.ReadOnly = True
        Me.Dizieme.Size = New System.Drawing.Size(26, 53)
        Me.Dizieme.TabIndex = 68
        Me.Dizieme.Text = "0"
        '
        'XA1
        '
        Me.XA1.BackColor = System.Drawing.Color.Gold
        Me.XA1.FlatAppearance.BorderColor = System.Drawing.Color.Lime
        Me.XA1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XA1.Location = New System.Drawing.Point(262, 36)
        Me.XA1.Name = "XA1"
        Me.XA1.Size = New System.Drawing.Size(25, 25)
        Me.XA1.TabIndex = 69
        Me.XA1.Text = "X1"
        Me.XA1.UseVisualStyleBackColor = False
        '
        'XA2
        '
        Me.XA2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XA2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XA2.Location = New System.Drawing.Point(293, 36)
        Me.XA2.Name = "XA2"
        Me.XA2.Size = New System.Drawing.Size(25, 25)
        Me.XA2.TabIndex = 70
        Me.XA2.Text = "X2"
        Me.XA2.UseVisualStyleBackColor = False
        '
        'XA3
        '
        Me.XA3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XA3.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XA3.Location = New System.Drawing.Point(324, 36)
        Me.XA3.Name = "XA3"
        Me.XA3.Size = New System.Drawing.Size(25, 25)
        Me.XA3.TabIndex = 71
        Me.XA3.Text = "X3"
        Me.XA3.UseVisualStyleBackColor = False
        '
        'XA4
        '
        Me.XA4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XA4.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XA4.Location = New System.Drawing.Point(355, 36)
        Me.XA4.Name = "XA4"
        Me.XA4.Size = New System.Drawing.Size(25, 25)
        Me.XA4.TabIndex = 72
        Me.XA4.Text = "X4"
        Me.XA4.UseVisualStyleBackColor = False
        '
        'XA6
        '
        Me.XA6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XA6.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XA6.Location = New System.Drawing.Point(417, 36)
        Me.XA6.Name = "XA6"
        Me.XA6.Size = New System.Drawing.Size(25, 25)
        Me.XA6.TabIndex = 73
        Me.XA6.Text = "X6"
        Me.XA6.UseVisualStyleBackColor = False
        '
        'XB6
        '
        Me.XB6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XB6.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB6.Location = New System.Drawing.Point(417, 119)
        Me.XB6.Name = "XB6"
        Me.XB6.Size = New System.Drawing.Size(25, 25)
        Me.XB6.TabIndex = 80
        Me.XB6.Text = "X6"
        Me.XB6.UseVisualStyleBackColor = False
        '
        'XB4
        '
        Me.XB4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XB4.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB4.Location = New System.Drawing.Point(355, 119)
        Me.XB4.Name = "XB4"
        Me.XB4.Size = New System.Drawing.Size(25, 25)
        Me.XB4.TabIndex = 79
        Me.XB4.Text = "X4"
        Me.XB4.UseVisualStyleBackColor = False
        '
        'XB3
        '
        Me.XB3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XB3.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB3.Location = New System.Drawing.Point(324, 119)
        Me.XB3.Name = "XB3"
        Me.XB3.Size = New System.Drawing.Size(25, 25)
        Me.XB3.TabIndex = 78
        Me.XB3.Text = "X3"
        Me.XB3.UseVisualStyleBackColor = False
        '
        'XB2
        '
        Me.XB2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XB2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB2.Location = New System.Drawing.Point(293, 119)
        Me.XB2.Name = "XB2"
        Me.XB2.Size = New System.Drawing.Size(25, 25)
        Me.XB2.TabIndex = 77
        Me.XB2.Text = "X2"
        Me.XB2.UseVisualStyleBackColor = False
        '
        'XB1
        '
        Me.XB1.BackColor = System.Drawing.Color.Gold
        Me.XB1.FlatAppearance.BorderColor = System.Drawing.Color.Lime
        Me.XB1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB1.Location = New System.Drawing.Point(262, 119)
        Me.XB1.Name = "XB1"
        Me.XB1.Size = New System.Drawing.Size(25, 25)
        Me.XB1.TabIndex = 76
        Me.XB1.Text = "X1"
        Me.XB1.UseVisualStyleBackColor = False
        '
        'XC6
        '
        Me.XC6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XC6.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XC6.Location = New System.Drawing.Point(417, 183)
        Me.XC6.Name = "XC6"
        Me.XC6.Size = New System.Drawing.Size(25, 25)
        Me.XC6.TabIndex = 85
        Me.XC6.Text = "X6"
        Me.XC6.UseVisualStyleBackColor = False
        '
        'XC4
        '
        Me.XC4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XC4.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XC4.Location = New System.Drawing.Point(355, 183)
        Me.XC4.Name = "XC4"
        Me.XC4.Size = New System.Drawing.Size(25, 25)
        Me.XC4.TabIndex = 84
        Me.XC4.Text = "X4"
        Me.XC4.UseVisualStyleBackColor = False
        '
        'XC3
        '
        Me.XC3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XC3.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XC3.Location = New System.Drawing.Point(324, 183)
        Me.XC3.Name = "XC3"
        Me.XC3.Size = New System.Drawing.Size(25, 25)
        Me.XC3.TabIndex = 83
        Me.XC3.Text = "X3"
        Me.XC3.UseVisualStyleBackColor = False
        '
        'XC2
        '
        Me.XC2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XC2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XC2.Location = New System.Drawing.Point(293, 183)
        Me.XC2.Name = "XC2"
        Me.XC2.Size = New System.Drawing.Size(25, 25)
        Me.XC2.TabIndex = 82
        Me.XC2.Text = "X2"
        Me.XC2.UseVisualStyleBackColor = False
        '
        'XC1
        '
        Me.XC1.BackColor = System.Drawing.Color.Gold
        Me.XC1.FlatAppearance.BorderColor = System.Drawing.Color.Lime
        Me.XC1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XC1.Location = New System.Drawing.Point(262, 183)
        Me.XC1.Name = "XC1"
        Me.XC1.Size = New System.Drawing.Size(25, 25)
        Me.XC1.TabIndex = 81
        Me.XC1.Text = "X1"
        Me.XC1.UseVisualStyleBackColor = False
        '
        'XD6
        '
        Me.XD6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XD6.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XD6.Location = New System.Drawing.Point(417, 244)
        Me.XD6.Name = "XD6"
        Me.XD6.Size = New System.Drawing.Size(25, 25)
        Me.XD6.TabIndex = 90
        Me.XD6.Text = "X6"
        Me.XD6.UseVisualStyleBackColor = False
        '
        'XD4
        '
        Me.XD4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XD4.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XD4.Location = New System.Drawing.Point(355, 244)
        Me.XD4.Name = "XD4"
        Me.XD4.Size = New System.Drawing.Size(25, 25)
        Me.XD4.TabIndex = 89
        Me.XD4.Text = "X4"
        Me.XD4.UseVisualStyleBackColor = False
        '
        'XD3
        '
        Me.XD3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XD3.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XD3.Location = New System.Drawing.Point(324, 244)
        Me.XD3.Name = "XD3"
        Me.XD3.Size = New System.Drawing.Size(25, 25)
        Me.XD3.TabIndex = 88
        Me.XD3.Text = "X3"
        Me.XD3.UseVisualStyleBackColor = False
        '
        'XD2
        '
        Me.XD2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XD2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XD2.Location = New System.Drawing.Point(293, 244)
        Me.XD2.Name = "XD2"
        Me.XD2.Size = New System.Drawing.Size(25, 25)
        Me.XD2.TabIndex = 87
        Me.XD2.Text = "X2"
        Me.XD2.UseVisualStyleBackColor = False
        '
        'XD1
        '
        Me.XD1.BackColor = System.Drawing.Color.Gold
        Me.XD1.FlatAppearance.BorderColor = System.Drawing.Color.Lime
        Me.XD1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XD1.Location = New System.Drawing.Point(262, 244)
        Me.XD1.Name = "XD1"
        Me.XD1.Size = New System.Drawing.Size(25, 25)
        Me.XD1.TabIndex = 86
        Me.XD1.Text = "X1"
        Me.XD1.UseVisualStyleBackColor = False
        '
        'XE6
        '
        Me.XE6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XE6.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XE6.Location = New System.Drawing.Point(417, 305)
        Me.XE6.Name = "XE6"
        Me.XE6.Size = New System.Drawing.Size(25, 25)
        Me.XE6.TabIndex = 95
        Me.XE6.Text = "X6"
        Me.XE6.UseVisualStyleBackColor = False
        '
        'XE4
        '
        Me.XE4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XE4.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XE4.Location = New System.Drawing.Point(355, 305)
        Me.XE4.Name = "XE4"
        Me.XE4.Size = New System.Drawing.Size(25, 25)
        Me.XE4.TabIndex = 94
        Me.XE4.Text = "X4"
        Me.XE4.UseVisualStyleBackColor = False
        '
        'XE3
        '
        Me.XE3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XE3.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XE3.Location = New System.Drawing.Point(324, 305)
        Me.XE3.Name = "XE3"
        Me.XE3.Size = New System.Drawing.Size(25, 25)
        Me.XE3.TabIndex = 93
        Me.XE3.Text = "X3"
        Me.XE3.UseVisualStyleBackColor = False
        '
        'XE2
        '
        Me.XE2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XE2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XE2.Location = New System.Drawing.Point(293, 305)
        Me.XE2.Name = "XE2"
        Me.XE2.Size = New System.Drawing.Size(25, 25)
        Me.XE2.TabIndex = 92
        Me.XE2.Text = "X2"
        Me.XE2.UseVisualStyleBackColor = False
        '
        'XE1
        '
        Me.XE1.BackColor = System.Drawing.Color.Gold
        Me.XE1.FlatAppearance.BorderColor = System.Drawing.Color.Lime
        Me.XE1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XE1.Location = New System.Drawing.Point(262, 305)
        Me.XE1.Name = "XE1"
        Me.XE1.Size = New System.Drawing.Size(25, 25)
        Me.XE1.TabIndex = 91
        Me.XE1.Text = "X1"
        Me.XE1.UseVisualStyleBackColor = False
        '
        'XF6
        '
        Me.XF6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XF6.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XF6.Location = New System.Drawing.Point(417, 366)
        Me.XF6.Name = "XF6"
        Me.XF6.Size = New System.Drawing.Size(25, 25)
        Me.XF6.TabIndex = 100
        Me.XF6.Text = "X6"
        Me.XF6.UseVisualStyleBackColor = False
        '
        'XF4
        '
        Me.XF4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XF4.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XF4.Location = New System.Drawing.Point(355, 366)
        Me.XF4.Name = "XF4"
        Me.XF4.Size = New System.Drawing.Size(25, 25)
        Me.XF4.TabIndex = 99
        Me.XF4.Text = "X4"
        Me.XF4.UseVisualStyleBackColor = False
        '
        'XF3
        '
        Me.XF3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XF3.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XF3.Location = New System.Drawing.Point(324, 366)
        Me.XF3.Name = "XF3"
        Me.XF3.Size = New System.Drawing.Size(25, 25)
        Me.XF3.TabIndex = 98
        Me.XF3.Text = "X3"
        Me.XF3.UseVisualStyleBackColor = False
        '
        'XF2
        '
        Me.XF2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XF2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XF2.Location = New System.Drawing.Point(293, 366)
        Me.XF2.Name = "XF2"
        Me.XF2.Size = New System.Drawing.Size(25, 25)
        Me.XF2.TabIndex = 97
        Me.XF2.Text = "X2"
        Me.XF2.UseVisualStyleBackColor = False
        '
        'XF1
        '
        Me.XF1.BackColor = System.Drawing.Color.Gold
        Me.XF1.FlatAppearance.BorderColor = System.Drawing.Color.Lime
        Me.XF1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XF1.Location = New System.Drawing.Point(262, 366)
        Me.XF1.Name = "XF1"
        Me.XF1.Size = New System.Drawing.Size(25, 25)
        Me.XF1.TabIndex = 96
        Me.XF1.Text = "X1"
        Me.XF1.UseVisualStyleBackColor = False
        '
        'XG6
        '
        Me.XG6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XG6.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XG6.Location = New System.Drawing.Point(417, 427)
        Me.XG6.Name = "XG6"
        Me.XG6.Size = New System.Drawing.Size(25, 25)
        Me.XG6.TabIndex = 105
        Me.XG6.Text = "X6"
        Me.XG6.UseVisualStyleBackColor = False
        '
        'XG4
        '
        Me.XG4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XG4.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XG4.Location = New System.Drawing.Point(355, 427)
        Me.XG4.Name = "XG4"
        Me.XG4.Size = New System.Drawing.Size(25, 25)
        Me.XG4.TabIndex = 104
        Me.XG4.Text = "X4"
        Me.XG4.UseVisualStyleBackColor = False
        '
        'XG3
        '
        Me.XG3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XG3.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XG3.Location = New System.Drawing.Point(324, 427)
        Me.XG3.Name = "XG3"
        Me.XG3.Size = New System.Drawing.Size(25, 25)
        Me.XG3.TabIndex = 103
        Me.XG3.Text = "X3"
        Me.XG3.UseVisualStyleBackColor = False
        '
        'XG2
        '
        Me.XG2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XG2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XG2.Location = New System.Drawing.Point(293, 427)
        Me.XG2.Name = "XG2"
        Me.XG2.Size = New System.Drawing.Size(25, 25)
        Me.XG2.TabIndex = 102
        Me.XG2.Text = "X2"
        Me.XG2.UseVisualStyleBackColor = False
        '
        'XG1
        '
        Me.XG1.BackColor = System.Drawing.Color.Gold
        Me.XG1.FlatAppearance.BorderColor = System.Drawing.Color.Lime
        Me.XG1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XG1.Location = New System.Drawing.Point(262, 427)
        Me.XG1.Name = "XG1"
        Me.XG1.Size = New System.Drawing.Size(25, 25)
        Me.XG1.TabIndex = 101
        Me.XG1.Text = "X1"
        Me.XG1.UseVisualStyleBackColor = False
        '
        'Clear
        '
        Me.Clear.Location = New System.Drawing.Point(167, 594)
        Me.Clear.Name = "Clear"
        Me.Clear.Size = New System.Drawing.Size(75, 30)
        Me.Clear.TabIndex = 106
        Me.Clear.Text = "Clear"
        Me.Clear.UseVisualStyleBackColor = True
        '
        'Top
        '
        Me.Top.Location = New System.Drawing.Point(284, 594)
        Me.Top.Name = "Top"
        Me.Top.Size = New System.Drawing.Size(49, 30)
        Me.Top.TabIndex = 107
        Me.Top.Text = "Top"
        Me.Top.UseVisualStyleBackColor = True
        '
        'XA5
        '
        Me.XA5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XA5.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XA5.Location = New System.Drawing.Point(386, 36)
        Me.XA5.Name = "XA5"
        Me.XA5.Size = New System.Drawing.Size(25, 25)
        Me.XA5.TabIndex = 108
        Me.XA5.Text = "X5"
        Me.XA5.UseVisualStyleBackColor = False
        '
        'XB5
        '
        Me.XB5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XB5.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB5.Location = New System.Drawing.Point(386, 119)
        Me.XB5.Name = "XB5"
        Me.XB5.Size = New System.Drawing.Size(25, 25)
        Me.XB5.TabIndex = 109
        Me.XB5.Text = "X5"
        Me.XB5.UseVisualStyleBackColor = False
        '
        'XC5
        '
        Me.XC5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XC5.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XC5.Location = New System.Drawing.Point(386, 183)
        Me.XC5.Name = "XC5"
        Me.XC5.Size = New System.Drawing.Size(25, 25)
        Me.XC5.TabIndex = 110
        Me.XC5.Text = "X5"
        Me.XC5.UseVisualStyleBackColor = False
        '
        'XD5
        '
        Me.XD5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XD5.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XD5.Location = New System.Drawing.Point(386, 244)
        Me.XD5.Name = "XD5"
        Me.XD5.Size = New System.Drawing.Size(25, 25)
        Me.XD5.TabIndex = 111
        Me.XD5.Text = "X5"
        Me.XD5.UseVisualStyleBackColor = False
        '
        'XE5
        '
        Me.XE5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XE5.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XE5.Location = New System.Drawing.Point(386, 305)
        Me.XE5.Name = "XE5"
        Me.XE5.Size = New System.Drawing.Size(25, 25)
        Me.XE5.TabIndex = 112
        Me.XE5.Text = "X5"
        Me.XE5.UseVisualStyleBackColor = False
        '
        'XF5
        '
        Me.XF5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XF5.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XF5.Location = New System.Drawing.Point(386, 366)
        Me.XF5.Name = "XF5"
        Me.XF5.Size = New System.Drawing.Size(25, 25)
        Me.XF5.TabIndex = 113
        Me.XF5.Text = "X5"
        Me.XF5.UseVisualStyleBackColor = False
        '
        'XG5
        '
        Me.XG5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XG5.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XG5.Location = New System.Drawing.Point(386, 427)
        Me.XG5.Name = "XG5"
        Me.XG5.Size = New System.Drawing.Size(25, 25)
        Me.XG5.TabIndex = 114
        Me.XG5.Text = "X5"
        Me.XG5.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AcceptButton = Me.Depart01
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 11.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(451, 640)
        Me.Controls.Add(Me.XG5)
        Me.Controls.Add(Me.XF5)
        Me.Controls.Add(Me.XE5)
        Me.Controls.Add(Me.XD5)
        Me.Controls.Add(Me.XC5)
        Me.Controls.Add(Me.XB5)
        Me.Controls.Add(Me.XA5)
        Me.Controls.Add(Me.Top)
        Me.Controls.Add(Me.Clear)
        Me.Controls.Add(Me.XG6)
        Me.Controls.Add(Me.XG4)
        Me.Controls.Add(Me.XG3)
        Me.Controls.Add(Me.XG2)
        Me.Controls.Add(Me.XG1)
        Me.Controls.Add(Me.XF6)
        Me.Controls.Add(Me.XF4)
        Me.Controls.Add(Me.XF3)
        Me.Controls.Add(Me.XF2)
        Me.Controls.Add(Me.XF1)
        Me.Controls.Add(Me.XE6)
        Me.Controls.Add(Me.XE4)
        Me.Controls.Add(Me.XE3)
        Me.Controls.Add(Me.XE2)
        Me.Controls.Add(Me.XE1)
        Me.Controls.Add(Me.XD6)
        Me.Controls.Add(Me.XD4)
        Me.Controls.Add(Me.XD3)
        Me.Controls.Add(Me.XD2)
        Me.Controls.Add(Me.XD1)
        Me.Controls.Add(Me.XC6)
        Me.Controls.Add(Me.XC4)
        Me.Controls.Add(Me.XC3)
        Me.Controls.Add(Me.XC2)
        Me.Controls.Add(Me.XC1)
        Me.Controls.Add(Me.XB6)
        Me.Controls.Add(Me.XB4)
        Me.Controls.Add(Me.XB3)
        Me.Controls.Add(Me.XB2)
        Me.Controls.Add(Me.XB1)
        Me.Controls.Add(Me.XA6)
        Me.Controls.Add(Me.XA4)
        Me.Controls.Add(Me.XA3)
        Me.Controls.Add(Me.XA2)
        Me.Controls.Add(Me.XA1)
        Me.Controls.Add(Me.Dizieme)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Seconde07)
        Me.Controls.Add(Me.Minute07)
        Me.Controls.Add(Me.Heure07)
        Me.Controls.Add(Me.Seconde06)
        Me.Controls.Add(Me.Minute06)
        Me.Controls.Add(Me.Heure06)
        Me.Controls.Add(Me.Lag)
        Me.Controls.Add(Me.Alerte)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Seconde05)
        Me.Controls.Add(Me.Minute05)
        Me.Controls.Add(Me.Heure05)
        Me.Controls.Add(Me.Seconde04)
        Me.Controls.Add(Me.Minute04)
        Me.Controls.Add(Me.Heure04)
        Me.Controls.Add(Me.Depart01)
        Me.Controls.Add(Me.Seconde03)
        Me.Controls.Add(Me.Minute03)
        Me.Controls.Add(Me.Heure03)
        Me.Controls.Add(Me.Seconde02)
        Me.Controls.Add(Me.Minute02)
        Me.Controls.Add(Me.Heure02)
        Me.Controls.Add(Me.Seconde01)
        Me.Controls.Add(Me.Minute01)
        Me.Controls.Add(Me.Heure01)
        Me.Font = New System.Drawing.Font("Marlett", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Synchros V1.3 @EvsaVel - Veilleur"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
