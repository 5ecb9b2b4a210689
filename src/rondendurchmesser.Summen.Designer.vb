Partial Class rondendurchmesser
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentSummen()
        '
        'Label297
        '
        Me.Label297.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label297.Location = New System.Drawing.Point(188, 526)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(63, 20)
        Me.Label297.TabIndex = 204
        Me.Label297.Text = "Label297"
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Location = New System.Drawing.Point(113, 527)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(66, 13)
        Me.Label296.TabIndex = 203
        Me.Label296.Text = "A-Kreisring ="
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.BackColor = System.Drawing.Color.White
        Me.Label295.Location = New System.Drawing.Point(9, 523)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(47, 13)
        Me.Label295.TabIndex = 202
        Me.Label295.Text = "Kreisring"
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Location = New System.Drawing.Point(361, 604)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(24, 13)
        Me.Label293.TabIndex = 201
        Me.Label293.Text = "cm³"
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Location = New System.Drawing.Point(257, 601)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(26, 13)
        Me.Label292.TabIndex = 200
        Me.Label292.Text = "mm³"
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.Location = New System.Drawing.Point(289, 599)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(63, 20)
        Me.Label291.TabIndex = 199
        Me.Label291.Text = "Label291"
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.Location = New System.Drawing.Point(188, 596)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(63, 20)
        Me.Label290.TabIndex = 198
        Me.Label290.Text = "Label290"
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Location = New System.Drawing.Point(83, 600)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(96, 13)
        Me.Label289.TabIndex = 197
        Me.Label289.Text = "V-Kugelabschnitt ="
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Location = New System.Drawing.Point(361, 502)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(24, 13)
        Me.Label288.TabIndex = 196
        Me.Label288.Text = "cm³"
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Location = New System.Drawing.Point(257, 504)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(26, 13)
        Me.Label287.TabIndex = 195
        Me.Label287.Text = "mm³"
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.Location = New System.Drawing.Point(289, 500)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(63, 20)
        Me.Label286.TabIndex = 194
        Me.Label286.Text = "Label286"
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.Location = New System.Drawing.Point(188, 499)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(63, 20)
        Me.Label285.TabIndex = 193
        Me.Label285.Text = "Label285"
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Location = New System.Drawing.Point(99, 502)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(85, 13)
        Me.Label284.TabIndex = 192
        Me.Label284.Text = "V-Kegeldtumpf ="
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Location = New System.Drawing.Point(361, 468)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(24, 13)
        Me.Label283.TabIndex = 191
        Me.Label283.Text = "cm³"
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Location = New System.Drawing.Point(257, 464)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(26, 13)
        Me.Label282.TabIndex = 190
        Me.Label282.Text = "mm³"
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(289, 459)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(63, 20)
        Me.Label281.TabIndex = 189
        Me.Label281.Text = "Label281"
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.Location = New System.Drawing.Point(188, 459)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(63, 20)
        Me.Label280.TabIndex = 188
        Me.Label280.Text = "Label280"
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Location = New System.Drawing.Point(129, 464)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(53, 13)
        Me.Label279.TabIndex = 187
        Me.Label279.Text = "V-Kegel ="
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Location = New System.Drawing.Point(361, 416)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(24, 13)
        Me.Label278.TabIndex = 186
        Me.Label278.Text = "cm³"
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Location = New System.Drawing.Point(258, 415)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(26, 13)
        Me.Label277.TabIndex = 185
        Me.Label277.Text = "mm³"
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.Location = New System.Drawing.Point(289, 411)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(63, 20)
        Me.Label276.TabIndex = 184
        Me.Label276.Text = "Label276"
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.Location = New System.Drawing.Point(188, 412)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(63, 20)
        Me.Label275.TabIndex = 183
        Me.Label275.Text = "Label275"
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.Location = New System.Drawing.Point(125, 417)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(63, 13)
        Me.Label274.TabIndex = 182
        Me.Label274.Text = "V-Zylinder ="
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.Location = New System.Drawing.Point(361, 371)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(24, 13)
        Me.Label273.TabIndex = 181
        Me.Label273.Text = "cm³"
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.Location = New System.Drawing.Point(259, 366)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(26, 13)
        Me.Label272.TabIndex = 180
        Me.Label272.Text = "mm³"
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.Location = New System.Drawing.Point(292, 366)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(63, 20)
        Me.Label271.TabIndex = 179
        Me.Label271.Text = "Label271"
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label270.Location = New System.Drawing.Point(190, 364)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(63, 20)
        Me.Label270.TabIndex = 178
        Me.Label270.Text = "Label270"
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.Location = New System.Drawing.Point(111, 371)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(77, 13)
        Me.Label269.TabIndex = 177
        Me.Label269.Text = "V-Grundkreis ="
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(361, 580)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(24, 13)
        Me.Label174.TabIndex = 176
        Me.Label174.Text = "cm²"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label173.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(289, 579)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(63, 20)
        Me.Label173.TabIndex = 175
        Me.Label173.Text = "Label173"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(257, 583)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(26, 13)
        Me.Label172.TabIndex = 174
        Me.Label172.Text = "mm²"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(188, 576)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(63, 20)
        Me.Label171.TabIndex = 173
        Me.Label171.Text = "Label171"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(86, 580)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(96, 13)
        Me.Label170.TabIndex = 172
        Me.Label170.Text = "A-Kugelabschnitt ="
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.BackColor = System.Drawing.Color.White
        Me.Label169.Location = New System.Drawing.Point(9, 580)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(77, 13)
        Me.Label169.TabIndex = 171
        Me.Label169.Text = "Kugelabschnitt"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(510, 616)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(62, 13)
        Me.Label135.TabIndex = 170
        Me.Label135.Text = "Übernahme"
        '
        'Button11
        '
        Me.Button11.AutoSize = True
        Me.Button11.Location = New System.Drawing.Point(358, 625)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(131, 23)
        Me.Button11.TabIndex = 169
        Me.Button11.Text = "Summen + Übernahmen"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(491, 635)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(24, 13)
        Me.Label121.TabIndex = 168
        Me.Label121.Text = "cm²"
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(478, 649)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(64, 22)
        Me.TextBox17.TabIndex = 167
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label120.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(289, 625)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(63, 20)
        Me.Label120.TabIndex = 166
        Me.Label120.Text = "Label120"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.White
        Me.Label119.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(192, 625)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(63, 20)
        Me.Label119.TabIndex = 165
        Me.Label119.Text = "Label119"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(129, 630)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(63, 13)
        Me.Label118.TabIndex = 164
        Me.Label118.Text = "A gesamt = "
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(7, 628)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(126, 13)
        Me.Label117.TabIndex = 163
        Me.Label117.Text = "Summe der Einzelflächen"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.TextBox40)
        Me.Panel5.Controls.Add(Me.TextBox39)
        Me.Panel5.Controls.Add(Me.TextBox38)
        Me.Panel5.Controls.Add(Me.TextBox37)
        Me.Panel5.Controls.Add(Me.TextBox36)
        Me.Panel5.Controls.Add(Me.TextBox35)
        Me.Panel5.Controls.Add(Me.TextBox34)
        Me.Panel5.Controls.Add(Me.TextBox33)
        Me.Panel5.Controls.Add(Me.Label357)
        Me.Panel5.Controls.Add(Me.Label125)
        Me.Panel5.Controls.Add(Me.Label124)
        Me.Panel5.Controls.Add(Me.Label123)
        Me.Panel5.Controls.Add(Me.TextBox19)
        Me.Panel5.Controls.Add(Me.TextBox18)
        Me.Panel5.Controls.Add(Me.Label114)
        Me.Panel5.Controls.Add(Me.Label113)
        Me.Panel5.Controls.Add(Me.Label112)
        Me.Panel5.Controls.Add(Me.Label111)
        Me.Panel5.Controls.Add(Me.TextBox16)
        Me.Panel5.Controls.Add(Me.TextBox15)
        Me.Panel5.Controls.Add(Me.TextBox14)
        Me.Panel5.Controls.Add(Me.TextBox13)
        Me.Panel5.Controls.Add(Me.Label110)
        Me.Panel5.Controls.Add(Me.Label108)
        Me.Panel5.Location = New System.Drawing.Point(391, 341)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(245, 262)
        Me.Panel5.TabIndex = 162
        '
        'TextBox40
        '
        Me.TextBox40.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(158, 229)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(76, 26)
        Me.TextBox40.TabIndex = 72
        Me.TextBox40.Text = "0"
        '
        'TextBox39
        '
        Me.TextBox39.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(158, 197)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(76, 26)
        Me.TextBox39.TabIndex = 71
        Me.TextBox39.Text = "0"
        '
        'TextBox38
        '
        Me.TextBox38.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(158, 167)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(76, 26)
        Me.TextBox38.TabIndex = 70
        Me.TextBox38.Text = "0"
        '
        'TextBox37
        '
        Me.TextBox37.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(158, 132)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(76, 26)
        Me.TextBox37.TabIndex = 69
        Me.TextBox37.Text = "0"
        '
        'TextBox36
        '
        Me.TextBox36.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(158, 101)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(76, 26)
        Me.TextBox36.TabIndex = 68
        Me.TextBox36.Text = "0"
        '
        'TextBox35
        '
        Me.TextBox35.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(158, 69)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(76, 26)
        Me.TextBox35.TabIndex = 67
        Me.TextBox35.Text = "0"
        '
        'TextBox34
        '
        Me.TextBox34.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(157, 41)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(77, 26)
        Me.TextBox34.TabIndex = 66
        Me.TextBox34.Text = "0"
        '
        'TextBox33
        '
        Me.TextBox33.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(87, 168)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(64, 22)
        Me.TextBox33.TabIndex = 65
        Me.TextBox33.Text = "0"
        '
        'Label357
        '
        Me.Label357.AutoSize = True
        Me.Label357.Location = New System.Drawing.Point(19, 170)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(66, 13)
        Me.Label357.TabIndex = 64
        Me.Label357.Text = "A-Kreisring ="
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(12, 240)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(48, 13)
        Me.Label125.TabIndex = 63
        Me.Label125.Text = "extra 2 ="
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(12, 205)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(48, 13)
        Me.Label124.TabIndex = 62
        Me.Label124.Text = "extra 1 ="
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(188, 25)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(24, 13)
        Me.Label123.TabIndex = 61
        Me.Label123.Text = "cm³"
        '
        'TextBox19
        '
        Me.TextBox19.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(89, 228)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(62, 22)
        Me.TextBox19.TabIndex = 60
        Me.TextBox19.Text = "0"
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(89, 196)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(62, 22)
        Me.TextBox18.TabIndex = 59
        Me.TextBox18.Text = "0"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(3, 138)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(84, 13)
        Me.Label114.TabIndex = 54
        Me.Label114.Text = "A-Kegelstumpf ="
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(34, 102)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(53, 13)
        Me.Label113.TabIndex = 53
        Me.Label113.Text = "A-Kegel ="
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(24, 76)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(63, 13)
        Me.Label112.TabIndex = 52
        Me.Label112.Text = "A-Zylinder ="
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(10, 43)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(77, 13)
        Me.Label111.TabIndex = 51
        Me.Label111.Text = "A-Grundkreis ="
        '
        'TextBox16
        '
        Me.TextBox16.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(87, 133)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(64, 22)
        Me.TextBox16.TabIndex = 6
        Me.TextBox16.Text = "0"
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(87, 100)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(64, 22)
        Me.TextBox15.TabIndex = 5
        Me.TextBox15.Text = "0"
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(87, 70)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(64, 22)
        Me.TextBox14.TabIndex = 4
        Me.TextBox14.Text = "0"
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(87, 42)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(64, 22)
        Me.TextBox13.TabIndex = 3
        Me.TextBox13.Text = "0"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(100, 26)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(24, 13)
        Me.Label110.TabIndex = 2
        Me.Label110.Text = "cm²"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(86, 5)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(46, 13)
        Me.Label108.TabIndex = 0
        Me.Label108.Text = "Eingabe"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(361, 486)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(24, 13)
        Me.Label107.TabIndex = 161
        Me.Label107.Text = "cm²"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(361, 438)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(24, 13)
        Me.Label106.TabIndex = 160
        Me.Label106.Text = "cm²"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(361, 397)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(24, 13)
        Me.Label105.TabIndex = 159
        Me.Label105.Text = "cm²"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(361, 350)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(24, 13)
        Me.Label104.TabIndex = 158
        Me.Label104.Text = "cm²"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label103.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(289, 479)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(63, 20)
        Me.Label103.TabIndex = 157
        Me.Label103.Text = "Label103"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label102.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(289, 435)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(63, 20)
        Me.Label102.TabIndex = 156
        Me.Label102.Text = "Label102"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label101.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(289, 390)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(63, 20)
        Me.Label101.TabIndex = 155
        Me.Label101.Text = "Label101"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label100.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(292, 346)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(63, 20)
        Me.Label100.TabIndex = 154
        Me.Label100.Text = "Label100"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(257, 484)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(26, 13)
        Me.Label99.TabIndex = 153
        Me.Label99.Text = "mm²"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(259, 440)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(26, 13)
        Me.Label98.TabIndex = 152
        Me.Label98.Text = "mm²"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(259, 396)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(26, 13)
        Me.Label97.TabIndex = 151
        Me.Label97.Text = "mm²"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(260, 351)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(26, 13)
        Me.Label96.TabIndex = 150
        Me.Label96.Text = "mm²"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(188, 479)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(56, 20)
        Me.Label95.TabIndex = 149
        Me.Label95.Text = "Label95"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(188, 436)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(56, 20)
        Me.Label94.TabIndex = 148
        Me.Label94.Text = "Label94"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(188, 391)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(56, 20)
        Me.Label93.TabIndex = 147
        Me.Label93.Text = "Label93"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(190, 345)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(56, 20)
        Me.Label92.TabIndex = 146
        Me.Label92.Text = "Label92"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(111, 350)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(77, 13)
        Me.Label91.TabIndex = 145
        Me.Label91.Text = "A-Grundkreis ="
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.White
        Me.Label90.Location = New System.Drawing.Point(10, 350)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(94, 13)
        Me.Label90.TabIndex = 144
        Me.Label90.Text = "Rondengrundkreis"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(99, 484)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(84, 13)
        Me.Label89.TabIndex = 143
        Me.Label89.Text = "A-Kegelstumpf ="
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(129, 440)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(53, 13)
        Me.Label88.TabIndex = 142
        Me.Label88.Text = "A-Kegel ="
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(125, 395)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(63, 13)
        Me.Label87.TabIndex = 141
        Me.Label87.Text = "A-Zylinder ="
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.White
        Me.Label86.Location = New System.Drawing.Point(12, 484)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(65, 13)
        Me.Label86.TabIndex = 140
        Me.Label86.Text = "Kegelstumpf"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.White
        Me.Label85.Location = New System.Drawing.Point(12, 443)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(34, 13)
        Me.Label85.TabIndex = 139
        Me.Label85.Text = "Kegel"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.White
        Me.Label84.Location = New System.Drawing.Point(12, 395)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(44, 13)
        Me.Label84.TabIndex = 138
        Me.Label84.Text = "Zylinder"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.Label158)
        Me.Panel4.Controls.Add(Me.Label122)
        Me.Panel4.Controls.Add(Me.TextBox45)
        Me.Panel4.Controls.Add(Me.TextBox44)
        Me.Panel4.Controls.Add(Me.Label115)
        Me.Panel4.Controls.Add(Me.Label83)
        Me.Panel4.Controls.Add(Me.TextBox42)
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Controls.Add(Me.Label82)
        Me.Panel4.Controls.Add(Me.Button10)
        Me.Panel4.Controls.Add(Me.Button9)
        Me.Panel4.Controls.Add(Me.Button8)
        Me.Panel4.Controls.Add(Me.Label81)
        Me.Panel4.Controls.Add(Me.Label80)
        Me.Panel4.Controls.Add(Me.Label79)
        Me.Panel4.Controls.Add(Me.Label78)
        Me.Panel4.Controls.Add(Me.Label77)
        Me.Panel4.Controls.Add(Me.Label76)
        Me.Panel4.Controls.Add(Me.Label75)
        Me.Panel4.Controls.Add(Me.Label74)
        Me.Panel4.Controls.Add(Me.Label73)
        Me.Panel4.Controls.Add(Me.Label72)
        Me.Panel4.Controls.Add(Me.Label71)
        Me.Panel4.Controls.Add(Me.Label70)
        Me.Panel4.Controls.Add(Me.Label69)
        Me.Panel4.Controls.Add(Me.Label68)
        Me.Panel4.Controls.Add(Me.Label67)
        Me.Panel4.Controls.Add(Me.Label66)
        Me.Panel4.Controls.Add(Me.Label65)
        Me.Panel4.Controls.Add(Me.TextBox12)
        Me.Panel4.Controls.Add(Me.Label64)
        Me.Panel4.Controls.Add(Me.Label63)
        Me.Panel4.Controls.Add(Me.Label62)
        Me.Panel4.Controls.Add(Me.Label61)
        Me.Panel4.Controls.Add(Me.TextBox11)
        Me.Panel4.Controls.Add(Me.Label60)
        Me.Panel4.Controls.Add(Me.Label59)
        Me.Panel4.Controls.Add(Me.Label58)
        Me.Panel4.Controls.Add(Me.Label57)
        Me.Panel4.Controls.Add(Me.Label56)
        Me.Panel4.Location = New System.Drawing.Point(9, 681)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(621, 206)
        Me.Panel4.TabIndex = 231
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(80, 143)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(51, 13)
        Me.Label158.TabIndex = 40
        Me.Label158.Text = "eingeben"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(207, 187)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(51, 13)
        Me.Label122.TabIndex = 39
        Me.Label122.Text = "eingeben"
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox45.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(211, 19)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(82, 26)
        Me.TextBox45.TabIndex = 38
        '
        'TextBox44
        '
        Me.TextBox44.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(80, 19)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(79, 26)
        Me.TextBox44.TabIndex = 37
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(131, 163)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(23, 13)
        Me.Label115.TabIndex = 36
        Me.Label115.Text = "mm"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(8, 166)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(53, 13)
        Me.Label83.TabIndex = 35
        Me.Label83.Text = "s Ronde="
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox42.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(67, 158)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(57, 26)
        Me.TextBox42.TabIndex = 34
        Me.TextBox42.Text = "0,001"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel6.Controls.Add(Me.Label128)
        Me.Panel6.Controls.Add(Me.TextBox43)
        Me.Panel6.Controls.Add(Me.Label134)
        Me.Panel6.Controls.Add(Me.Label133)
        Me.Panel6.Controls.Add(Me.Label132)
        Me.Panel6.Controls.Add(Me.Label131)
        Me.Panel6.Controls.Add(Me.Label130)
        Me.Panel6.Controls.Add(Me.Button12)
        Me.Panel6.Controls.Add(Me.Label129)
        Me.Panel6.Controls.Add(Me.Label127)
        Me.Panel6.Controls.Add(Me.Label126)
        Me.Panel6.Location = New System.Drawing.Point(50, 60)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(568, 52)
        Me.Panel6.TabIndex = 33
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.Color.White
        Me.Label128.Location = New System.Drawing.Point(158, 37)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(51, 13)
        Me.Label128.TabIndex = 8
        Me.Label128.Text = "Label128"
        '
        'TextBox43
        '
        Me.TextBox43.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(145, 14)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(100, 20)
        Me.TextBox43.TabIndex = 10
        Me.TextBox43.Text = "Übernahme"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(544, 22)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(21, 13)
        Me.Label134.TabIndex = 9
        Me.Label134.Text = "cm"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.BackColor = System.Drawing.Color.White
        Me.Label133.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(478, 20)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(63, 20)
        Me.Label133.TabIndex = 8
        Me.Label133.Text = "Label133"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(427, 25)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(23, 13)
        Me.Label132.TabIndex = 7
        Me.Label132.Text = "mm"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.BackColor = System.Drawing.Color.White
        Me.Label131.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(358, 20)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(63, 20)
        Me.Label131.TabIndex = 6
        Me.Label131.Text = "Label131"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(336, 20)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(19, 13)
        Me.Label130.TabIndex = 5
        Me.Label130.Text = "d="
        '
        'Button12
        '
        Me.Button12.Enabled = False
        Me.Button12.Image = Global.Druecken.My.Resources.Resources.rechs_green
        Me.Button12.Location = New System.Drawing.Point(272, 12)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(58, 23)
        Me.Button12.TabIndex = 4
        Me.Button12.Text = " "
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(248, 20)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(24, 13)
        Me.Label129.TabIndex = 3
        Me.Label129.Text = "cm³"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(4, 22)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(23, 13)
        Me.Label127.TabIndex = 1
        Me.Label127.Text = "V ="
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(35, 20)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(97, 13)
        Me.Label126.TabIndex = 0
        Me.Label126.Text = "nach Eingabenliste"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(221, 123)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(79, 13)
        Me.Label82.TabIndex = 31
        Me.Label82.Text = "------------------------"
        '
        'Button10
        '
        Me.Button10.Image = Global.Druecken.My.Resources.Resources.rechs_green
        Me.Button10.Location = New System.Drawing.Point(322, 156)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(58, 23)
        Me.Button10.TabIndex = 30
        Me.Button10.Text = " "
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Image = Global.Druecken.My.Resources.Resources.rechs_green
        Me.Button9.Location = New System.Drawing.Point(322, 116)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(58, 23)
        Me.Button9.TabIndex = 29
        Me.Button9.Text = " "
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Enabled = False
        Me.Button8.Image = Global.Druecken.My.Resources.Resources.rechs_green
        Me.Button8.Location = New System.Drawing.Point(322, 32)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(58, 23)
        Me.Button8.TabIndex = 28
        Me.Button8.Text = " "
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(597, 164)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(21, 13)
        Me.Label81.TabIndex = 27
        Me.Label81.Text = "cm"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(597, 123)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(21, 13)
        Me.Label80.TabIndex = 26
        Me.Label80.Text = "cm"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(597, 35)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(21, 13)
        Me.Label79.TabIndex = 25
        Me.Label79.Text = "cm"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(528, 158)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(56, 20)
        Me.Label78.TabIndex = 24
        Me.Label78.Text = "Label78"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(528, 118)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(56, 20)
        Me.Label77.TabIndex = 23
        Me.Label77.Text = "Label77"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(528, 29)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(56, 20)
        Me.Label76.TabIndex = 22
        Me.Label76.Text = "Label76"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(50, 35)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(23, 13)
        Me.Label75.TabIndex = 21
        Me.Label75.Text = "V ="
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(477, 161)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(23, 13)
        Me.Label74.TabIndex = 20
        Me.Label74.Text = "mm"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(477, 124)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(23, 13)
        Me.Label73.TabIndex = 19
        Me.Label73.Text = "mm"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(477, 33)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(23, 13)
        Me.Label72.TabIndex = 18
        Me.Label72.Text = "mm"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(408, 159)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(56, 20)
        Me.Label71.TabIndex = 17
        Me.Label71.Text = "Label71"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(408, 118)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(56, 20)
        Me.Label70.TabIndex = 16
        Me.Label70.Text = "Label70"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(408, 30)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(56, 20)
        Me.Label69.TabIndex = 15
        Me.Label69.Text = "Label69"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(386, 161)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(22, 13)
        Me.Label68.TabIndex = 14
        Me.Label68.Text = "d ="
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(386, 121)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(22, 13)
        Me.Label67.TabIndex = 13
        Me.Label67.Text = "d ="
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(386, 33)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(22, 13)
        Me.Label66.TabIndex = 12
        Me.Label66.Text = "d ="
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(299, 163)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(24, 13)
        Me.Label65.TabIndex = 11
        Me.Label65.Text = "cm³"
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox12.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(193, 158)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(100, 26)
        Me.TextBox12.TabIndex = 10
        Me.TextBox12.Text = "Volumen in cm³"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(164, 165)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(23, 13)
        Me.Label64.TabIndex = 9
        Me.Label64.Text = "V ="
        '
        'Label63
        '
        Me.Label63.AutoSize = True
    End Sub
End Class
