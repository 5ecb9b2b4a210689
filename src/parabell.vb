' Fits a parabola y = a·x² + b·x + c through three typed points, the first with height 0, then
' evaluates it at ten more x values and shows every result in labels. Button4_Click does all of
' this in one pass, using class fields as scratch storage. Button3 is enabled only after that
' pass, and it draws axes and Bézier curves at fixed pixel positions without using the computed
' values. The other handlers close this form and open another one.
Imports System.Drawing.Drawing2D


Public Class parabell

    Dim R, R1, a, b, c, a1, a2, b1, b2, c1, c2 As Double
    Dim xnull, ynull, xeins, yeins, xzwei, yzwei As Double
    ''' <summary>
    ''' These are the three support points of the fit. ynull1 is never assigned from input, so it
    ''' keeps the Double default of 0.
    ''' </summary>
    Dim xnull1, ynull1, xeins1, yeins1, xzwei1, yzwei1 As Double
    ''' <summary>
    ''' Each pair satisfies M = a + b·N, which turns the fit into two linear equations in a and b.
    ''' </summary>
    Dim M1, M2, N1, N2 As Double
    Dim x, y As Double
    ''' <summary>
    ''' These are the ten x positions where the fitted curve is evaluated; the y fields on the next
    ''' line receive the results.
    ''' </summary>
    Dim xacht, xneun, xzehn, xelf, xzwölf, xdreizehn, xvierzehn, xfünfzehn, xsechszehn, xsiebzehn As Double
    Dim yacht, yneun, yzehn, yelf, yzwölf, ydreizehn, yvierzehn, yfünfzehn, ysechszehn, ysiebzehn As Double
    Dim TestStr1 As String
    Dim GrafikFun As Graphics

    ''' <summary>
    ''' Each navigation handler closes this form before showing its target form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        Dim frmStart = New Form1()
        frmStart.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Me.Close()
        Dim frmInfo = New Form3()
        frmInfo.Show()
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        Me.Close()
        Dim kontakt = New webkontakt()
        kontakt.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Text becomes Double by implicit conversion under the current culture. The comma defaults
        ' such as "2,5" read as decimals only where comma is the decimal separator. An empty or
        ' non-numeric box shows a message instead.
        If Not Zahlen("Fehlerhafte Eingabe!", TextBox1, TextBox3, TextBox4, TextBox5, TextBox6, TextBox8, TextBox9, TextBox10,
                      TextBox11, TextBox12, TextBox13, TextBox14, TextBox15, TextBox16, TextBox17) Then Exit Sub
        xnull1 = TextBox1.Text
        ' ynull1 is always 0, so this comparison holds and the second y box is reset to 0.
        If ynull1 = "0" Then TextBox2.Text = "0"
        Label46.Text = Format(ynull1, "####0.00000")
        xeins1 = TextBox3.Text
        yeins1 = TextBox4.Text
        xzwei1 = TextBox5.Text
        yzwei1 = TextBox6.Text
        Label45.Text = xnull1
        Label46.Text = ynull1
        Label47.Text = xeins1
        Label48.Text = yeins1
        Label49.Text = xzwei1
        Label50.Text = yzwei1

        ' With y0 = 0, y1 = a(x1²−x0²) + b(x1−x0), and dividing by x1²−x0² gives M1 = a + b·N1. If
        ' x1 equals ±x0, the Double division gives Infinity or NaN instead of an exception.
        M1 = yeins1 / (xeins1 * xeins1 - xnull1 * xnull1)
        N1 = (xeins1 - xnull1) / (xeins1 * xeins1 - xnull1 * xnull1)
        M2 = yzwei1 / (xzwei1 * xzwei1 - xnull1 * xnull1)
        N2 = (xzwei1 - xnull1) / (xzwei1 * xzwei1 - xnull1 * xnull1)
        ' Subtracting the two equations removes a. For example, points (0,0), (1,1) and (2,4) give
        ' M1 = 1, N1 = 1, M2 = 1 and N2 = 0.5, so b = 0, a = 1 and c = 0, which is y = x². If x1
        ' equals x2, N2 − N1 is zero.
        b = (M2 - M1) / (N2 - N1)
        a = M2 - b * N2
        ' c makes the curve meet point zero, whose height ynull1 stays 0.
        c = ynull1 - a * xnull1 * xnull1 - b * xnull1
        Label31.Text = Format(a, "####0.00000")
        Label32.Text = Format(b, "####0.00000")
        Label33.Text = Format(c, "####0.00000")
        Label36.Text = Label31.Text
        Label40.Text = Label32.Text
        Label44.Text = Label33.Text

        Label53.Text = Format(M1, "####0.00000")
        Label54.Text = Format(N1, "####0.00000")

        xacht = TextBox8.Text
        xneun = TextBox9.Text
        xzehn = TextBox10.Text
        xelf = TextBox11.Text
        xzwölf = TextBox12.Text
        xdreizehn = TextBox13.Text
        xvierzehn = TextBox14.Text
        xfünfzehn = TextBox15.Text
        xsechszehn = TextBox16.Text
        xsiebzehn = TextBox17.Text

        ' Each sample y is the polynomial evaluated directly with the shared a, b and c.
        yacht = a * xacht * xacht + b * xacht + c
        yneun = a * xneun * xneun + b * xneun + c
        yzehn = a * xzehn * xzehn + b * xzehn + c
        yelf = a * xelf * xelf + b * xelf + c
        yzwölf = a * xzwölf * xzwölf + b * xzwölf + c
        ydreizehn = a * xdreizehn * xdreizehn + b * xdreizehn + c
        yvierzehn = a * xvierzehn * xvierzehn + b * xvierzehn + c
        yfünfzehn = a * xfünfzehn * xfünfzehn + b * xfünfzehn + c
        ysechszehn = a * xsechszehn * xsechszehn + b * xsechszehn + c
        ysiebzehn = a * xsiebzehn * xsiebzehn + b * xsiebzehn + c

        Label62.Text = Format(yacht, "####0.00000")
        Label63.Text = Format(yneun, "####0.00000")
        Label64.Text = Format(yzehn, "####0.00000")
        Label65.Text = Format(yelf, "####0.00000")
        Label66.Text = Format(yzwölf, "####0.00000")
        Label67.Text = Format(ydreizehn, "####0.00000")
        Label68.Text = Format(yvierzehn, "####0.00000")
        Label69.Text = Format(yfünfzehn, "####0.00000")
        Label70.Text = Format(ysechszehn, "####0.00000")
        Label71.Text = Format(ysiebzehn, "####0.00000")

        ' Drawing becomes available only after at least one computation.
        Button3.Enabled = True

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
        Dim frmCnc = New cnc_prinzip()
        frmCnc.Show()

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Close()
        Dim frmEsmdb = New esmdb400()
        frmEsmdb.Show()

    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'Grafik wiedergabe, VB
        GrafikFun = Me.CreateGraphics()
        Dim Stiftschwarz As New Pen(Color.Black)    'schwarzen Stift anlegen

        ' Output from CreateGraphics is not retained, so a repaint of the form erases it. The axes
        ' meet at pixel (700, 700).
        GrafikFun.DrawLine(Stiftschwarz, 700, 100, 700, 700)  'Linie y-Achse
        GrafikFun.DrawLine(Stiftschwarz, 700, 700, 1000, 700)  'Linie x-Achse
        ' hier zwischen Bezier-Kurve zeichnen 
        GrafikFun.Dispose()
        ' A new Graphics is needed because the previous one has just been disposed.
        GrafikFun = Me.CreateGraphics()
        Dim stiftPink As New Pen(Color.DeepPink)
        Dim stiftHimmel As New Pen(Color.DeepSkyBlue)
        ' Both curves share the end points (750,150) and (950,620) and differ only in their
        ' control points.
        GrafikFun.DrawBezier(stiftHimmel, 750, 150, 800, 240, 880, 600, 950, 620)
        GrafikFun.DrawBezier(stiftPink, 750, 150, 760, 240, 800, 600, 950, 620)
        Dim stiftgreen As New Pen(Color.DarkSeaGreen)
        GrafikFun.DrawBezier(stiftgreen, 950, 670, 800, 660, 760, 290, 750, 200)
        GrafikFun.Dispose()
        ' Each pen holds a GDI resource, so each is released explicitly.
        Stiftschwarz.Dispose()
        stiftPink.Dispose()
        stiftHimmel.Dispose()
        stiftgreen.Dispose()

    End Sub
End Class
