''' <summary>
''' Navigation window: Button1 and Button14 close it and open a new Form1 or cronik2, while Button3
''' only closes it.
''' </summary>
Public Class cronik1
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Close does not exit this handler, so the lines below still run.
        Me.Close()
        Dim neu1 As New Form1
        neu1.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Me.Close()
        Dim neu As New cronik2
        neu.Show()
    End Sub
End Class
