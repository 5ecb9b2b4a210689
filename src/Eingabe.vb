''' <summary>
''' Checks the boxes of a calculation page before their text is converted to numbers.
''' </summary>
Module Eingabe

    ''' <summary>
    ''' True when every box holds a number in the current culture. Otherwise shows the message and
    ''' returns False, so the handler can stop before a conversion throws.
    ''' </summary>
    Function Zahlen(ByVal meldung As String, ByVal ParamArray boxen As Control()) As Boolean
        For Each box In boxen
            If Not IsNumeric(box.Text) Then
                MsgBox(meldung)
                Return False
            End If
        Next
        Return True
    End Function
End Module
