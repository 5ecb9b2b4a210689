''' <summary>
''' Checks that each numbered button on a freshly shown Form1 leads to the form type at the same
''' list position, calling AlleSchliessen after every round and again on disposal.
''' </summary>
Public Class StartseiteTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        AlleSchliessen()
    End Sub

    <Fact>
    Public Sub JederKnopfOeffnetSeineSeite()
        ' Order matters: index i is paired with Button(i+1), so index 0 checks Button1 against
        ' cronik1 and index 9 checks Button10 against vorzug.
        Dim ziele = New Type() {GetType(cronik1), GetType(endbearbeiten), GetType(futterwerkstoff_1), GetType(nachzug), GetType(numerisch),
                                GetType(panzerholz), GetType(parabell), GetType(rollendrehzahl), GetType(rondendurchmesser), GetType(vorzug)}
        For i = 0 To ziele.Length - 1
            Dim start = Zeigen(Of Form1)()
            Klick(start.Controls("Button" & (i + 1)))
            ' Passing the type name as the message identifies which button failed.
            Assert.True(Sichtbar(ziele(i)), ziele(i).Name)
            Assert.False(start.Visible)
            AlleSchliessen()
        Next
    End Sub
End Class
