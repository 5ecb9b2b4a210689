''' <summary>
''' Surface and roller speeds. The masks take digits from the left: "###000" is a whole number,
''' "###00.000" and "###0.000" have three decimals.
''' </summary>
Public Class RollendrehzahlTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from a newly shown page that
    ''' Dispose closes again.
    ''' </summary>
    Private ReadOnly seite As rollendrehzahl = Zeigen(Of rollendrehzahl)()

    Public Sub Dispose() Implements IDisposable.Dispose
        AlleSchliessen()
    End Sub

    ''' <summary>Spindle speed 1000, diameters 300 and 100, roller 50 in the lower panel.</summary>
    Private Sub UnteresFeldFuellen()
        ' Six keystrokes fill the whole-number mask, "001000" reading as 1000; the eight-digit
        ' strings below fill the three-decimal mask, "00300000" reading as 300,000.
        Tippen(seite.MTextBox1, "001000")
        Tippen(seite.MTextBox2, "00300000")
        Tippen(seite.MTextBox3, "00100000")
        Tippen(seite.MTextBox4, "00050000")
    End Sub

    <Fact>
    Public Sub RollendrehzahlEinesDurchmessers()
        ' Spindle speed 1000 and diameter 100; the seven digits "0050000" fill the shorter
        ' three-decimal mask as 50,000.
        Tippen(seite.MTBox2, "001000")
        Tippen(seite.MTBox1, "00100000")
        Tippen(seite.MTBox3, "0050000")
        Klick(seite.Button3)
        Assert.Equal({"1000,000", "100,000", "50,000"}, {seite.Label67.Text, seite.Label68.Text, seite.Label81.Text})
        Assert.True(seite.Label81.Visible)
        ' 314,286 is 100 × 1000 × 22 / 7 / 1000, so π enters as 22/7; the 2000 below is 1000 × 100
        ' / 50.
        Assert.Equal("314,286", seite.Label6.Text)
        Assert.Equal("2000", seite.Label77.Text)
    End Sub

    <Fact>
    Public Sub RollendrehzahlenAussenUndInnen()
        UnteresFeldFuellen()
        Klick(seite.Button4)
        Assert.Equal({"1000,000", "300,000", "100,000", "50,000"}, {seite.Label70.Text, seite.Label72.Text, seite.Label74.Text, seite.Label88.Text})
        ' The same rule holds for both diameters: 300 gives 942,857 and 6000, while 100 gives
        ' 314,286 and 2000 with the roller of 50.
        Assert.Equal("942,857", seite.Label15.Text)
        Assert.Equal("314,286", seite.Label17.Text)
        Assert.Equal("6000", seite.Label85.Text)
        Assert.Equal("2000", seite.Label90.Text)
    End Sub

    <Fact>
    Public Sub NeunzehnZwischendurchmesser()
        UnteresFeldFuellen()
        Klick(seite.Button5)
        ' Going from 100 to 300 in twentieths of the difference, steps 1, 10 and 19 give 110, 200
        ' and 290; for example 110 × 22 / 7 = 345,714 and 1000 × 110 / 50 = 2200.
        Assert.Equal({"110,000", "345,714", "2200"}, {seite.Label21.Text, seite.Label41.Text, seite.Label101.Text})
        Assert.Equal({"200,000", "628,571", "4000"}, {seite.Label30.Text, seite.Label50.Text, seite.Label110.Text})
        Assert.Equal({"290,000", "911,429", "5800"}, {seite.Label39.Text, seite.Label59.Text, seite.Label119.Text})
    End Sub

    <Fact>
    Public Sub AbgewieseneTasteMeldetFehlerhafteEingabe()
        ' Each box is first filled validly and then sent a rejected "a", whose message names the
        ' quantity of that box.
        Dim faelle = {Tuple.Create(seite.MTBox1, "00100000", "Durchmesser"), Tuple.Create(seite.MTBox2, "001000", "Spindeldrehzahl"),
                      Tuple.Create(seite.MTBox3, "0050000", "Durchmesser")}
        For Each fall In faelle
            Tippen(fall.Item1, fall.Item2)
            Dim text = Meldung(Sub() Tippen(fall.Item1, "a"))
            Assert.Equal("Fehlerhafte Eingabe!, bitte " & fall.Item3 & " neu eingeben!", text)
        Next
        ' The echo labels keep the text of the valid entry but are hidden after the rejected key.
        Assert.Equal({"100", "1000,000", "50,000"}, {seite.Label68.Text, seite.Label67.Text, seite.Label81.Text})
        Assert.False(seite.Label67.Visible)
        Assert.False(seite.Label68.Visible)
        Assert.False(seite.Label81.Visible)
    End Sub

    <Fact>
    Public Sub BerechnungMitLeeremOderHalbemFeldMeldetFehlerhafteEingabe()
        ' With every box empty, the spindle speed is the one reported.
        Assert.Equal("Fehlerhafte Eingabe!, bitte Spindeldrehzahl neu eingeben!", Meldung(Sub() Klick(seite.Button3)))
        Tippen(seite.MTBox2, "001000")
        ' Three digits leave the diameter mask only half filled, which counts as faulty input.
        Tippen(seite.MTBox1, "001")
        Assert.Equal("Fehlerhafte Eingabe!, bitte Durchmesser neu eingeben!", Meldung(Sub() Klick(seite.Button3)))
        Assert.Equal("Drehzahl leer", seite.Label77.Text)
        ' Only the spindle box of the lower panel is filled, so Button4 and Button5 both stop at a
        ' diameter.
        Tippen(seite.MTextBox1, "001000")
        For Each knopf In {seite.Button4, seite.Button5}
            Assert.Equal("Fehlerhafte Eingabe!, bitte Durchmesser neu eingeben!", Meldung(Sub() Klick(knopf)))
        Next
    End Sub

    <Fact>
    Public Sub AbgewieseneTasteNachNullZeigtKeinenWert()
        ' A rejected key is reported both in an empty box and after the box has been filled with
        ' zeros.
        For Each fall In {Tuple.Create(seite.MTBox1, "00000000"), Tuple.Create(seite.MTBox2, "000000"), Tuple.Create(seite.MTBox3, "0000000")}
            Assert.StartsWith("Fehlerhafte Eingabe!", Meldung(Sub() Tippen(fall.Item1, "a")))
            Tippen(fall.Item1, fall.Item2)
            Assert.StartsWith("Fehlerhafte Eingabe!", Meldung(Sub() Tippen(fall.Item1, "a")))
        Next
        ' Each label still carries its own name as text, so neither case wrote a value into it.
        Assert.Equal({"Label68", "Label67", "Label81"}, {seite.Label68.Text, seite.Label67.Text, seite.Label81.Text})
    End Sub
End Class
