''' <summary>
''' Checks the pages' navigation clicks against the table from Wege, where each row names a page
''' type, a control found by name inside it (Single demands exactly one match), the page that must
''' then be visible (Nothing checks no target) and whether the clicked page must end up disposed.
''' The weg helper always records True; only rondendurchmesser's Button5 is added as staying open.
''' Every listed page, NeueSeiten included, gets Button1 to Form1 and, except parabell and
''' rollendrehzahl, a Button3 that only closes. Each row starts from a freshly shown page, and
''' AlleSchliessen disposes all forms before the next.
''' </summary>
Public Class NavigationTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        AlleSchliessen()
    End Sub

    Private Shared ReadOnly NeueSeiten As Type() = {
        GetType(cronik2), GetType(futter), GetType(stahlblechring), GetType(futterwerkstoff), GetType(walzenlauf),
        GetType(cnc_umformung), GetType(drueckkurven1), GetType(Textanzeige), GetType(cnc_prinzip), GetType(esmdb400),
        GetType(Form3), GetType(webkontakt), GetType(Form6), GetType(raddiagramm), GetType(berechnungen), GetType(ronde)}

    ''' <summary>Page, control, page it opens (Nothing: none), and whether the page closes.</summary>
    Private Shared Function Wege() As List(Of Tuple(Of Type, String, Type, Boolean))
        Dim liste As New List(Of Tuple(Of Type, String, Type, Boolean))
        Dim weg = Sub(seite As Type, control As String, ziel As Type) liste.Add(Tuple.Create(seite, control, ziel, True))
        weg(GetType(cronik1), "Button14", GetType(cronik2))
        For Each seite In {GetType(endbearbeiten), GetType(nachzug), GetType(vorzug)}
            weg(seite, "Button2", GetType(futter))
            weg(seite, "Button13", GetType(stahlblechring))
        Next
        weg(GetType(endbearbeiten), "Label1", GetType(stahlblechring))
        weg(GetType(futterdrucker), "Button2", GetType(futter))
        weg(GetType(futterdrucker), "Button13", GetType(futterwerkstoff))
        weg(GetType(futterdrucker), "Label1", GetType(futterdrucker_1))
        weg(GetType(futterdrucker), "Label2", GetType(futterdrucker_1))
        weg(GetType(futterdrucker_1), "Button2", GetType(futter))
        weg(GetType(futterdrucker_1), "Button13", GetType(futterwerkstoff))
        weg(GetType(futterdrucker_1), "Label1", GetType(futterdrucker))
        weg(GetType(futterdrucker_1), "Label2", GetType(futterdrucker))
        weg(GetType(futterwerkstoff_1), "Button2", GetType(futterdrucker))
        weg(GetType(futterwerkstoff_1), "Button13", GetType(futter))
        weg(GetType(futterwerkstoff_1), "Label1", GetType(futterwerkstoff))
        weg(GetType(futterwerkstoff_1), "Label31", GetType(futterwerkstoff))
        weg(GetType(numerisch), "Button4", GetType(cnc_umformung))
        weg(GetType(numerisch), "Button11", GetType(drueckkurven1))
        weg(GetType(numerisch), "Button13", GetType(walzenlauf))
        weg(GetType(numerisch), "Label2", GetType(Textanzeige))
        weg(GetType(panzerholz), "Button2", GetType(futterwerkstoff))
        weg(GetType(panzerholz), "Button13", GetType(futter))
        weg(GetType(parabell), "Button2", Nothing)
        weg(GetType(parabell), "Button5", GetType(cnc_prinzip))
        weg(GetType(parabell), "Button6", GetType(esmdb400))
        weg(GetType(parabell), "Button15", GetType(Form3))
        weg(GetType(parabell), "Label9", GetType(webkontakt))
        weg(GetType(rollendrehzahl), "Button2", GetType(Form6))
        weg(GetType(rollendrehzahl), "Button6", GetType(raddiagramm))
        weg(GetType(rollendrehzahl), "Button13", GetType(berechnungen))
        weg(GetType(rondendurchmesser), "Button4", GetType(ronde))
        weg(GetType(rondendurchmesser), "Button13", GetType(stahlblechring))
        liste.Add(Tuple.Create(GetType(rondendurchmesser), "Button5", GetType(berechnungen), False))
        For Each seite In {GetType(cronik1), GetType(endbearbeiten), GetType(futterdrucker), GetType(futterdrucker_1), GetType(futterwerkstoff_1),
                           GetType(nachzug), GetType(numerisch), GetType(panzerholz), GetType(parabell), GetType(rollendrehzahl),
                           GetType(rondendurchmesser), GetType(vorzug)}.Concat(NeueSeiten)
            weg(seite, "Button1", GetType(Form1))
            If seite IsNot GetType(parabell) AndAlso seite IsNot GetType(rollendrehzahl) Then weg(seite, "Button3", Nothing)
        Next
        Return liste
    End Function

    <Fact>
    Public Sub JederWegOeffnetSeineSeite()
        For Each w In Wege()
            Dim seite = Zeigen(w.Item1)
            Klick(seite.Controls.Find(w.Item2, True).Single())
            Dim name = w.Item1.Name & "." & w.Item2
            If w.Item3 IsNot Nothing Then Assert.True(Sichtbar(w.Item3), name)
            Assert.Equal(w.Item4, seite.IsDisposed)
            AlleSchliessen()
        Next
    End Sub
End Class
