''' <summary>
''' Navigation form: every button closes it, and all but Button3 then open a new instance of another
''' form, so each visit starts on a fresh page.
''' </summary>
Public Class vorzug

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing does not end this handler, so the lines below still create and show the next
        ' form.
        Me.Close()
        Dim Startseite As New Form1()
        Startseite.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        Dim futterSeite As New futter()
        futterSeite.Show()
    End Sub

    Private Sub Button13_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button13.Click
        Me.Close()
        Dim stahlblechring1 As New stahlblechring()
        stahlblechring1.Show()
    End Sub
End Class
