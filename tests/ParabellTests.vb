''' <summary>The parabola through three points and its drawing, from the page's default points.</summary>
Public Class ParabellTests
    Implements IDisposable

    Private ReadOnly seite As parabell = Zeigen(Of parabell)()

    Public Sub Dispose() Implements IDisposable.Dispose
        AlleSchliessen()
    End Sub

    <Fact>
    Public Sub ParabelDurchDreiPunkte()
        Klick(seite.Button4)
        Assert.Equal({"0,56667", "0,18333", "0,00000"}, {seite.Label31.Text, seite.Label32.Text, seite.Label33.Text})
        Assert.Equal("0,75000", seite.Label62.Text)
        Assert.Equal("4,00000", seite.Label63.Text)
        Assert.Equal("15,08333", seite.Label64.Text)

        ' y = x² + x - 2 through (1; 0), (2; 4) and (3; 10); point zero keeps its x for the next run.
        seite.TextBox1.Text = "1"
        seite.TextBox3.Text = "2"
        seite.TextBox4.Text = "4"
        seite.TextBox5.Text = "3"
        seite.TextBox6.Text = "10"
        Klick(seite.Button4)
        Klick(seite.Button4)
        Assert.Equal("1", seite.TextBox1.Text)
        Assert.Equal({"1,00000", "1,00000", "-2,00000"}, {seite.Label31.Text, seite.Label32.Text, seite.Label33.Text})
        Assert.Equal({"6,75000", "28,00000"}, {seite.Label63.Text, seite.Label64.Text})

        seite.TextBox4.Text = ""
        Assert.Equal("Fehlerhafte Eingabe!", Meldung(Sub() Klick(seite.Button4)))
        Assert.Equal("-2,00000", seite.Label33.Text)
    End Sub

    ''' <summary>The colour on screen at a point of the page, where the drawing's y axis runs.</summary>
    Private Function AufDerAchse() As Color
        Using bild As New Bitmap(1, 1)
            Using g = Graphics.FromImage(bild)
                g.CopyFromScreen(seite.PointToScreen(New Point(700, 400)), Point.Empty, New Size(1, 1))
            End Using
            Return bild.GetPixel(0, 0)
        End Using
    End Function

    <Fact>
    Public Sub ZeichnungErstNachDerBerechnung()
        Klick(seite.Button3)
        Assert.NotEqual(Color.Black.ToArgb(), AufDerAchse().ToArgb())
        Klick(seite.Button4)
        Klick(seite.Button3)
        Assert.Equal(Color.Black.ToArgb(), AufDerAchse().ToArgb())
    End Sub
End Class
