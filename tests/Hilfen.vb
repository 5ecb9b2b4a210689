<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shows pages and clicks their controls as a user would. Under Mono, PerformClick does nothing on a
''' form that is not shown, so every page is shown first.
''' </summary>
Module Hilfen

    Function Zeigen(Of T As {Form, New})() As T
        Return Zeigen(GetType(T))
    End Function

    Function Zeigen(ByVal typ As Type) As Form
        Dim f As Form = Activator.CreateInstance(typ)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Clicks a button with PerformClick, and any other control through its Click event.</summary>
    Sub Klick(ByVal c As Control)
        If TypeOf c Is Button Then
            DirectCast(c, Button).PerformClick()
        Else
            GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {EventArgs.Empty})
        End If
        Application.DoEvents()
    End Sub

    ''' <summary>Types the characters into a box, one keystroke each, from its first position.</summary>
    Sub Tippen(ByVal box As MaskedTextBox, ByVal zeichen As String)
        Dim taste = GetType(MaskedTextBox).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic)
        For Each z In zeichen
            taste.Invoke(box, New Object() {New KeyPressEventArgs(z)})
        Next
    End Sub

    Function Sichtbar(ByVal typ As Type) As Boolean
        Return Application.OpenForms.Cast(Of Form).Any(Function(f) f.GetType() Is typ AndAlso f.Visible)
    End Function

    Sub AlleSchliessen()
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs a step that shows a message box, closes the box, and returns its text (Nothing when no
    ''' box came up).
    ''' </summary>
    Function Meldung(ByVal schritt As Action) As String
        Dim text As String = Nothing
        Dim uhr As New Timer With {.Interval = 100}
        AddHandler uhr.Tick,
            Sub()
                For Each f In Application.OpenForms.Cast(Of Form).ToList()
                    If f.GetType().Name = "MessageBoxForm" Then
                        text = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)
                        uhr.Stop()
                        f.Close()
                    End If
                Next
            End Sub
        uhr.Start()
        Try
            schritt()
        Finally
            uhr.Dispose()
        End Try
        Return text
    End Function
End Module
