Partial Class rondendurchmesser
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentKoerper()
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Location = New System.Drawing.Point(1161, 207)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(24, 13)
        Me.Label322.TabIndex = 320
        Me.Label322.Text = "cm³"
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Location = New System.Drawing.Point(1075, 211)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(15, 13)
        Me.Label321.TabIndex = 319
        Me.Label321.Text = "in"
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Location = New System.Drawing.Point(1041, 210)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(26, 13)
        Me.Label320.TabIndex = 318
        Me.Label320.Text = "mm³"
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.Location = New System.Drawing.Point(1092, 205)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(63, 20)
        Me.Label319.TabIndex = 317
        Me.Label319.Text = "Label319"
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.BackColor = System.Drawing.Color.White
        Me.Label318.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(965, 207)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(69, 20)
        Me.Label318.TabIndex = 316
        Me.Label318.Text = "berechnet"
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Location = New System.Drawing.Point(939, 213)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(23, 13)
        Me.Label317.TabIndex = 315
        Me.Label317.Text = "V ="
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Location = New System.Drawing.Point(1050, 179)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(23, 13)
        Me.Label316.TabIndex = 314
        Me.Label316.Text = "mm"
        '
        'TextBox29
        '
        Me.TextBox29.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(963, 171)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(77, 26)
        Me.TextBox29.TabIndex = 313
        Me.TextBox29.Text = "1,00"
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Location = New System.Drawing.Point(936, 179)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(25, 13)
        Me.Label315.TabIndex = 312
        Me.Label315.Text = "sZ="
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.White
        Me.Label168.Enabled = False
        Me.Label168.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(1073, 794)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(69, 20)
        Me.Label168.TabIndex = 311
        Me.Label168.Text = "berechnet"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(1037, 799)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(30, 13)
        Me.Label167.TabIndex = 310
        Me.Label167.Text = "R1 ="
        '
        'Button14
        '
        Me.Button14.AutoSize = True
        Me.Button14.Location = New System.Drawing.Point(1066, 743)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(122, 23)
        Me.Button14.TabIndex = 309
        Me.Button14.Text = "Fläche Kugelabschnitt"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(1066, 662)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(122, 23)
        Me.Button6.TabIndex = 308
        Me.Button6.Text = "Fläche Kugel"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(1165, 841)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(24, 13)
        Me.Label166.TabIndex = 307
        Me.Label166.Text = "cm²"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label165.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(1105, 837)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(32, 20)
        Me.Label165.TabIndex = 306
        Me.Label165.Text = "leer"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(1084, 841)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(15, 13)
        Me.Label164.TabIndex = 305
        Me.Label164.Text = "in"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(1166, 823)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(26, 13)
        Me.Label163.TabIndex = 304
        Me.Label163.Text = "mm²"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.Color.White
        Me.Label162.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(1106, 816)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(32, 20)
        Me.Label162.TabIndex = 303
        Me.Label162.Text = "leer"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(1077, 820)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(23, 13)
        Me.Label161.TabIndex = 302
        Me.Label161.Text = "A ="
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(1166, 703)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(26, 13)
        Me.Label160.TabIndex = 301
        Me.Label160.Text = "mm²"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.White
        Me.Label159.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(1110, 698)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(32, 20)
        Me.Label159.TabIndex = 300
        Me.Label159.Text = "leer"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(1081, 703)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(23, 13)
        Me.Label157.TabIndex = 299
        Me.Label157.Text = "A ="
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(1165, 799)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(23, 13)
        Me.Label156.TabIndex = 298
        Me.Label156.Text = "mm"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(1059, 763)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(23, 13)
        Me.Label155.TabIndex = 297
        Me.Label155.Text = "mm"
        '
        'TextBox24
        '
        Me.TextBox24.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(954, 791)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(77, 26)
        Me.TextBox24.TabIndex = 296
        Me.TextBox24.Text = "1"
        '
        'TextBox23
        '
        Me.TextBox23.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(974, 760)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(77, 26)
        Me.TextBox23.TabIndex = 295
        Me.TextBox23.Text = "1"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(931, 799)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(24, 13)
        Me.Label154.TabIndex = 294
        Me.Label154.Text = "R ="
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(953, 768)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(22, 13)
        Me.Label153.TabIndex = 293
        Me.Label153.Text = "h ="
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(950, 672)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(34, 13)
        Me.Label152.TabIndex = 292
        Me.Label152.Text = "Kugel"
        '
        'TextBox22
        '
        Me.TextBox22.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(974, 689)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(77, 26)
        Me.TextBox22.TabIndex = 291
        Me.TextBox22.Text = "2"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(1061, 697)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(23, 13)
        Me.Label151.TabIndex = 290
        Me.Label151.Text = "mm"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = Global.Druecken.My.Resources.Resources.Kugelabschnitt_klein
        Me.PictureBox1.Location = New System.Drawing.Point(1194, 662)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(174, 199)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 289
        Me.PictureBox1.TabStop = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(1167, 554)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(24, 13)
        Me.Label44.TabIndex = 288
        Me.Label44.Text = "cm²"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label43.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(1110, 548)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(32, 20)
        Me.Label43.TabIndex = 287
        Me.Label43.Text = "leer"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(1085, 553)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(15, 13)
        Me.Label42.TabIndex = 286
        Me.Label42.Text = "in"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(1165, 523)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(26, 13)
        Me.Label41.TabIndex = 285
        Me.Label41.Text = "mm²"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.White
        Me.Label40.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(1110, 518)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(32, 20)
        Me.Label40.TabIndex = 284
        Me.Label40.Text = "leer"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(1086, 523)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(23, 13)
        Me.Label39.TabIndex = 283
        Me.Label39.Text = "A ="
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(1061, 576)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(23, 13)
        Me.Label38.TabIndex = 282
        Me.Label38.Text = "mm"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(1061, 537)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(23, 13)
        Me.Label37.TabIndex = 281
        Me.Label37.Text = "mm"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(1061, 505)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(23, 13)
        Me.Label36.TabIndex = 280
        Me.Label36.Text = "mm"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(1061, 481)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(23, 13)
        Me.Label35.TabIndex = 279
        Me.Label35.Text = "mm"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(949, 697)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(22, 13)
        Me.Label34.TabIndex = 278
        Me.Label34.Text = "d ="
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(974, 568)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(75, 26)
        Me.TextBox9.TabIndex = 277
        Me.TextBox9.Text = "2"
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(974, 537)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(75, 26)
        Me.TextBox8.TabIndex = 276
        Me.TextBox8.Text = "1"
        '
        'TextBox7
        '
        Me.TextBox7.Enabled = False
        Me.TextBox7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(974, 505)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(75, 26)
        Me.TextBox7.TabIndex = 275
        Me.TextBox7.Text = "berechnet"
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(974, 473)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(75, 26)
        Me.TextBox6.TabIndex = 274
        Me.TextBox6.Text = "1"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(949, 576)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(24, 13)
        Me.Label33.TabIndex = 273
        Me.Label33.Text = "D ="
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(946, 545)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(22, 13)
        Me.Label32.TabIndex = 272
        Me.Label32.Text = "d ="
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(950, 515)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(15, 13)
        Me.Label31.TabIndex = 271
        Me.Label31.Text = "l="
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(949, 486)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(22, 13)
        Me.Label30.TabIndex = 270
        Me.Label30.Text = "h ="
        '
        'Button17
        '
        Me.Button17.AutoSize = True
        Me.Button17.Location = New System.Drawing.Point(1066, 446)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(122, 23)
        Me.Button17.TabIndex = 269
        Me.Button17.Text = "Volumen Kegelstumpf"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.Image = Global.Druecken.My.Resources.Resources.Kegelstumpf_klein
        Me.PictureBox7.Location = New System.Drawing.Point(1194, 451)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(174, 177)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 268
        Me.PictureBox7.TabStop = False
        '
        'Button19
        '
        Me.Button19.AutoSize = True
        Me.Button19.Location = New System.Drawing.Point(1062, 88)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(122, 23)
        Me.Button19.TabIndex = 267
        Me.Button19.Text = "Volumen Zylinder"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(1164, 146)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(24, 13)
        Me.Label29.TabIndex = 266
        Me.Label29.Text = "cm²"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(1110, 146)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(32, 20)
        Me.Label28.TabIndex = 265
        Me.Label28.Text = "leer"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(1081, 152)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(15, 13)
        Me.Label27.TabIndex = 264
        Me.Label27.Text = "in"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(1165, 125)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(26, 13)
        Me.Label26.TabIndex = 263
        Me.Label26.Text = "mm²"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(1110, 122)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(32, 20)
        Me.Label25.TabIndex = 262
        Me.Label25.Text = "leer"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(1081, 127)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(23, 13)
        Me.Label24.TabIndex = 261
        Me.Label24.Text = "A ="
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(1050, 145)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(23, 13)
        Me.Label23.TabIndex = 260
        Me.Label23.Text = "mm"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(1050, 116)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 13)
        Me.Label22.TabIndex = 259
        Me.Label22.Text = "mm"
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(963, 142)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(77, 26)
        Me.TextBox5.TabIndex = 258
        Me.TextBox5.Text = "1"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(963, 116)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(77, 26)
        Me.TextBox4.TabIndex = 257
        Me.TextBox4.Text = "1"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(938, 150)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(22, 13)
        Me.Label21.TabIndex = 256
        Me.Label21.Text = "d ="
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(938, 119)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(22, 13)
        Me.Label20.TabIndex = 255
        Me.Label20.Text = "h ="
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.White
        Me.PictureBox8.Image = Global.Druecken.My.Resources.Resources.Zylinder_klein
        Me.PictureBox8.Location = New System.Drawing.Point(1194, 88)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(174, 136)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 254
        Me.PictureBox8.TabStop = False
        '
        'Button20
        '
        Me.Button20.AutoSize = True
        Me.Button20.Location = New System.Drawing.Point(1066, 250)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(122, 23)
        Me.Button20.TabIndex = 253
        Me.Button20.Text = "Volumen Kegelspitze"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(1160, 327)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 13)
        Me.Label17.TabIndex = 252
        Me.Label17.Text = "cm²"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(1110, 322)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(32, 20)
        Me.Label16.TabIndex = 251
        Me.Label16.Text = "leer"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(1086, 327)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(18, 13)
        Me.Label15.TabIndex = 250
        Me.Label15.Text = "in "
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(1161, 297)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(26, 13)
        Me.Label14.TabIndex = 249
        Me.Label14.Text = "mm²"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(1110, 293)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 20)
        Me.Label13.TabIndex = 248
        Me.Label13.Text = "leer"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(1081, 300)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(23, 13)
        Me.Label12.TabIndex = 247
        Me.Label12.Text = "A ="
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(1062, 337)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 13)
        Me.Label11.TabIndex = 246
        Me.Label11.Text = "mm"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(1061, 310)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 13)
        Me.Label10.TabIndex = 245
        Me.Label10.Text = "mm"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(1061, 287)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 13)
        Me.Label9.TabIndex = 244
        Me.Label9.Text = "mm"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(974, 333)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(77, 26)
        Me.TextBox3.TabIndex = 243
        Me.TextBox3.Text = "1"
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(974, 307)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(77, 26)
        Me.TextBox2.TabIndex = 242
        Me.TextBox2.Text = "berechnet"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(974, 284)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(77, 26)
        Me.TextBox1.TabIndex = 241
        Me.TextBox1.Text = "1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(949, 337)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(22, 13)
        Me.Label8.TabIndex = 240
        Me.Label8.Text = "d ="
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(950, 310)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 13)
        Me.Label7.TabIndex = 239
        Me.Label7.Text = "l ="
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(946, 287)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(22, 13)
        Me.Label6.TabIndex = 238
        Me.Label6.Text = "h ="
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.White
        Me.PictureBox9.Image = Global.Druecken.My.Resources.Resources.Kegel_klein2
        Me.PictureBox9.Location = New System.Drawing.Point(1194, 249)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(174, 166)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 237
        Me.PictureBox9.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(950, 255)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 236
        Me.Label5.Text = "Kegel"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(949, 744)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 13)
        Me.Label4.TabIndex = 235
        Me.Label4.Text = "Kugelabschnitt"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(950, 451)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 234
        Me.Label3.Text = "Kegelstumpf"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(946, 93)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(44, 13)
        Me.Label116.TabIndex = 233
        Me.Label116.Text = "Zylinder"
        '
        'rondendurchmesser
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1374, 912)
        Me.Controls.Add(Me.Label350)
        Me.Controls.Add(Me.Label349)
        Me.Controls.Add(Me.Label348)
        Me.Controls.Add(Me.Label347)
        Me.Controls.Add(Me.Label346)
        Me.Controls.Add(Me.Label345)
        Me.Controls.Add(Me.Label344)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.Label343)
        Me.Controls.Add(Me.Label338)
        Me.Controls.Add(Me.Label337)
        Me.Controls.Add(Me.Label336)
        Me.Controls.Add(Me.Label335)
        Me.Controls.Add(Me.Label334)
        Me.Controls.Add(Me.Label333)
        Me.Controls.Add(Me.Label332)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.Label331)
        Me.Controls.Add(Me.Label330)
        Me.Controls.Add(Me.Label329)
        Me.Controls.Add(Me.Label328)
        Me.Controls.Add(Me.Label327)
        Me.Controls.Add(Me.Label326)
        Me.Controls.Add(Me.Label325)
        Me.Controls.Add(Me.Label324)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.Label323)
        Me.Controls.Add(Me.Label322)
        Me.Controls.Add(Me.Label321)
        Me.Controls.Add(Me.Label320)
        Me.Controls.Add(Me.Label319)
        Me.Controls.Add(Me.Label318)
        Me.Controls.Add(Me.Label317)
        Me.Controls.Add(Me.Label316)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.Label315)
        Me.Controls.Add(Me.Label168)
        Me.Controls.Add(Me.Label167)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label166)
        Me.Controls.Add(Me.Label165)
        Me.Controls.Add(Me.Label164)
        Me.Controls.Add(Me.Label163)
        Me.Controls.Add(Me.Label162)
        Me.Controls.Add(Me.Label161)
        Me.Controls.Add(Me.Label160)
        Me.Controls.Add(Me.Label159)
        Me.Controls.Add(Me.Label157)
        Me.Controls.Add(Me.Label156)
        Me.Controls.Add(Me.Label155)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.Label154)
        Me.Controls.Add(Me.Label153)
        Me.Controls.Add(Me.Label152)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.Label151)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.Label356)
        Me.Controls.Add(Me.Label355)
        Me.Controls.Add(Me.Label354)
        Me.Controls.Add(Me.Label353)
        Me.Controls.Add(Me.Label352)
        Me.Controls.Add(Me.Label351)
        Me.Controls.Add(Me.Label342)
        Me.Controls.Add(Me.Label341)
        Me.Controls.Add(Me.Label340)
        Me.Controls.Add(Me.Label339)
        Me.Controls.Add(Me.Label314)
        Me.Controls.Add(Me.Label313)
        Me.Controls.Add(Me.Label312)
        Me.Controls.Add(Me.Label311)
        Me.Controls.Add(Me.Label310)
        Me.Controls.Add(Me.Label309)
        Me.Controls.Add(Me.Label305)
        Me.Controls.Add(Me.Label304)
        Me.Controls.Add(Me.Label303)
        Me.Controls.Add(Me.Label302)
        Me.Controls.Add(Me.Label301)
        Me.Controls.Add(Me.Label300)
        Me.Controls.Add(Me.Label299)
        Me.Controls.Add(Me.Label298)
        Me.Controls.Add(Me.Label297)
        Me.Controls.Add(Me.Label296)
        Me.Controls.Add(Me.Label295)
        Me.Controls.Add(Me.Label293)
        Me.Controls.Add(Me.Label292)
        Me.Controls.Add(Me.Label291)
        Me.Controls.Add(Me.Label290)
        Me.Controls.Add(Me.Label289)
        Me.Controls.Add(Me.Label288)
        Me.Controls.Add(Me.Label287)
        Me.Controls.Add(Me.Label286)
        Me.Controls.Add(Me.Label285)
        Me.Controls.Add(Me.Label284)
        Me.Controls.Add(Me.Label283)
        Me.Controls.Add(Me.Label282)
        Me.Controls.Add(Me.Label281)
        Me.Controls.Add(Me.Label280)
        Me.Controls.Add(Me.Label279)
        Me.Controls.Add(Me.Label278)
        Me.Controls.Add(Me.Label277)
        Me.Controls.Add(Me.Label276)
        Me.Controls.Add(Me.Label275)
        Me.Controls.Add(Me.Label274)
        Me.Controls.Add(Me.Label273)
        Me.Controls.Add(Me.Label272)
        Me.Controls.Add(Me.Label271)
        Me.Controls.Add(Me.Label270)
        Me.Controls.Add(Me.Label269)
        Me.Controls.Add(Me.Label174)
        Me.Controls.Add(Me.Label173)
        Me.Controls.Add(Me.Label172)
        Me.Controls.Add(Me.Label171)
        Me.Controls.Add(Me.Label170)
        Me.Controls.Add(Me.Label169)
        Me.Controls.Add(Me.Label135)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.Label117)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel8)
        Me.KeyPreview = True
        Me.Name = "rondendurchmesser"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "28.08.2014"
        Me.Text = "rondendurchmesser"
        Me.TopMost = True
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
