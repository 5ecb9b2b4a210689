''' <summary>
''' Button1 closes this page and opens a fresh start page; Button3 only closes it, ending the
''' program if no other window is visible.
''' </summary>
Public Class raddiagramm

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        Dim neu As New Form1
        neu.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
