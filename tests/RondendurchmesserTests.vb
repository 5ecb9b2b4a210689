''' <summary>
''' The calculations of rondendurchmesser, with German numbers. Each section writes its own labels
''' and its row of the summary table, which Button11 ("Summen + Übernahmen") adds up.
''' </summary>
Public Class RondendurchmesserTests
    Implements IDisposable

    Private ReadOnly seite As rondendurchmesser = Zeigen(Of rondendurchmesser)()

    Public Sub Dispose() Implements IDisposable.Dispose
        AlleSchliessen()
    End Sub

    ''' <summary>
    ''' Asserts that every given label reads the same text; cleared table rows read "0.00" with a
    ''' point, not the comma of computed values.
    ''' </summary>
    Private Shared Sub Zeile(ByVal erwartet As String, ParamArray labels As Label())
        For Each l In labels
            Assert.Equal(erwartet, l.Text)
        Next
    End Sub

    <Fact>
    Public Sub Rondengrundkreis()
        seite.TextBox10.Text = "10"
        seite.TextBox27.Text = "2"
        Klick(seite.Button7)
        ' Diameter 10 gives π × 5² = 78,54; 0,79 is that value divided by 100, 157,08 is it times
        ' the thickness 2, and 0,16 is 157,08 / 1000.
        Assert.Equal("78,54", seite.Label49.Text)
        Assert.Equal("0,79", seite.Label52.Text)
        Assert.Equal("157,08", seite.Label264.Text)
        Assert.Equal("0,16", seite.Label267.Text)
        ' The same four values are copied into this section's row of the summary table.
        Assert.Equal({"78,54", "0,79", "157,08", "0,16"}, {seite.Label92.Text, seite.Label100.Text, seite.Label270.Text, seite.Label271.Text})
    End Sub

    <Fact>
    Public Sub Kreisring()
        seite.TextBox20.Text = "200"
        seite.TextBox21.Text = "100"
        seite.TextBox28.Text = "2"
        Klick(seite.Button18)
        ' The ring area uses 22/7: 22 / 7 / 4 × (200² − 100²) = 23571,4, and 50,0 is (200 − 100) /
        ' 2.
        Assert.Equal({"23571,4", "235,71", "47142,9", "47,14", "50,0"},
                     {seite.Label141.Text, seite.Label142.Text, seite.Label147.Text, seite.Label148.Text, seite.Label307.Text})
        Assert.Equal({"23571,4", "235,71", "47142,9", "47,14"}, {seite.Label297.Text, seite.Label298.Text, seite.Label302.Text, seite.Label303.Text})
    End Sub

    <Fact>
    Public Sub Zylinder()
        seite.TextBox4.Text = "10"
        seite.TextBox5.Text = "20"
        seite.TextBox29.Text = "2"
        Klick(seite.Button19)
        ' 22 / 7 × 10 × 20 = 628,57, which is then divided by 100, doubled and divided by 1000, as
        ' for the base circle.
        Assert.Equal({"628,57", "6,29", "1257,14", "1,26"}, {seite.Label25.Text, seite.Label28.Text, seite.Label318.Text, seite.Label319.Text})
        Assert.Equal({"628,57", "6,29", "1257,14", "1,26"}, {seite.Label93.Text, seite.Label101.Text, seite.Label275.Text, seite.Label276.Text})
    End Sub

    <Fact>
    Public Sub Kegelspitze()
        seite.TextBox1.Text = "40"
        seite.TextBox3.Text = "60"
        seite.TextBox30.Text = "2"
        Klick(seite.Button20)
        ' The derived 50,00 is √(40² + 30²), with 30 being half of 60, and 4714,29 is 22 / 7 × 30
        ' × 50.
        Assert.Equal("50,00", seite.TextBox2.Text)
        Assert.Equal({"4714,29", "47,14", "9428,57", "9,43"}, {seite.Label13.Text, seite.Label16.Text, seite.Label326.Text, seite.Label327.Text})
        Assert.Equal({"4714,29", "47,14", "9428,57", "9,43"}, {seite.Label94.Text, seite.Label102.Text, seite.Label280.Text, seite.Label281.Text})
    End Sub

    <Fact>
    Public Sub Kegelstumpf()
        seite.TextBox6.Text = "40"
        seite.TextBox8.Text = "20"
        seite.TextBox9.Text = "80"
        seite.TextBox31.Text = "2"
        Klick(seite.Button17)
        ' Half the diameter difference, (80 − 20) / 2 = 30, together with 40 gives 50,00; 22 / 7 ×
        ' (40 + 10) × 50 = 7857,14.
        Assert.Equal("50,00", seite.TextBox7.Text)
        Assert.Equal({"7857,14", "78,57", "15714,29", "15,71"}, {seite.Label40.Text, seite.Label43.Text, seite.Label334.Text, seite.Label335.Text})
        Assert.Equal({"7857,14", "78,57", "15714,29", "15,71"}, {seite.Label95.Text, seite.Label103.Text, seite.Label285.Text, seite.Label286.Text})
    End Sub

    <Fact>
    Public Sub KugelUndKugelabschnitt()
        seite.TextBox22.Text = "10"
        Klick(seite.Button6)
        ' Diameter 10 gives radius 5 and 22 / 7 × 10² = 314,3.
        Assert.Equal("5", seite.TextBox24.Text)
        Assert.Equal("314,3", seite.Label159.Text)

        seite.TextBox23.Text = "2"
        seite.TextBox32.Text = "2"
        Klick(seite.Button14)
        ' With height 2: 2 × 22 / 7 × 5 × 2 = 62,9, and 4,00 is √(2 × (10 − 2)).
        Assert.Equal({"62,9", "0,63", "125,7", "0,13", "4,00"},
                     {seite.Label162.Text, seite.Label165.Text, seite.Label346.Text, seite.Label347.Text, seite.Label168.Text})
        Assert.Equal({"62,9", "0,63", "125,7", "0,13"}, {seite.Label171.Text, seite.Label173.Text, seite.Label290.Text, seite.Label291.Text})
    End Sub

    ''' <summary>Grundkreis of diameter 100 and a ring of 200 / 100, with wall thickness 1.</summary>
    Private Sub ZweiAbschnitteSummieren()
        ' The circle is computed with π (7853,98) while the ring is computed with 22/7 (23571,4).
        seite.TextBox10.Text = "100"
        seite.TextBox27.Text = "1"
        Klick(seite.Button7)
        seite.TextBox20.Text = "200"
        seite.TextBox21.Text = "100"
        seite.TextBox28.Text = "1"
        Klick(seite.Button18)
        seite.TextBox13.Text = "1,5"
        seite.TextBox34.Text = "78,54"
        Klick(seite.Button11)
    End Sub

    <Fact>
    Public Sub SummenUndUebernahmen()
        ' Button8 starts disabled; only Button11 enables it, together with Button12.
        Assert.False(seite.Button8.Enabled)
        ZweiAbschnitteSummieren()
        ' The sum adds the shown row values, 7853,98 + 23571,4 = 31425,38, so the ring's
        ' one-decimal rounding carries into it; times the thickness 1, divided by 100 and divided
        ' by 1000 give the other cells.
        Assert.Equal({"31425,38", "314,25", "31425,38", "31,42"}, {seite.Label119.Text, seite.Label120.Text, seite.Label311.Text, seite.Label312.Text})
        ' Button11 takes over the inputs: 1,5 becomes 1,50 and 150, and 78,54 reappears in
        ' TextBox41, Label122 and Label128.
        Assert.Equal("1,50", seite.TextBox17.Text)
        Assert.Equal("150", seite.Label158.Text)
        Assert.Equal("78,54", seite.TextBox41.Text)
        Assert.Equal("78,54", seite.Label122.Text)
        Assert.Equal("31425,38", seite.Label58.Text)
        Assert.Equal("78,54", seite.Label128.Text)
        Assert.True(seite.Button8.Enabled)
        Assert.True(seite.Button12.Enabled)
    End Sub

    <Fact>
    Public Sub SummenLassenUnberechneteAbschnitteAus()
        ZweiAbschnitteSummieren()
        ' Sections that were never calculated keep "0.00" in their table rows, while the two
        ' calculated rows keep their values.
        Zeile("0.00", seite.Label93, seite.Label101, seite.Label275, seite.Label276,
              seite.Label94, seite.Label102, seite.Label280, seite.Label281,
              seite.Label95, seite.Label103, seite.Label285, seite.Label286,
              seite.Label171, seite.Label173, seite.Label290, seite.Label291)
        Assert.Equal("7853,98", seite.Label92.Text)
        Assert.Equal("23571,4", seite.Label297.Text)
    End Sub

    <Fact>
    Public Sub SummenOhneWandstaerkeMeldenUndSchliessen()
        ' Button11 disposes the page after the message, so each case needs a new page; 0,001 is
        ' refused just like an empty box.
        For Each s1 In {"0,001", ""}
            Dim neu = Zeigen(Of rondendurchmesser)()
            neu.TextBox27.Text = s1
            Dim text = Meldung(Sub() Klick(neu.Button11))
            Assert.Equal("Bitte Wandstärke bzw. Blechdicke s1 der Ronde eingben!", text)
            Assert.True(neu.IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub LeeresFeldMeldetFehlerhafteEingabe()
        ' A fresh page refuses Button15 while its boxes are empty.
        Assert.Equal("Fehlerhafte Eingabe!", Meldung(Sub() Klick(seite.Button15)))
        seite.TextBox27.Text = "1"
        ' Button11 with a thickness enables Button8 and Button12, which the last two cases click.
        Klick(seite.Button11)
        Dim faelle = {Tuple.Create(seite.Button7, seite.TextBox10), Tuple.Create(seite.Button18, seite.TextBox21), Tuple.Create(seite.Button11, seite.TextBox14),
                      Tuple.Create(seite.Button11, seite.TextBox38), Tuple.Create(seite.Button16, seite.TextBox25), Tuple.Create(seite.Button19, seite.TextBox5),
                      Tuple.Create(seite.Button20, seite.TextBox3), Tuple.Create(seite.Button6, seite.TextBox22), Tuple.Create(seite.Button14, seite.TextBox24),
                      Tuple.Create(seite.Button17, seite.TextBox9), Tuple.Create(seite.Button8, seite.TextBox27), Tuple.Create(seite.Button12, seite.TextBox27)}
        For Each fall In faelle
            ' Each box is restored after its case, so the next case finds all other boxes filled;
            ' an empty TextBox27 gives the plain message on Button8 and Button12, but the
            ' thickness message on Button11.
            Dim alt = fall.Item2.Text
            fall.Item2.Text = ""
            Assert.Equal("Fehlerhafte Eingabe!", Meldung(Sub() Klick(fall.Item1)))
            fall.Item2.Text = alt
        Next
    End Sub

    <Fact>
    Public Sub RohdurchmesserAusDerSumme()
        seite.TextBox10.Text = "100"
        seite.TextBox27.Text = "1"
        Klick(seite.Button7)
        Klick(seite.Button11)
        Klick(seite.Button8)
        ' TextBox44 takes the sum 7853,98; √(4 × 7853,98 / π) = 100, and 10,00 is 100 / 10.
        Assert.Equal("7853,98", seite.TextBox44.Text)
        Assert.Equal("100", seite.Label69.Text)
        Assert.Equal("10,00", seite.Label76.Text)
    End Sub

    <Fact>
    Public Sub RondendurchmesserNachEingabeliste()
        seite.TextBox27.Text = "1"
        seite.TextBox34.Text = "78,54"
        Klick(seite.Button11)
        Klick(seite.Button12)
        ' 316,2 is √(4 × 78,54 × 1000 / π), and 31,62 is a tenth of it.
        Assert.Equal("316,2", seite.Label131.Text)
        Assert.Equal("31,62", seite.Label133.Text)
    End Sub

    <Fact>
    Public Sub RueckrechnungNurBeiPositiverSumme()
        ' With nothing calculated the sum stays zero, so Button8 and Button12 leave their result
        ' labels showing their own names.
        seite.TextBox27.Text = "1"
        Klick(seite.Button11)
        Klick(seite.Button8)
        Klick(seite.Button12)
        Assert.Equal("Label69", seite.Label69.Text)
        Assert.Equal("Label131", seite.Label131.Text)
    End Sub

    <Fact>
    Public Sub Tabelle5()
        seite.TextBox10.Text = "100"
        seite.TextBox27.Text = "1"
        Klick(seite.Button7)
        seite.TextBox34.Text = "78,54"
        Klick(seite.Button11)
        Klick(seite.Button8)
        seite.TextBox11.Text = "7854"
        Klick(seite.Button15)
        Assert.Equal("7854", seite.Label182.Text)
        ' The diameters are 100 × √(2 / k) for k = 1, 3, 4, 5 and 6, where √(4 × 7854 / π) = 100;
        ' 78,5 is 7854 / 100.
        Assert.Equal({"141,4", "81,6", "70,7", "63,2", "57,7"}, {seite.Label185.Text, seite.Label187.Text, seite.Label189.Text, seite.Label191.Text, seite.Label193.Text})
        Assert.Equal("78,5", seite.Label212.Text)
        Assert.Equal("141,4", seite.Label214.Text)
        Assert.Equal("7854", seite.Label228.Text)
        Assert.Equal("141,4", seite.Label232.Text)
        Assert.Equal("100", seite.Label202.Text)
    End Sub

    <Fact>
    Public Sub Tabelle2()
        seite.TextBox25.Text = "100"
        seite.TextBox26.Text = "1"
        Klick(seite.Button16)
        ' 22 / 7 × 100² / 4 = 7857,1, and the row runs through 100 × √(2 / k) for k = 1 to 6.
        Assert.Equal("7857,1", seite.Label243.Text)
        Assert.Equal({"141,4", "100,0", "81,6", "70,7", "63,2", "57,7"},
                     {seite.Label254.Text, seite.Label255.Text, seite.Label256.Text, seite.Label257.Text, seite.Label258.Text, seite.Label259.Text})
    End Sub

    <Fact>
    Public Sub NullergebnisseLeerenIhreTabellenzeile()
        ' A zero result writes "0.00" into the section's table row instead of numbers.
        seite.TextBox10.Text = "0"
        Klick(seite.Button7)
        Zeile("0.00", seite.Label92, seite.Label100, seite.Label270, seite.Label271)

        ' Equal outer and inner diameters give a ring area of zero.
        seite.TextBox20.Text = "100"
        seite.TextBox21.Text = "100"
        Klick(seite.Button18)
        Zeile("0.00", seite.Label297, seite.Label298, seite.Label302, seite.Label303)

        ' Only the first two cells of the cylinder row are checked here.
        seite.TextBox4.Text = "0"
        Klick(seite.Button19)
        Zeile("0.00", seite.Label93, seite.Label101)

        seite.TextBox1.Text = "0"
        seite.TextBox3.Text = "0"
        Klick(seite.Button20)
        Zeile("0.00", seite.Label94, seite.Label102, seite.Label280, seite.Label281)

        seite.TextBox6.Text = "0"
        seite.TextBox8.Text = "0"
        seite.TextBox9.Text = "0"
        Klick(seite.Button17)
        Zeile("0.00", seite.Label95, seite.Label103, seite.Label285, seite.Label286)
        Assert.Equal("cm²", seite.Label105.Text)

        ' A zero cap height also clears Label168, which held 4,00 in KugelUndKugelabschnitt.
        seite.TextBox23.Text = "0"
        Klick(seite.Button14)
        Zeile("0.00", seite.Label171, seite.Label173, seite.Label290, seite.Label291, seite.Label168)
    End Sub
End Class
