''' <summary>
''' Computes speeds from spindle speed and diameters typed into masked text boxes, and shows the
''' results on labels. The surface speed is 22·n·d/7000 (π taken as 22/7, divided by 1000), and the
''' speed on a second diameter D is 1000·v/(22/7·D), which works out to n·d/D. Button3 handles one
''' diameter, Button4 an outer and inner diameter, and Button5 a table of 19 diameters between them.
''' Each calculate handler first passes its boxes through Zahlen and exits when that returns False.
''' Handlers share class-level fields and implicit String/Double conversion, and the navigation
''' buttons close this form and open a new instance of another form.
''' </summary>
Public Class rollendrehzahl

    ''' <summary>
    ''' Closes this form before showing a new Form1, so each visit builds a fresh start form rather
    ''' than reusing an earlier one.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        Dim startseite As New Form1
        startseite.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        Dim Seite04 As New Form6
        Seite04.Show()
    End Sub
    ''' <summary>
    ''' Values read from the boxes and the rounded results. spd1, da1 and di1 are written both by
    ''' Button3/Button4 and by Button5, and each handler reads its boxes again, so no handler
    ''' depends on another's earlier values.
    ''' </summary>
    Dim spd1, da1, di1, spd2, da2, di2, dr1, rd1, dr2, dr3, rd2 As Double
    Dim dr21, dr22 As Double
    Dim n As String
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Text is converted to Double implicitly. An empty, incomplete or non-numeric box shows a
        ' message instead, before any label changes.
        If Not (Zahlen("Fehlerhafte Eingabe!, bitte Spindeldrehzahl neu eingeben!", MTBox2) AndAlso
                Zahlen("Fehlerhafte Eingabe!, bitte Durchmesser neu eingeben!", MTBox1, MTBox3)) Then Exit Sub
        ' Text is converted to Double implicitly. This relies on Option Strict being off, and the
        ' conversion follows the current culture's decimal separator.
        spd1 = MTBox2.Text
        Label65.Visible = True
        Label67.Visible = True
        ' "#####0.000" always gives at least one integer digit and exactly three decimals, so 1500
        ' shows as 1500.000.
        Label67.Text = Format(spd1, "#####0.000")

        da1 = MTBox1.Text
        Label66.Visible = True
        Label68.Visible = True
        Label68.Text = Format(da1, "#####0.000")

        rd1 = MTBox3.Text
        Label80.Visible = True
        Label81.Visible = True
        Label82.Visible = True
        Label81.Text = Format(rd1, "#####0.000")

        ' This is the surface speed π·d·n/1000 with π as 22/7. For example, n=1000 and d=70 give
        ' 22·70·1000/7000 = 220.
        schnittgeschw2 = 22 * MTBox1.Text * MTBox2.Text / 7000
        ' schnittgeschw1 is a String, so it keeps the three-decimal text for the label while
        ' schnittgeschw2 keeps the full Double for the next step.
        schnittgeschw1 = Format(schnittgeschw2, "#####0.000")
        Label6.Text = schnittgeschw1

        ' Circumference of the MTBox3 diameter. For D=35 it is 35·22/7 = 110.
        umfang2 = MTBox3.Text * 22 / 7
        ' Overwrites the surface speed with the resulting speed, so Label6 must be filled before
        ' this line. In the example, 1000·220/110 = 2000, which equals n·d/D = 1000·70/35.
        schnittgeschw2 = 1000 * schnittgeschw2 / umfang2
        ' "#####0." rounds to no decimals. dr1 is a Double, so the formatted text is converted
        ' back and dr1 holds the rounded value.
        dr1 = Format(schnittgeschw2, "#####0.")
        Label77.Text = dr1

    End Sub
    Dim umfang1 As String = Nothing
    Dim umfang2 As Double
    ''' <summary>
    ''' umfang3 and umfang4 are Strings, so circumferences assigned to them become text and are
    ''' converted back to Double when divided.
    ''' </summary>
    Dim umfang3 As String = Nothing
    Dim umfang4 As String = Nothing
    Dim durchmesser1 As String = Nothing
    Dim durchmesser2 As Double
    Dim schnittgeschw1 As String = Nothing
    Dim schnittgeschw2 As Double
    Dim schnittgeschw3 As String = Nothing
    Dim schnittgeschw4 As Double
    Dim schnittgeschw21 As Double
    Dim schnittgeschw211 As String = Nothing
    ''' <summary>
    ''' Same calculation as Button3, done for both the outer (MTextBox2) and inner (MTextBox3)
    ''' diameter against the diameter in MTextBox4. For n=1000, da=70, di=35 and D=35, the surface
    ''' speeds are 220 and 110 and the results are 2000 and 1000.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Not (Zahlen("Fehlerhafte Eingabe!, bitte Spindeldrehzahl neu eingeben!", MTextBox1) AndAlso
                Zahlen("Fehlerhafte Eingabe!, bitte Durchmesser neu eingeben!", MTextBox2, MTextBox3, MTextBox4)) Then Exit Sub
        spd2 = MTextBox1.Text
        Label69.Visible = True
        Label70.Visible = True
        Label70.Text = Format(spd2, "#####0.000")

        da2 = MTextBox2.Text
        Label71.Visible = True
        Label72.Visible = True
        Label72.Text = Format(da2, "#####0.000")

        di1 = MTextBox3.Text
        Label73.Visible = True
        Label74.Visible = True
        Label74.Text = Format(di1, "#####0.000")

        rd2 = MTextBox4.Text
        Label87.Visible = True
        Label88.Visible = True
        Label88.Text = Format(rd2, "#####0.000")

        schnittgeschw2 = 22 * MTextBox1.Text * MTextBox2.Text / 7000
        schnittgeschw1 = Format(schnittgeschw2, "#####0.000")
        Label15.Text = schnittgeschw1

        ' Inner-diameter surface speed, kept separately in schnittgeschw4 for the second result.
        schnittgeschw4 = 22 * MTextBox1.Text * MTextBox3.Text / 7000
        schnittgeschw3 = Format(schnittgeschw4, "#####0.000")
        Label17.Text = schnittgeschw3

        umfang3 = (MTextBox4.Text * 22 / 7)
        ' Division by the text in umfang3 converts it back to Double, which gives n·da/D before
        ' rounding.
        dr21 = 1000 * schnittgeschw2 / umfang3
        dr2 = Format(dr21, "#####0.")
        Label85.Text = dr2

        ' Recomputes the same circumference from MTextBox4, so both results divide by the same
        ' value.
        umfang3 = (MTextBox4.Text * 22 / 7)
        dr22 = 1000 * schnittgeschw4 / umfang3
        dr3 = Format(dr22, "#####0.")
        Label90.Text = dr3


    End Sub

    ''' <summary>
    ''' Nineteen intermediate diameters (d21 to d39) and their surface speeds. The sg…1 Strings hold
    ''' the formatted speed text shown on the labels.
    ''' </summary>
    Dim d21, d22, d23, d24, d25, d26, d27, d28, d29, d30, d31, d32, d33, d34, d35, d36, d37, d38, d39 As Double
    Dim sg21, sg22, sg23, sg24, sg25, sg26, sg27, sg28, sg29, sg30, sg31, sg32, sg33, sg34, sg35, sg36, sg37, sg38, sg39 As Double
    Dim sg211, sg221, sg231, sg241, sg251, sg261, sg271, sg281, sg291, sg301, sg311, sg321, sg331, sg341, sg351, sg361, sg371, sg381, sg391 As String

    ''' <summary>
    ''' Fills a table of 19 diameters spaced evenly between the inner and outer diameter. Row k uses
    ''' di + k·(da−di)/20 for k = 1 to 19, so the two end diameters themselves, which Button4 shows,
    ''' are left out. Each row writes its diameter to Label2x/3x, its speed to Label4x/5x and its
    ''' result to Label10x/11x.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If Not (Zahlen("Fehlerhafte Eingabe!, bitte Spindeldrehzahl neu eingeben!", MTextBox1) AndAlso
                Zahlen("Fehlerhafte Eingabe!, bitte Durchmesser neu eingeben!", MTextBox2, MTextBox3, MTextBox4)) Then Exit Sub

        ' The labels are hidden and then made visible again later in the same handler, so the net
        ' effect is that they are shown with the new values.
        Label69.Visible = False
        Label70.Visible = False
        Label71.Visible = False
        Label72.Visible = False
        Label73.Visible = False
        Label74.Visible = False


        ' Unlike Button4, this stores the values into spd1 and da1, the fields Button3 also fills.
        spd1 = MTextBox1.Text
        Label69.Visible = True
        Label70.Visible = True
        Label70.Text = Format(spd1, "#####0.000")

        da1 = MTextBox2.Text
        Label71.Visible = True
        Label72.Visible = True
        Label72.Text = Format(da1, "#####0.000")

        di1 = MTextBox3.Text
        Label73.Visible = True
        Label74.Visible = True
        Label74.Text = Format(di1, "#####0.000")

        ' The circumference is computed once and reused as the divisor for all 19 rows.
        umfang4 = (MTextBox4.Text * 22 / 7)

        ' Because the other operand is a Double, + adds numerically instead of joining strings.
        ' For di=35 and da=75 the step is 2, so d21 = 37.
        d21 = (MTextBox3.Text + ((MTextBox2.Text - MTextBox3.Text) / 20))
        Label21.Text = Format(d21, "#####0.000")
        sg21 = (MTextBox1.Text * 22 * d21) / 7000
        sg211 = Format(sg21, "#####0.000")
        Label41.Text = sg211
        ' dr211 and dr212 are shared scratch fields, overwritten by every row. dr212 is a Double,
        ' so it holds the rounded value converted back from text.
        dr211 = 1000 * sg21 / umfang4
        dr212 = Format(dr211, "#####0.")
        Label101.Text = dr212

        d22 = (MTextBox3.Text + 2 * ((MTextBox2.Text - MTextBox3.Text) / 20))
        Label22.Text = Format(d22, "#####0.000")
        sg22 = (MTextBox1.Text * 22 * d22) / 7000
        sg221 = Format(sg22, "#####0.000")
        Label42.Text = sg221
        dr211 = 1000 * sg22 / umfang4
        dr212 = Format(dr211, "#####0.")
        Label102.Text = dr212

        d23 = (MTextBox3.Text + 3 * ((MTextBox2.Text - MTextBox3.Text) / 20))
        Label23.Text = Format(d23, "#####0.000")
        sg23 = (MTextBox1.Text * 22 * d23) / 7000
        sg231 = Format(sg23, "#####0.000")
        Label43.Text = sg231
        dr211 = 1000 * sg23 / umfang4
        dr212 = Format(dr211, "#####0.")
        Label103.Text = dr212

        d24 = (MTextBox3.Text + 4 * ((MTextBox2.Text - MTextBox3.Text) / 20))
        Label24.Text = Format(d24, "#####0.000")
        sg24 = (MTextBox1.Text * 22 * d24) / 7000
        sg241 = Format(sg24, "#####0.000")
        Label44.Text = sg241
        dr211 = 1000 * sg24 / umfang4
        dr212 = Format(dr211, "#####0.")
        Label104.Text = dr212

        d25 = (MTextBox3.Text + 5 * ((MTextBox2.Text - MTextBox3.Text) / 20))
        Label25.Text = Format(d25, "#####0.000")
        sg25 = (MTextBox1.Text * 22 * d25) / 7000
        sg251 = Format(sg25, "#####0.000")
        Label45.Text = sg251
        dr211 = 1000 * sg25 / umfang4
        dr212 = Format(dr211, "#####0.")
        Label105.Text = dr212

        d26 = (MTextBox3.Text + 6 * ((MTextBox2.Text - MTextBox3.Text) / 20))
        Label26.Text = Format(d26, "#####0.000")
        sg26 = (MTextBox1.Text * 22 * d26) / 7000
        sg261 = Format(sg26, "#####0.000")
        Label46.Text = sg261
        dr211 = 1000 * sg26 / umfang4
        dr212 = Format(dr211, "#####0.")
        Label106.Text = dr212
        d27 = (MTextBox3.Text + 7 * ((MTextBox2.Text - MTextBox3.Text) / 20))
        Label27.Text = Format(d27, "#####0.000")
        sg27 = (MTextBox1.Text * 22 * d27) / 7000
        sg271 = Format(sg27, "#####0.000")
        Label47.Text = sg271
        dr211 = 1000 * sg27 / umfang4
        dr212 = Format(dr211, "#####0.")
        Label107.Text = dr212
        d28 = (MTextBox3.Text + 8 * ((MTextBox2.Text - MTextBox3.Text) / 20))
        Label28.Text = Format(d28, "#####0.000")
        sg28 = (MTextBox1.Text * 22 * d28) / 7000
        sg281 = Format(sg28, "#####0.000")
        Label48.Text = sg281
        dr211 = 1000 * sg28 / umfang4
        dr212 = Format(dr211, "#####0.")
        Label108.Text = dr212
        d29 = (MTextBox3.Text + 9 * ((MTextBox2.Text - MTextBox3.Text) / 20))
        Label29.Text = Format(d29, "#####0.000")
        sg29 = (MTextBox1.Text * 22 * d29) / 7000
        sg291 = Format(sg29, "#####0.000")
        Label49.Text = sg291
        dr211 = 1000 * sg29 / umfang4
        dr212 = Format(dr211, "#####0.")
        Label109.Text = dr212
        ' Row k = 10 is the midpoint (di+da)/2. With di=35 and da=75 it gives 55.
        d30 = (MTextBox3.Text + 10 * ((MTextBox2.Text - MTextBox3.Text) / 20))
        Label30.Text = Format(d30, "#####0.000")
        sg30 = (MTextBox1.Text * 22 * d30) / 7000
        sg301 = Format(sg30, "#####0.000")
        Label50.Text = sg301
        dr211 = 1000 * sg30 / umfang4
        dr212 = Format(dr211, "#####0.")
        Label110.Text = dr212
        d31 = (MTextBox3.Text + 11 * ((MTextBox2.Text - MTextBox3.Text) / 20))
        Label31.Text = Format(d31, "#####0.000")
        sg31 = (MTextBox1.Text * 22 * d31) / 7000
        sg311 = Format(sg31, "#####0.000")
        Label51.Text = sg311
        dr211 = 1000 * sg31 / umfang4
        dr212 = Format(dr211, "#####0.")
        Label111.Text = dr212
        d32 = (MTextBox3.Text + 12 * ((MTextBox2.Text - MTextBox3.Text) / 20))
        Label32.Text = Format(d32, "#####0.000")
        sg32 = (MTextBox1.Text * 22 * d32) / 7000
        sg321 = Format(sg32, "#####0.000")
        Label52.Text = sg321
        dr211 = 1000 * sg32 / umfang4
        dr212 = Format(dr211, "#####0.")
        Label112.Text = dr212
        d33 = (MTextBox3.Text + 13 * ((MTextBox2.Text - MTextBox3.Text) / 20))
        Label33.Text = Format(d33, "#####0.000")
        sg33 = (MTextBox1.Text * 22 * d33) / 7000
        sg331 = Format(sg33, "#####0.000")
        Label53.Text = sg331
        dr211 = 1000 * sg33 / umfang4
        dr212 = Format(dr211, "#####0.")
        Label113.Text = dr212
        d34 = (MTextBox3.Text + 14 * ((MTextBox2.Text - MTextBox3.Text) / 20))
        Label34.Text = Format(d34, "#####0.000")
        sg34 = (MTextBox1.Text * 22 * d34) / 7000
        sg341 = Format(sg34, "#####0.000")
        Label54.Text = sg341
        dr211 = 1000 * sg34 / umfang4
        dr212 = Format(dr211, "#####0.")
        Label114.Text = dr212
        d35 = (MTextBox3.Text + 15 * ((MTextBox2.Text - MTextBox3.Text) / 20))
        Label35.Text = Format(d35, "#####0.000")
        sg35 = (MTextBox1.Text * 22 * d35) / 7000
        sg351 = Format(sg35, "#####0.000")
        Label55.Text = sg351
        dr211 = 1000 * sg35 / umfang4
        dr212 = Format(dr211, "#####0.")
        Label115.Text = dr212
        d36 = (MTextBox3.Text + 16 * ((MTextBox2.Text - MTextBox3.Text) / 20))
        Label36.Text = Format(d36, "#####0.000")
        sg36 = (MTextBox1.Text * 22 * d36) / 7000
        sg361 = Format(sg36, "#####0.000")
        Label56.Text = sg361
        dr211 = 1000 * sg36 / umfang4
        dr212 = Format(dr211, "#####0.")
        Label116.Text = dr212
        d37 = (MTextBox3.Text + 17 * ((MTextBox2.Text - MTextBox3.Text) / 20))
        Label37.Text = Format(d37, "#####0.000")
        sg37 = (MTextBox1.Text * 22 * d37) / 7000
        sg371 = Format(sg37, "#####0.000")
        Label57.Text = sg371
        dr211 = 1000 * sg37 / umfang4
        dr212 = Format(dr211, "#####0.")
        Label117.Text = dr212
        d38 = (MTextBox3.Text + 18 * ((MTextBox2.Text - MTextBox3.Text) / 20))
        Label38.Text = Format(d38, "#####0.000")
        sg38 = (MTextBox1.Text * 22 * d38) / 7000
        sg381 = Format(sg38, "#####0.000")
        Label58.Text = sg381
        dr211 = 1000 * sg38 / umfang4
        dr212 = Format(dr211, "#####0.")
        Label118.Text = dr212
        ' The last row is da minus one step. With di=35 and da=75 it gives 73.
        d39 = (MTextBox3.Text + 19 * ((MTextBox2.Text - MTextBox3.Text) / 20))
        Label39.Text = Format(d39, "#####0.000")
        sg39 = (MTextBox1.Text * 22 * d39) / 7000
        sg391 = Format(sg39, "#####0.000")
        Label59.Text = sg391
        dr211 = 1000 * sg39 / umfang4
        dr212 = Format(dr211, "#####0.")
        Label119.Text = dr212
    End Sub

    ''' <summary>
    ''' Runs when the mask rejects a typed character. Every path shows the same message.
    ''' </summary>
    Private Sub MTBox2_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles MTBox2.MaskInputRejected
        ' Partial text that is no number counts as 0, so the message still shows.
        If IsNumeric(MTBox2.Text) Then spd1 = MTBox2.Text Else spd1 = 0
        ' MsgBox is modal, so in the positive branch the value stays visible only until the
        ' message is closed.
        If spd1 <= 0 Then
            MsgBox("Fehlerhafte Eingabe!, bitte Spindeldrehzahl neu eingeben!")
        Else
            Label65.Visible = True
            Label67.Visible = True
            Label67.Text = Format(spd1, "#####0.000")
            MsgBox("Fehlerhafte Eingabe!, bitte Spindeldrehzahl neu eingeben!")
        End If
        ' Hides the labels on both paths, including labels left visible by an earlier Button3 run.
        Label65.Visible = False
        Label67.Visible = False


    End Sub
    ''' <summary>
    ''' Scratch results for Button5's table rows.
    ''' </summary>
    Private dr211, dr212 As Double
    ''' <summary>
    ''' Same pattern as MTBox2, except Label68 gets the unformatted Double.
    ''' </summary>
    Private Sub MTBox1_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles MTBox1.MaskInputRejected
        If IsNumeric(MTBox1.Text) Then da1 = MTBox1.Text Else da1 = 0
        If da1 <= 0 Then
            MsgBox("Fehlerhafte Eingabe!, bitte Durchmesser neu eingeben!")
        Else
            Label66.Visible = True
            Label68.Visible = True
            Label68.Text = da1
            MsgBox("Fehlerhafte Eingabe!, bitte Durchmesser neu eingeben!")
        End If
        Label66.Visible = False
        Label68.Visible = False
    End Sub

    ''' <summary>
    ''' Same pattern for the MTBox3 diameter. In this handler, labels 80–82 are hidden only when the
    ''' value is positive, and they stay as they were otherwise.
    ''' </summary>
    Private Sub MTBox3_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles MTBox3.MaskInputRejected
        If IsNumeric(MTBox3.Text) Then rd1 = MTBox3.Text Else rd1 = 0
        If rd1 <= 0 Then
            MsgBox("Fehlerhafte Eingabe!, bitte Durchmesser neu eingeben!")
        Else
            Label80.Visible = False
            Label81.Visible = False
            Label82.Visible = False

            Label81.Text = Format(rd1, "#####0.000")
            MsgBox("Fehlerhafte Eingabe!, bitte Durchmesser neu eingeben!")
        End If
    End Sub

    ''' <summary>
    ''' Navigates to a new raddiagramm form, closing this one first as the other navigation buttons
    ''' do.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Close()
        Dim seite6 As New raddiagramm
        seite6.Show()
    End Sub

    ''' <summary>
    ''' Navigates to a new berechnungen form in the same way.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Me.Close()
        Dim seite As New berechnungen
        seite.Show()
    End Sub
End Class
