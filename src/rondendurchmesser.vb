Partial Public Class rondendurchmesser
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Close does not stop this handler, so the new form is still created and shown afterwards.
        Me.Close()
        Dim neu As New Form1
        neu.Show()
    End Sub


    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Me.Close()

    End Sub

    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        Me.Close()
        Dim neu As New stahlblechring
        neu.Show()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Dim neu As New berechnungen
        neu.Show()

    End Sub

    'Blechronde 

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Dim d As Double
        Dim d1 As Double 'Gewicht
        Dim d2 As Double 'Blechgewicht pro Dicke
        Dim d3 As Double 'Preis pon pro Stück
        ' Text box values convert to Double implicitly, using the current culture. Empty or
        ' non-numeric text shows a message instead, so every input needs a number before the
        ' click.
        If Not Zahlen("Fehlerhafte Eingabe!", TextBox10, TextBox27) Then Exit Sub
        d = TextBox10.Text
        d3 = TextBox27.Text
        Label351.Text = Format(d3, "####0.#")
        ' This is the circle area from the diameter. A diameter of 100 gives 7853.98, and d2, the
        ' area divided by 100, gives 78.54.
        d1 = (d * d * 3.14159) / 4
        d2 = d1 / 100
        Label49.Text = Format(d1, "####0.00")
        Label52.Text = Format(d2, "####0.00")
        Label92.Text = Label49.Text 'Gewicht Stähle Tabelle 1
        Label100.Text = Label52.Text 'Blechgewicht pro Dicke Tabelle 1
        'Preis gesamt
        Dim d4 As Double
        Dim d5 As Double
        d4 = d1 * d3
        ' With the area above and a d3 of 2, d4 is 15707.96 and d5 is 15.71.
        d5 = d4 / 1000
        Label264.Text = Format(d4, "####0.00")
        Label267.Text = Format(d5, "####0.00")
        Label270.Text = Label264.Text 'Preis Tabelle 1 aktiv
        Label271.Text = Label267.Text 'Preis Tabelle 1 aktiv

        ' The label text is converted to a number for this comparison. Any area that formats as
        ' "0.00" counts as zero and clears the table 1 row.
        If Label49.Text = 0 Then
            Label92.Text = "0.00"
            Label100.Text = "0.00"
            Label270.Text = "0.00"
            Label271.Text = "0.00"
        End If
    End Sub

    ''' <summary>
    ''' Stahlblechring wort
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button18_Click(sender As System.Object, e As System.EventArgs) Handles Button18.Click ' stahlblechring

        Dim a1 As Double
        Dim a2 As Double
        Dim d As Double
        Dim d1 As Double
        Dim d2 As Double
        Dim d3 As Double
        Dim d4 As Double
        Dim d5 As Double

        If Not Zahlen("Fehlerhafte Eingabe!", TextBox20, TextBox21, TextBox28) Then Exit Sub
        d1 = TextBox20.Text

        d = TextBox21.Text

        d5 = TextBox28.Text

        Label355.Text = Format(d5, "####0.#")


        'Gewicht

        a1 = 22 * (d1 * d1 - d * d) / 28

        'Preis

        a2 = a1 / 100

        'Preis gesamt

        d2 = a1 * d5
        d3 = d2 / 1000
        ' d4 is the ring wall width: outer 200 and inner 100 give 50.
        d4 = (d1 - d) / 2


        ' a1 uses 22/28, that is 22/7 over 4, for pi/4, so outer 200 and inner 100 give 23571.4.
        ' Label141 keeps one decimal, so an area below 0.05 counts as zero in the check below.
        Label141.Text = Format(a1, "###0.0")
        Label142.Text = Format(a2, "###0.00")
        Label147.Text = Format(d2, "###0.0")
        Label148.Text = Format(d3, "###0.00")


        Label307.Text = Format(d4, "###0.0")

        Label297.Text = Label141.Text
        Label298.Text = Label142.Text
        Label302.Text = Label147.Text
        Label303.Text = Label148.Text
        If Label141.Text = 0 Then
            Label297.Text = "0.00"
            Label298.Text = "0.00"
            Label302.Text = "0.00"
            Label303.Text = "0.00"
        End If
    End Sub
    ''' <summary>
    ''' Übertragen der Gewichte pro dicke zum Durchmesser
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click 'Gewichte zu Drehmesser

        Dim d1 As Double
        Dim d2 As Double
        Dim d3 As Double
        'für Preis
        Dim d4 As Double
        Dim d5 As Double

        Dim d11 As Double

        'Verfügbare Stähle 

        If Label49.Text = "berechnet" Then
            Label92.Text = "0.00"
            Label100.Text = "0.00"
            Label270.Text = "0.00"
            Label271.Text = "0.00"
        End If
        If Label25.Text = "leer" Then
            Label93.Text = "0.00"
            Label101.Text = "0.00"
            Label275.Text = "0.00"
            Label276.Text = "0.00"
        End If
        If Label13.Text = "leer" Then
            Label94.Text = "0.00"
            Label102.Text = "0.00"
            Label280.Text = "0.00"
            Label281.Text = "0.00"
        End If
        If Label40.Text = "leer" Then
            Label95.Text = "0.00"
            Label103.Text = "0.00"
            Label285.Text = "0.00"
            Label286.Text = "0.00"
        End If

        'Stahlblechringe
        If Label141.Text = "berechnet" Then
            Label297.Text = "0.00"
            Label298.Text = "0.00"
            Label302.Text = "0.00"
            Label303.Text = "0.00"
        End If


        'rundstähle

        If Label162.Text = "leer" Then
            Label171.Text = "0.00"
            Label173.Text = "0.00"
            Label290.Text = "0.00"
            Label291.Text = "0.00"
        End If

        'Gewicht insgesamt
        d2 = CDbl(Label92.Text) + CDbl(Label93.Text) + CDbl(Label94.Text) + CDbl(Label95.Text) + CDbl(Label171.Text) + CDbl(Label297.Text)
        ' The sums read the table labels, so each section must be calculated or reset first. Any
        ' of these labels holding non-numeric text makes CDbl throw.
        Label119.Text = Format(d2, "####0.00")

        'Blechgewicht pro dicke insgesamt
        d3 = CDbl(Label100.Text) + CDbl(Label101.Text) + CDbl(Label102.Text) + CDbl(Label103.Text) + CDbl(Label173.Text) + CDbl(Label298.Text)
        Label120.Text = Format(d3, "####0.00")

        'Preis insgesamt
        d4 = CDbl(Label270.Text) + CDbl(Label275.Text) + CDbl(Label280.Text) + CDbl(Label285.Text) + CDbl(Label302.Text) + CDbl(Label290.Text)
        Label311.Text = Format(d4, "####0.00")

        'Preis gesamt pro dicke insgesamt
        d5 = CDbl(Label271.Text) + CDbl(Label276.Text) + CDbl(Label281.Text) + CDbl(Label286.Text) + CDbl(Label303.Text) + CDbl(Label291.Text)
        Label312.Text = Format(d5, "####0.00")

        'Blechronde

        If Not Zahlen("Fehlerhafte Eingabe!", TextBox13, TextBox14, TextBox15, TextBox16, TextBox18, TextBox19, TextBox33,
                      TextBox34, TextBox35, TextBox36, TextBox37, TextBox38, TextBox39, TextBox40) Then Exit Sub
        d1 = CDbl(TextBox13.Text) + CDbl(TextBox14.Text) + CDbl(TextBox15.Text) + CDbl(TextBox16.Text) + CDbl(TextBox18.Text) + CDbl(TextBox19.Text) + CDbl(TextBox33.Text)
        ' All seven boxes must hold numbers; otherwise the check above shows a message.
        TextBox17.Text = Format(d1, "####0.00")

        'Stahlblechringe
        d11 = CDbl(TextBox34.Text) + CDbl(TextBox35.Text) + CDbl(TextBox36.Text) + CDbl(TextBox37.Text) + CDbl(TextBox38.Text) + CDbl(TextBox39.Text) + CDbl(TextBox40.Text)
        TextBox41.Text = Format(d11, "####0.00")

        ' The text is multiplied by 100, the inverse of the per-thickness division used in the
        ' sections.
        Label158.Text = TextBox17.Text * 100
        Label122.Text = TextBox41.Text


        'Drückt die Knöpfe frei wenn Sie auch wirklich gerechnet werden können.
        If IsNumeric(TextBox27.Text) AndAlso TextBox27.Text > 0.001 Then


            ' This path is reached only when TextBox27 exceeds 0.001. Button8 and Button12 divide
            ' by that value and are enabled only here.
            Label58.Text = d4
            Label61.Text = d5
            Button8.Enabled = True
            Label128.Text = d11
            Button12.Enabled = True
        Else
            ' Without a thickness, or with no number in its box, the message asks for it and the
            ' form closes.
            MsgBox("Bitte Wandstärke bzw. Blechdicke s1 der Ronde eingben!")
            Me.Close()


        End If

    End Sub

    'Für Blechronde Tabelle

    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click 'In Tabelle 5 übertragen

        If Not Zahlen("Fehlerhafte Eingabe!", TextBox11, Label119, Label128) Then Exit Sub
        Label176.Text = Label119.Text
        Label195.Text = Label69.Text
        Label202.Text = Label195.Text

        Dim s1 As Double    'für Gewicht insgesamt
        Dim s2 As Double    'Querschnitt Rohrdurchmesser d mm => Tabelle 5
        Dim s3 As Double
        Dim s4 As Double
        Dim s5 As Double
        Dim s6 As Double
        Dim s7 As Double
        Dim s8 As Double
        Dim s9 As Double
        Dim s10 As Double
        Dim s11 As Double
        Dim s12 As Double
        Dim s13 As Double
        Dim s14 As Double
        Dim s15 As Double
        Dim s16 As Double
        Dim s17 As Double

        Dim t3 As Double 'Ringfläche
        Dim t9 As Double 'Rondendurchmesser

        'Blechronde

        s1 = Label176.Text
        Label182.Text = Format(s1, "###0.#")

        Label206.Text = Label128.Text
        Label215.Text = Label131.Text

        t3 = Label206.Text

        Label212.Text = Format(t3, "###0.#")
        'Rondendurchmesser 
        t9 = TextBox11.Text

        Label224.Text = t9

        Label233.Text = Label70.Text

        t9 = Label224.Text
        Label228.Text = Format(t9, "###0.#")


        'Rohrdurchmesser für Gruppe 1

        s2 = Label184.Text   'für Gruppe 1
        s3 = s1 / s2
        ' This gives the diameter from an area, with 22/7 for pi: sqrt(28*A/22) turns 7854 into
        ' about 99.98. A group value of zero gives Infinity rather than an exception.
        Label185.Text = Format(Math.Sqrt(28 * s3 / 22), "###0.0")

        'Rohrdurchmesser für Gruppe 2

        s2 = Label186.Text    'für Gruppe 2
        s4 = s1 / s2
        Label187.Text = Format(Math.Sqrt(28 * s4 / 22), "###0.0")

        'Rohrdurchmesser für Gruppe 3

        s2 = Label188.Text     'für Gruppe 3
        s5 = s1 / s2
        Label189.Text = Format(Math.Sqrt(28 * s5 / 22), "###0.0")

        'Rohrdurchmesser für Gruppe 4

        s2 = Label190.Text    'für Gruppe 4
        s6 = s1 / s2
        Label191.Text = Format(Math.Sqrt(28 * s6 / 22), "###0.0")

        'Rohrdurchmesser für Gruppe 5

        s2 = Label192.Text    'für Gruppe 5
        s7 = s1 / s2
        Label193.Text = Format(Math.Sqrt(28 * s7 / 22), "###0.0")

        '----Querschnitt Ringfläche 1 - 10----

        s2 = Label184.Text   'für Gruppe 1
        s8 = t3 / s2
        ' Unlike the tube and disc diameters, the ring result is multiplied by 10 after the root,
        ' which equals sqrt(100*x).
        Label214.Text = Format(10 * Math.Sqrt(28 * s8 / 22), "###0.0")

        s2 = Label186.Text    'für Gruppe 2
        s9 = t3 / s2
        Label216.Text = Format(10 * Math.Sqrt(28 * s9 / 22), "###0.0")

        s2 = Label188.Text     'für Gruppe 3
        s10 = t3 / s2
        Label217.Text = Format(10 * Math.Sqrt(28 * s10 / 22), "###0.0")

        s2 = Label190.Text    'für Gruppe 4
        s11 = t3 / s2
        Label218.Text = Format(10 * Math.Sqrt(28 * s11 / 22), "###0.0")

        s2 = Label192.Text    'für Gruppe 5
        s12 = t3 / s2
        Label219.Text = Format(10 * Math.Sqrt(28 * s12 / 22), "###0.0")

        '----Rondendurchmesser----

        s2 = Label184.Text   'für Gruppe 1
        s13 = t9 / s2
        Label232.Text = Format(Math.Sqrt(28 * s13 / 22), "###0.0")

        s2 = Label186.Text    'für Gruppe 2
        s14 = t9 / s2
        Label234.Text = Format(Math.Sqrt(28 * s14 / 22), "###0.0")

        s2 = Label188.Text    'für Gruppe 3
        s15 = t9 / s2
        Label235.Text = Format(Math.Sqrt(28 * s15 / 22), "###0.0")

        s2 = Label190.Text    'für Gruppe 4
        s16 = t9 / s2
        Label236.Text = Format(Math.Sqrt(28 * s16 / 22), "###0.0")

        s2 = Label192.Text    'für Gruppe 5
        s17 = t9 / s2
        Label237.Text = Format(Math.Sqrt(28 * s17 / 22), "###0.0")

    End Sub

    'Hier ist der Knopf zum abschicken
    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click 'In Tabelle 2 übertragen


        Dim d5 As Double 'Gewicht
        Dim d6 As Double


        Dim d2 As Double
        Dim d3 As Double

        'Verfügbare Werte
        Dim d11 As Double
        Dim d21 As Double
        Dim d31 As Double
        Dim d41 As Double
        Dim d51 As Double
        Dim d61 As Double

        'Ausrechnen

        If Not Zahlen("Fehlerhafte Eingabe!", TextBox25, TextBox26) Then Exit Sub
        d3 = TextBox25.Text

        'Zahl die ich vorher eingegeben habe um zu sehen in wieweit dies prozentual im Sortiment ist.
        d5 = TextBox26.Text

        'Aus der gleichung herleiten

        'Erst einmal Gewicht ausrechnen

        d2 = (22 * d3 * d3) / 28

        'Preis ausrechnen
        d6 = d5 * d2

        ' d2 is the circle area from diameter d3, where 22/28 stands for pi/4, so 100 gives about
        ' 7857.1. d6 is that area times TextBox26.
        Label243.Text = Format(d6, "###0.0")

        'GewichtabTabelel um den Durchmesser des Rohrs nachzurechnen

        d11 = Label246.Text
        d21 = Label247.Text
        d31 = Label248.Text
        d41 = Label249.Text
        d51 = Label250.Text
        d61 = Label251.Text

        'Hier muss jetzt der Durchmsser des Rohrs herausgerechnet werden.

        'Rohrdicke vorgeben

        Dim d12 As Double 'rohrdicke vorgeben d1
        Dim d22 As Double 'rohrdicke vorgeben d2
        Dim d32 As Double 'rohrdicke vorgeben d3
        Dim d42 As Double 'rohrdicke vorgeben d4
        Dim d52 As Double 'rohrdicke vorgeben d5
        Dim d62 As Double 'rohrdicke vorgeben d6


        ' Each table weight divides d6. A zero weight gives Infinity, and an empty label throws on
        ' conversion above.
        d12 = d6 / d11
        d22 = d6 / d21
        d32 = d6 / d31
        d42 = d6 / d41
        d52 = d6 / d51
        d62 = d6 / d61
        'zurück zum Durchmser rechnen
        Label254.Text = Format(Math.Sqrt(28 * d12 / 22), "###0.0")
        Label255.Text = Format(Math.Sqrt(28 * d22 / 22), "###0.0")
        Label256.Text = Format(Math.Sqrt(28 * d32 / 22), "###0.0")
        Label257.Text = Format(Math.Sqrt(28 * d42 / 22), "###0.0")
        Label258.Text = Format(Math.Sqrt(28 * d52 / 22), "###0.0")
        Label259.Text = Format(Math.Sqrt(28 * d62 / 22), "###0.0")
    End Sub

    'Flachstahl 

    Private Sub Button19_Click(sender As System.Object, e As System.EventArgs) Handles Button19.Click 'Flachstahl

        Dim a1 As Double
        Dim a2 As Double
        Dim a3 As Double
        Dim d As Double
        Dim d1 As Double

        If Not Zahlen("Fehlerhafte Eingabe!", TextBox29, TextBox4, TextBox5) Then Exit Sub
        a3 = TextBox29.Text

        Label352.Text = Format(a3, "####0.#")


        'Gewicht

        a1 = TextBox4.Text * TextBox5.Text * 22 / 7

        'Preis

        a2 = a1 / 100

        'Preis gesamt

        d = a1 * a3
        d1 = d / 1000

        ' a1 multiplies the two box texts. VB converts both strings to Double first, and 22/7
        ' stands for pi, so 10 and 20 give 628.57.
        Label25.Text = Format(a1, "####0.00")
        Label28.Text = Format(a2, "####0.00")
        Label318.Text = Format(d, "####0.00")
        Label319.Text = Format(d1, "####0.00")

        Label93.Text = Label25.Text
        Label101.Text = Label28.Text
        Label275.Text = Label318.Text
        Label276.Text = Label319.Text

        If Label25.Text = 0 Then
            Label93.Text = "0.00"
            Label101.Text = "0.00"
            Label275.Text = "0.00"
            Label276.Text = "0.00"

        End If

    End Sub


    'Länge für Kettenlitze

    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click ' Länge Kettenlitze

        Dim d As Double
        Dim d1 As Double    'Länge
        Dim d2 As Double    'Breite
        Dim d3 As Double    ' Gewicht
        Dim d4 As Double    ' Preis
        Dim d5 As Double

        'Ausrechnen

        If Not Zahlen("Fehlerhafte Eingabe!", TextBox30, TextBox1, TextBox3) Then Exit Sub
        d2 = TextBox30.Text

        Label353.Text = Format(d2, "####0.#")

        d = TextBox1.Text
        d1 = TextBox3.Text

        ' The length comes from d and half of d1: 40 and 60 give sqrt(1600+900) = 50.
        d5 = Math.Sqrt((d * d) + ((d1 * d1) / 4))

        ' Länge 
        TextBox2.Enabled = True

        ' The weight below reads this formatted text, so it uses the length rounded to two
        ' decimals. Length 50 and width 60 give 50*60*22/14 = 4714.29.
        TextBox2.Text = Format(d5, "####0.00")
        ' Gewicht 

        d3 = TextBox2.Text * TextBox3.Text * 22 / 14

        ' Preis

        d4 = d3 / 100

        ' Preis gesamt

        Dim d6 As Double
        Dim d7 As Double

        d6 = d3 * d2
        d7 = d6 / 1000


        'Anzeigen

        Label13.Text = Format(d3, "####0.00")
        Label16.Text = Format(d4, "####0.00")
        Label326.Text = Format(d6, "####0.00")
        Label327.Text = Format(d7, "####0.00")

        Label94.Text = Label13.Text
        Label102.Text = Label16.Text
        Label280.Text = Label326.Text
        Label281.Text = Label327.Text

        If Label13.Text = 0 Then
            Label94.Text = "0.00"
            Label102.Text = "0.00"
            Label280.Text = "0.00"
            Label281.Text = "0.00"

        End If

    End Sub

    'Runstahl

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click 'Runstahl

        Dim d As Double
        Dim d2 As Double

        If Not Zahlen("Fehlerhafte Eingabe!", TextBox22) Then Exit Sub
        d = TextBox22.Text

        ' TextBox24 gets half of d. Button14 reads it as its diameter, so that button needs this
        ' one run first, or an empty box only shows a message.
        TextBox24.Text = Format(d / 2, "###0.#")

        ' A d of 10 gives 314.3.
        d2 = d * d * 22 / 7

        Label159.Text = Format(d2, "###0.#")

    End Sub
    ''' <summary>
    ''' Draht wort
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click 'Draht

        Dim a1 As Double
        Dim a2 As Double
        Dim d As Double
        Dim d1 As Double
        Dim d2 As Double
        Dim d3 As Double
        Dim d4 As Double
        Dim d5 As Double

        If Not Zahlen("Fehlerhafte Eingabe!", TextBox32, TextBox23, TextBox24) Then Exit Sub
        d1 = TextBox32.Text

        Label356.Text = Format(d1, "####0.#")
        d = TextBox23.Text

        d2 = TextBox24.Text 'Durchmesser

        'Gewicht

        a1 = 44 * d2 * d / 7

        'Preis

        a2 = a1 / 100

        'Preis gesamt


        d3 = a1 * d1
        d4 = d3 / 1000


        ' a1 = 44*d2*d/7 is 2*pi*d2*d with 22/7 for pi, so d2 = 5 and d = 2 give 62.9. With one
        ' decimal, values below 0.05 count as zero in the check below.
        Label162.Text = Format(a1, "###0.#")
        Label165.Text = Format(a2, "###0.00")
        Label346.Text = Format(d3, "###0.#")
        Label347.Text = Format(d4, "###0.00")


        Label171.Text = Label162.Text
        Label173.Text = Label165.Text
        Label290.Text = Label346.Text
        Label291.Text = Label347.Text

        Label168.Enabled = True

        ' With d2 = 5 and d = 2 the root is sqrt(2*8) = 4. When d exceeds twice d2 the argument is
        ' negative and Math.Sqrt returns NaN.
        d5 = Math.Sqrt(d * (2 * d2 - d))


        Label168.Text = Format(d5, "###0.00")

        If Label162.Text = 0 Then
            Label171.Text = "0.00"
            Label173.Text = "0.00"
            Label290.Text = "0.00"
            Label291.Text = "0.00"
            Label168.Text = "0.00"

        End If

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()
        Dim neu As New ronde
        neu.Show()
    End Sub

    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs) Handles Button17.Click 'Ovalflachstahl

        Dim a2 As Double
        Dim d As Double
        Dim d1 As Double
        Dim d2 As Double
        Dim d3 As Double
        Dim d4 As Double
        Dim d5 As Double
        Dim d6 As Double
        Dim d7 As Double


        If Not Zahlen("Fehlerhafte Eingabe!", TextBox31, TextBox6, TextBox8, TextBox9) Then Exit Sub
        d7 = TextBox31.Text

        Label354.Text = Format(d7, "####0.#")

        d1 = TextBox6.Text
        d = TextBox8.Text

        d2 = TextBox9.Text

        ' d1 = 40, d = 20 and d2 = 80 give sqrt(1600 + 30*30) = 50.
        d4 = Math.Sqrt((d1 * d1) + (0.5 * (d2 - d) * (0.5 * (d2 - d))))

        TextBox7.Enabled = True

        TextBox7.Text = Format(d4, "####0.00")
        ' Length 50 with 20 and 80 gives 50*100*22/14 = 7857.14.
        d3 = d4 * (CDbl(TextBox8.Text) + CDbl(TextBox9.Text)) * 22 / 14 'Gewicht

        'Preis

        a2 = d3 / 100

        'Preis gesamt

        Label40.Text = Format(d3, "####0.00")
        Label43.Text = Format(a2, "####0.00")
        d5 = d3 * d7
        d6 = d5 / 1000
        Label334.Text = Format(d5, "####0.00")
        Label335.Text = Format(d6, "####0.00")

        Label95.Text = Label40.Text
        Label103.Text = Label43.Text
        Label285.Text = Label334.Text
        Label286.Text = Label335.Text


        If Label40.Text = 0 Then
            Label95.Text = "0.00"
            Label103.Text = "0.00"
            Label285.Text = "0.00"
            Label286.Text = "0.00"

        End If
    End Sub

    ''' <summary>
    ''' Stahlblechring Berechnen weil genug Daten vorliegen
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        ' CDbl turns the formatted totals into plain number text for the comparison and root below.
        ' Non-numeric label text throws here.
        If Not Zahlen("Fehlerhafte Eingabe!", TextBox27) Then Exit Sub
        TextBox44.Text = CDbl(Label311.Text)
        TextBox45.Text = CDbl(Label312.Text)
        Dim d4 As Double
        Dim d3 As Double

        d4 = TextBox27.Text

        'Rohdurchmser für Stahlbeichring
        If TextBox44.Text > 0 Then
            ' A total of 7854 and thickness 1 give about 99.98, shown as "100" in Label69 and
            ' "10.00" in Label76.
            d3 = Math.Sqrt((28 * TextBox44.Text) / (22 * d4))

            Label69.Text = Format(d3, "###0.#")
            Label76.Text = Format(d3 / 10, "###0.00")


        End If
    End Sub
    ''' <summary>
    ''' Rondenduchmesser berechnen
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        ' TextBox43 shows TextBox41's total, which the check and root below read.
        TextBox43.Text = TextBox41.Text
        Dim d4 As Double
        Dim d3 As Double

        If Not Zahlen("Fehlerhafte Eingabe!", TextBox27) Then Exit Sub
        d4 = TextBox27.Text

        'Rohdurchmser für Stahlbeichring
        If TextBox43.Text > 0 Then
            ' Here 280 is used in place of 28, and the result is scaled by 10 for Label131.
            ' TextBox41 at 78.54 and thickness 1 give about 31.62, shown as "316.2" in Label131.
            d3 = Math.Sqrt((280 * TextBox43.Text) / (22 * d4))

            Label131.Text = Format(10 * d3, "###0.#")
            Label133.Text = Format(d3, "###0.00")


        End If

    End Sub


End Class
