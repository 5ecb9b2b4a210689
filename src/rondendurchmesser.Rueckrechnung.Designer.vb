Partial Class rondendurchmesser
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentRueckrechnung()
        Me.Label63.Location = New System.Drawing.Point(181, 124)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(26, 13)
        Me.Label63.TabIndex = 8
        Me.Label63.Text = "mm²"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(294, 36)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(24, 13)
        Me.Label62.TabIndex = 7
        Me.Label62.Text = "cm³"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label61.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(208, 42)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(55, 15)
        Me.Label61.TabIndex = 6
        Me.Label61.Text = "Übernahme"
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox11.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(67, 116)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(107, 26)
        Me.TextBox11.TabIndex = 5
        Me.TextBox11.Text = "Fläche in mm²"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(38, 124)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(23, 13)
        Me.Label60.TabIndex = 4
        Me.Label60.Text = "A ="
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(165, 35)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(26, 13)
        Me.Label59.TabIndex = 3
        Me.Label59.Text = "mm³"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(76, 42)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(55, 15)
        Me.Label58.TabIndex = 2
        Me.Label58.Text = "Übernahme"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(3, 19)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(64, 52)
        Me.Label57.TabIndex = 1
        Me.Label57.Text = "Summe " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "aller " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "beechneten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Flächen  "
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(15, 3)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(256, 13)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "Durchmeserder Ronde aus der Summe aller Volumen"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel7.Controls.Add(Me.Label260)
        Me.Panel7.Controls.Add(Me.Label259)
        Me.Panel7.Controls.Add(Me.Label258)
        Me.Panel7.Controls.Add(Me.Label257)
        Me.Panel7.Controls.Add(Me.Label256)
        Me.Panel7.Controls.Add(Me.Label255)
        Me.Panel7.Controls.Add(Me.Label254)
        Me.Panel7.Controls.Add(Me.Label253)
        Me.Panel7.Controls.Add(Me.Label252)
        Me.Panel7.Controls.Add(Me.Label251)
        Me.Panel7.Controls.Add(Me.Label250)
        Me.Panel7.Controls.Add(Me.Label249)
        Me.Panel7.Controls.Add(Me.Label248)
        Me.Panel7.Controls.Add(Me.Label247)
        Me.Panel7.Controls.Add(Me.Label246)
        Me.Panel7.Controls.Add(Me.Label245)
        Me.Panel7.Controls.Add(Me.Label244)
        Me.Panel7.Controls.Add(Me.Label243)
        Me.Panel7.Controls.Add(Me.Label242)
        Me.Panel7.Controls.Add(Me.Label241)
        Me.Panel7.Controls.Add(Me.Label240)
        Me.Panel7.Controls.Add(Me.TextBox26)
        Me.Panel7.Controls.Add(Me.TextBox25)
        Me.Panel7.Controls.Add(Me.Label239)
        Me.Panel7.Controls.Add(Me.Label238)
        Me.Panel7.Controls.Add(Me.Label237)
        Me.Panel7.Controls.Add(Me.Label236)
        Me.Panel7.Controls.Add(Me.Label235)
        Me.Panel7.Controls.Add(Me.Label234)
        Me.Panel7.Controls.Add(Me.Label233)
        Me.Panel7.Controls.Add(Me.Label232)
        Me.Panel7.Controls.Add(Me.Label231)
        Me.Panel7.Controls.Add(Me.Label230)
        Me.Panel7.Controls.Add(Me.Panel10)
        Me.Panel7.Controls.Add(Me.Label221)
        Me.Panel7.Controls.Add(Me.Label220)
        Me.Panel7.Controls.Add(Me.Label219)
        Me.Panel7.Controls.Add(Me.Label218)
        Me.Panel7.Controls.Add(Me.Label217)
        Me.Panel7.Controls.Add(Me.Label216)
        Me.Panel7.Controls.Add(Me.Label215)
        Me.Panel7.Controls.Add(Me.Label214)
        Me.Panel7.Controls.Add(Me.Label213)
        Me.Panel7.Controls.Add(Me.Label212)
        Me.Panel7.Controls.Add(Me.Label211)
        Me.Panel7.Controls.Add(Me.Label210)
        Me.Panel7.Controls.Add(Me.Label209)
        Me.Panel7.Controls.Add(Me.Label208)
        Me.Panel7.Controls.Add(Me.Label207)
        Me.Panel7.Controls.Add(Me.Label206)
        Me.Panel7.Controls.Add(Me.Label205)
        Me.Panel7.Controls.Add(Me.Label204)
        Me.Panel7.Controls.Add(Me.Panel9)
        Me.Panel7.Controls.Add(Me.Label202)
        Me.Panel7.Controls.Add(Me.Label201)
        Me.Panel7.Controls.Add(Me.Label200)
        Me.Panel7.Controls.Add(Me.Label199)
        Me.Panel7.Controls.Add(Me.Label198)
        Me.Panel7.Controls.Add(Me.Label197)
        Me.Panel7.Controls.Add(Me.Label196)
        Me.Panel7.Controls.Add(Me.Label195)
        Me.Panel7.Controls.Add(Me.Label194)
        Me.Panel7.Controls.Add(Me.Label193)
        Me.Panel7.Controls.Add(Me.Label192)
        Me.Panel7.Controls.Add(Me.Label191)
        Me.Panel7.Controls.Add(Me.Label190)
        Me.Panel7.Controls.Add(Me.Label189)
        Me.Panel7.Controls.Add(Me.Label188)
        Me.Panel7.Controls.Add(Me.Label187)
        Me.Panel7.Controls.Add(Me.Label186)
        Me.Panel7.Controls.Add(Me.Label185)
        Me.Panel7.Controls.Add(Me.Label184)
        Me.Panel7.Controls.Add(Me.Label183)
        Me.Panel7.Controls.Add(Me.Label182)
        Me.Panel7.Controls.Add(Me.Label181)
        Me.Panel7.Controls.Add(Me.Label180)
        Me.Panel7.Controls.Add(Me.Label179)
        Me.Panel7.Controls.Add(Me.Label178)
        Me.Panel7.Controls.Add(Me.Button15)
        Me.Panel7.Controls.Add(Me.Label177)
        Me.Panel7.Controls.Add(Me.Label176)
        Me.Panel7.Controls.Add(Me.Label175)
        Me.Panel7.Location = New System.Drawing.Point(642, 85)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(283, 802)
        Me.Panel7.TabIndex = 232
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Location = New System.Drawing.Point(207, 631)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(23, 13)
        Me.Label260.TabIndex = 81
        Me.Label260.Text = "mm"
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Location = New System.Drawing.Point(145, 752)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(51, 13)
        Me.Label259.TabIndex = 80
        Me.Label259.Text = "Label259"
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Location = New System.Drawing.Point(145, 729)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(51, 13)
        Me.Label258.TabIndex = 79
        Me.Label258.Text = "Label258"
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Location = New System.Drawing.Point(145, 700)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(51, 13)
        Me.Label257.TabIndex = 78
        Me.Label257.Text = "Label257"
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Location = New System.Drawing.Point(145, 677)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(51, 13)
        Me.Label256.TabIndex = 77
        Me.Label256.Text = "Label256"
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Location = New System.Drawing.Point(145, 652)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(51, 13)
        Me.Label255.TabIndex = 76
        Me.Label255.Text = "Label255"
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Location = New System.Drawing.Point(145, 631)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(51, 13)
        Me.Label254.TabIndex = 75
        Me.Label254.Text = "Label254"
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Location = New System.Drawing.Point(116, 631)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(22, 13)
        Me.Label253.TabIndex = 74
        Me.Label253.Text = "d ="
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Location = New System.Drawing.Point(87, 631)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(23, 13)
        Me.Label252.TabIndex = 73
        Me.Label252.Text = "mm"
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Location = New System.Drawing.Point(43, 752)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(28, 13)
        Me.Label251.TabIndex = 72
        Me.Label251.Text = "3,00"
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Location = New System.Drawing.Point(44, 729)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(28, 13)
        Me.Label250.TabIndex = 71
        Me.Label250.Text = "2,50"
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Location = New System.Drawing.Point(43, 700)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(28, 13)
        Me.Label249.TabIndex = 70
        Me.Label249.Text = "2,00"
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(43, 677)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(28, 13)
        Me.Label248.TabIndex = 69
        Me.Label248.Text = "1,50"
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(44, 653)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(28, 13)
        Me.Label247.TabIndex = 68
        Me.Label247.Text = "1,00"
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Location = New System.Drawing.Point(44, 631)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(28, 13)
        Me.Label246.TabIndex = 67
        Me.Label246.Text = "0,50"
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Location = New System.Drawing.Point(11, 631)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(24, 13)
        Me.Label245.TabIndex = 66
        Me.Label245.Text = "s = "
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Location = New System.Drawing.Point(253, 606)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(26, 13)
        Me.Label244.TabIndex = 65
        Me.Label244.Text = "mm³"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.BackColor = System.Drawing.Color.White
        Me.Label243.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(150, 600)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(69, 20)
        Me.Label243.TabIndex = 64
        Me.Label243.Text = "berechnet"
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Location = New System.Drawing.Point(14, 606)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(133, 13)
        Me.Label242.TabIndex = 63
        Me.Label242.Text = "Volumen dieser Ronde V ="
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(250, 563)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(23, 13)
        Me.Label241.TabIndex = 62
        Me.Label241.Text = "mm"
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Location = New System.Drawing.Point(250, 536)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(23, 13)
        Me.Label240.TabIndex = 61
        Me.Label240.Text = "mm"
        '
        'TextBox26
        '
        Me.TextBox26.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(136, 563)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(100, 26)
        Me.TextBox26.TabIndex = 60
        Me.TextBox26.Text = "1,00"
        '
        'TextBox25
        '
        Me.TextBox25.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(135, 532)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(100, 26)
        Me.TextBox25.TabIndex = 59
        Me.TextBox25.Text = "1"
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Location = New System.Drawing.Point(53, 571)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(77, 13)
        Me.Label239.TabIndex = 58
        Me.Label239.Text = "Blechdicke s ="
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Location = New System.Drawing.Point(7, 541)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(123, 13)
        Me.Label238.TabIndex = 57
        Me.Label238.Text = "Rondendurchmesser d ="
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label237.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(203, 463)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(63, 20)
        Me.Label237.TabIndex = 56
        Me.Label237.Text = "Label237"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label236.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(203, 435)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(63, 20)
        Me.Label236.TabIndex = 55
        Me.Label236.Text = "Label236"
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label235.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(203, 409)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(63, 20)
        Me.Label235.TabIndex = 54
        Me.Label235.Text = "Label235"
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label234.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(203, 383)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(63, 20)
        Me.Label234.TabIndex = 53
        Me.Label234.Text = "Label234"
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label233.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.Location = New System.Drawing.Point(203, 354)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(71, 20)
        Me.Label233.TabIndex = 52
        Me.Label233.Text = "für s=1mm"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label232.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.Location = New System.Drawing.Point(203, 328)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(63, 20)
        Me.Label232.TabIndex = 51
        Me.Label232.Text = "Label232"
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Location = New System.Drawing.Point(216, 313)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(23, 13)
        Me.Label231.TabIndex = 50
        Me.Label231.Text = "mm"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label230.Location = New System.Drawing.Point(218, 298)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(22, 13)
        Me.Label230.TabIndex = 49
        Me.Label230.Text = "d ="
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel10.Controls.Add(Me.Label229)
        Me.Panel10.Controls.Add(Me.Label228)
        Me.Panel10.Controls.Add(Me.Label227)
        Me.Panel10.Controls.Add(Me.Label226)
        Me.Panel10.Controls.Add(Me.Label225)
        Me.Panel10.Controls.Add(Me.Label224)
        Me.Panel10.Controls.Add(Me.Label223)
        Me.Panel10.Controls.Add(Me.Label222)
        Me.Panel10.Location = New System.Drawing.Point(6, 196)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(259, 90)
        Me.Panel10.TabIndex = 48
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Location = New System.Drawing.Point(189, 55)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(26, 13)
        Me.Label229.TabIndex = 7
        Me.Label229.Text = "mm³"
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.BackColor = System.Drawing.Color.White
        Me.Label228.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(109, 53)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(69, 20)
        Me.Label228.TabIndex = 6
        Me.Label228.Text = "berechnet"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Location = New System.Drawing.Point(87, 57)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(23, 13)
        Me.Label227.TabIndex = 5
        Me.Label227.Text = "V ="
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Location = New System.Drawing.Point(3, 59)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(74, 13)
        Me.Label226.TabIndex = 4
        Me.Label226.Text = "mit s= 1,00mm"
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Location = New System.Drawing.Point(134, 28)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(26, 13)
        Me.Label225.TabIndex = 3
        Me.Label225.Text = "mm²"
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.Location = New System.Drawing.Point(29, 25)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(103, 20)
        Me.Label224.TabIndex = 2
        Me.Label224.Text = "Eingabe in mm²"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Location = New System.Drawing.Point(8, 28)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(23, 13)
        Me.Label223.TabIndex = 1
        Me.Label223.Text = "A ="
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Location = New System.Drawing.Point(44, 6)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(95, 13)
        Me.Label222.TabIndex = 0
        Me.Label222.Text = "mit Eingabe in mm²"
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Location = New System.Drawing.Point(124, 315)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(23, 13)
        Me.Label221.TabIndex = 47
        Me.Label221.Text = "mm"
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label220.Location = New System.Drawing.Point(124, 298)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(22, 13)
        Me.Label220.TabIndex = 46
        Me.Label220.Text = "d ="
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label219.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.Location = New System.Drawing.Point(120, 466)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(32, 20)
        Me.Label219.TabIndex = 45
        Me.Label219.Text = "leer"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label218.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.Location = New System.Drawing.Point(120, 435)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(32, 20)
        Me.Label218.TabIndex = 44
        Me.Label218.Text = "leer"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label217.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.Location = New System.Drawing.Point(120, 409)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(32, 20)
        Me.Label217.TabIndex = 43
        Me.Label217.Text = "leer"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label216.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(120, 383)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(32, 20)
        Me.Label216.TabIndex = 42
        Me.Label216.Text = "leer"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label215.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.Location = New System.Drawing.Point(120, 357)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(71, 20)
        Me.Label215.TabIndex = 41
        Me.Label215.Text = "für s=1mm"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label214.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(120, 329)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(32, 20)
        Me.Label214.TabIndex = 40
        Me.Label214.Text = "leer"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Location = New System.Drawing.Point(189, 173)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(24, 13)
        Me.Label213.TabIndex = 39
        Me.Label213.Text = "cm³"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label212.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.Location = New System.Drawing.Point(108, 168)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(69, 20)
        Me.Label212.TabIndex = 38
        Me.Label212.Text = "berechnet"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(87, 173)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(23, 13)
        Me.Label211.TabIndex = 37
        Me.Label211.Text = "V ="
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Location = New System.Drawing.Point(62, 173)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(23, 13)
        Me.Label210.TabIndex = 36
        Me.Label210.Text = "mm"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label209.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.Location = New System.Drawing.Point(28, 168)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(34, 20)
        Me.Label209.TabIndex = 35
        Me.Label209.Text = "1,00"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Location = New System.Drawing.Point(8, 173)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(21, 13)
        Me.Label208.TabIndex = 34
        Me.Label208.Text = "s ="
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Location = New System.Drawing.Point(227, 142)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(24, 13)
        Me.Label207.TabIndex = 33
        Me.Label207.Text = "cm²"
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label206.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(131, 137)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(90, 20)
        Me.Label206.TabIndex = 32
        Me.Label206.Text = "Eingabenliste"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Location = New System.Drawing.Point(102, 144)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(23, 13)
        Me.Label205.TabIndex = 31
        Me.Label205.Text = "A ="
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label204.Location = New System.Drawing.Point(4, 144)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(91, 13)
        Me.Label204.TabIndex = 30
        Me.Label204.Text = "nach Eingabeliste"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.Controls.Add(Me.Button16)
        Me.Panel9.Controls.Add(Me.Label203)
        Me.Panel9.Location = New System.Drawing.Point(8, 495)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(254, 31)
        Me.Panel9.TabIndex = 29
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(157, 4)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(75, 23)
        Me.Button16.TabIndex = 1
        Me.Button16.Text = "go"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(66, 8)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(78, 13)
        Me.Label203.TabIndex = 0
        Me.Label203.Text = "Rückrechnung"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.BackColor = System.Drawing.Color.White
        Me.Label202.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(43, 355)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(71, 20)
        Me.Label202.TabIndex = 28
        Me.Label202.Text = "für s=1mm"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(1, 350)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(34, 20)
        Me.Label201.TabIndex = 27
        Me.Label201.Text = "1.00"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Location = New System.Drawing.Point(51, 315)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(23, 13)
        Me.Label200.TabIndex = 26
        Me.Label200.Text = "mm"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Location = New System.Drawing.Point(5, 313)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(23, 13)
        Me.Label199.TabIndex = 25
        Me.Label199.Text = "mm"
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Location = New System.Drawing.Point(53, 298)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(19, 13)
        Me.Label198.TabIndex = 24
        Me.Label198.Text = "d="
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(5, 296)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(21, 13)
        Me.Label197.TabIndex = 23
        Me.Label197.Text = "s ="
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(238, 74)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(23, 13)
        Me.Label196.TabIndex = 22
        Me.Label196.Text = "mm"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.BackColor = System.Drawing.Color.White
        Me.Label195.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(169, 70)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(71, 20)
        Me.Label195.TabIndex = 21
        Me.Label195.Text = "für s=1mm"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Location = New System.Drawing.Point(145, 75)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(22, 13)
        Me.Label194.TabIndex = 20
        Me.Label194.Text = "d ="
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.BackColor = System.Drawing.Color.White
        Me.Label193.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(42, 465)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(32, 20)
        Me.Label193.TabIndex = 19
        Me.Label193.Text = "leer"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(0, 463)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(34, 20)
        Me.Label192.TabIndex = 18
        Me.Label192.Text = "3,00"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.BackColor = System.Drawing.Color.White
        Me.Label191.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(42, 437)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(32, 20)
        Me.Label191.TabIndex = 17
        Me.Label191.Text = "leer"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(0, 435)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(34, 20)
        Me.Label190.TabIndex = 16
        Me.Label190.Text = "2,50"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.BackColor = System.Drawing.Color.White
        Me.Label189.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(42, 411)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(32, 20)
        Me.Label189.TabIndex = 15
        Me.Label189.Text = "leer"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(0, 409)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(34, 20)
        Me.Label188.TabIndex = 14
        Me.Label188.Text = "2,00"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.BackColor = System.Drawing.Color.White
        Me.Label187.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(42, 380)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(32, 20)
        Me.Label187.TabIndex = 13
        Me.Label187.Text = "leer"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(0, 378)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(34, 20)
        Me.Label186.TabIndex = 12
        Me.Label186.Text = "1,50"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.BackColor = System.Drawing.Color.White
        Me.Label185.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(43, 328)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(32, 20)
        Me.Label185.TabIndex = 11
        Me.Label185.Text = "leer"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(1, 326)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(34, 20)
        Me.Label184.TabIndex = 10
        Me.Label184.Text = "0,50"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label183.Location = New System.Drawing.Point(189, 114)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(26, 13)
        Me.Label183.TabIndex = 9
        Me.Label183.Text = "mm³"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.BackColor = System.Drawing.Color.White
        Me.Label182.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(108, 109)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(69, 20)
        Me.Label182.TabIndex = 8
        Me.Label182.Text = "berechnet"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(87, 113)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(23, 13)
        Me.Label181.TabIndex = 7
        Me.Label181.Text = "V ="
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(28, 108)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(34, 20)
        Me.Label180.TabIndex = 6
        Me.Label180.Text = "1,00"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(58, 113)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(23, 13)
        Me.Label179.TabIndex = 5
        Me.Label179.Text = "mm"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Location = New System.Drawing.Point(12, 112)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(21, 13)
        Me.Label178.TabIndex = 4
        Me.Label178.Text = "s ="
        '
        'Button15
        '
        Me.Button15.AutoSize = True
        Me.Button15.Location = New System.Drawing.Point(43, 11)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(135, 49)
        Me.Button15.TabIndex = 3
        Me.Button15.Text = "Rondendurchmesser bei " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    V = const." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  nach Blechdicke"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(117, 75)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(26, 13)
        Me.Label177.TabIndex = 2
        Me.Label177.Text = "mm²"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.BackColor = System.Drawing.Color.White
        Me.Label176.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(32, 70)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(78, 20)
        Me.Label176.TabIndex = 1
        Me.Label176.Text = "Übernahme"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(3, 75)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(23, 13)
        Me.Label175.TabIndex = 0
        Me.Label175.Text = "A ="
        '
        'Label350
        '
        Me.Label350.AutoSize = True
        Me.Label350.Location = New System.Drawing.Point(1031, 844)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(24, 13)
        Me.Label350.TabIndex = 347
        Me.Label350.Text = "cm³"
        '
        'Label349
        '
        Me.Label349.AutoSize = True
        Me.Label349.Location = New System.Drawing.Point(935, 848)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(15, 13)
        Me.Label349.TabIndex = 346
        Me.Label349.Text = "in"
        '
        'Label348
        '
        Me.Label348.AutoSize = True
        Me.Label348.Location = New System.Drawing.Point(1031, 825)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(26, 13)
        Me.Label348.TabIndex = 345
        Me.Label348.Text = "mm³"
        '
        'Label347
        '
        Me.Label347.AutoSize = True
        Me.Label347.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.Location = New System.Drawing.Point(958, 843)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(63, 20)
        Me.Label347.TabIndex = 344
        Me.Label347.Text = "Label347"
        '
        'Label346
        '
        Me.Label346.AutoSize = True
        Me.Label346.BackColor = System.Drawing.Color.White
        Me.Label346.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.Location = New System.Drawing.Point(952, 820)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(69, 20)
        Me.Label346.TabIndex = 343
        Me.Label346.Text = "berechnet"
        '
        'Label345
        '
        Me.Label345.AutoSize = True
        Me.Label345.Location = New System.Drawing.Point(929, 823)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(23, 13)
        Me.Label345.TabIndex = 342
        Me.Label345.Text = "V ="
        '
        'Label344
        '
        Me.Label344.AutoSize = True
        Me.Label344.Location = New System.Drawing.Point(1065, 724)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(23, 13)
        Me.Label344.TabIndex = 341
        Me.Label344.Text = "mm"
        '
        'TextBox32
        '
        Me.TextBox32.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(974, 719)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(77, 26)
        Me.TextBox32.TabIndex = 340
        Me.TextBox32.Text = "1,00"
        '
        'Label343
        '
        Me.Label343.AutoSize = True
        Me.Label343.Location = New System.Drawing.Point(935, 724)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(34, 13)
        Me.Label343.TabIndex = 339
        Me.Label343.Text = "sKu ="
        '
        'Label338
        '
        Me.Label338.AutoSize = True
        Me.Label338.Location = New System.Drawing.Point(1165, 631)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(24, 13)
        Me.Label338.TabIndex = 338
        Me.Label338.Text = "cm³"
        '
        'Label337
        '
        Me.Label337.AutoSize = True
        Me.Label337.Location = New System.Drawing.Point(1075, 634)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(15, 13)
        Me.Label337.TabIndex = 337
        Me.Label337.Text = "in"
        '
        'Label336
        '
        Me.Label336.AutoSize = True
        Me.Label336.Location = New System.Drawing.Point(1047, 634)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(26, 13)
        Me.Label336.TabIndex = 336
        Me.Label336.Text = "mm³"
        '
        'Label335
        '
        Me.Label335.AutoSize = True
        Me.Label335.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label335.Location = New System.Drawing.Point(1092, 630)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(63, 20)
        Me.Label335.TabIndex = 335
        Me.Label335.Text = "Label335"
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.BackColor = System.Drawing.Color.White
        Me.Label334.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label334.Location = New System.Drawing.Point(971, 632)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(69, 20)
        Me.Label334.TabIndex = 334
        Me.Label334.Text = "berechnet"
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.Location = New System.Drawing.Point(939, 639)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(23, 13)
        Me.Label333.TabIndex = 333
        Me.Label333.Text = "V ="
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Location = New System.Drawing.Point(1062, 606)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(23, 13)
        Me.Label332.TabIndex = 332
        Me.Label332.Text = "mm"
        '
        'TextBox31
        '
        Me.TextBox31.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(974, 600)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(71, 26)
        Me.TextBox31.TabIndex = 331
        Me.TextBox31.Text = "1,00"
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.Location = New System.Drawing.Point(935, 607)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(33, 13)
        Me.Label331.TabIndex = 330
        Me.Label331.Text = "sKs ="
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Location = New System.Drawing.Point(1161, 405)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(24, 13)
        Me.Label330.TabIndex = 329
        Me.Label330.Text = "cm³"
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Location = New System.Drawing.Point(1075, 406)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(15, 13)
        Me.Label329.TabIndex = 328
        Me.Label329.Text = "in"
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Location = New System.Drawing.Point(1050, 407)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(26, 13)
        Me.Label328.TabIndex = 327
        Me.Label328.Text = "mm³"
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.Location = New System.Drawing.Point(1096, 401)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(63, 20)
        Me.Label327.TabIndex = 326
        Me.Label327.Text = "Label327"
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.BackColor = System.Drawing.Color.White
        Me.Label326.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.Location = New System.Drawing.Point(976, 402)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(69, 20)
        Me.Label326.TabIndex = 325
        Me.Label326.Text = "berechnet"
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Location = New System.Drawing.Point(938, 406)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(23, 13)
        Me.Label325.TabIndex = 324
        Me.Label325.Text = "V ="
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Location = New System.Drawing.Point(1064, 372)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(23, 13)
        Me.Label324.TabIndex = 323
        Me.Label324.Text = "mm"
        '
        'TextBox30
        '
        Me.TextBox30.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(974, 363)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(77, 26)
        Me.TextBox30.TabIndex = 322
        Me.TextBox30.Text = "1,00"
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Location = New System.Drawing.Point(936, 371)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(28, 13)
        Me.Label323.TabIndex = 321
        Me.Label323.Text = "sK ="
    End Sub
End Class
