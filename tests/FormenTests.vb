''' <summary>
''' Finds every Form subclass in the program's assembly, expects exactly 29, and checks that each
''' can be built without arguments and shown visibly; Dispose closes whatever stays open.
''' </summary>
Public Class FormenTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        AlleSchliessen()
    End Sub

    <Fact>
    Public Sub JedeSeiteWirdGebautUndGezeigt()
        Dim seiten = GetType(Form1).Assembly.GetTypes().Where(Function(t) t.IsSubclassOf(GetType(Form))).ToList()
        Assert.Equal(29, seiten.Count)
        For Each t In seiten
            Dim seite = Zeigen(t)
            Assert.True(seite.Visible, t.Name)
            seite.Dispose()
        Next
    End Sub
End Class
