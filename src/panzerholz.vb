''' <summary>
''' Navigation form: three buttons each close it and show a freshly created instance of Form1,
''' futter or futterwerkstoff, while Button3 only closes it.
''' </summary>
Public Class panzerholz

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Each click builds a new instance of the target form, so no earlier state of that form is
        ' reused.
        Close()
        Dim Myform As New Form1
        Myform.Show()
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Close()
    End Sub


    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        Me.Close()
        Dim futterform As New futter
        futterform.Show()
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
        Dim futterwerkstoff As New futterwerkstoff
        futterwerkstoff.Show()
    End Sub
End Class
