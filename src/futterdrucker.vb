''' <summary>
''' Form that serves only as a navigation hub: each click handler closes it and, except for Button3,
''' opens a fresh instance of another form. The forms share no state, since nothing is passed to the
''' new form.
''' </summary>
Public Class futterdrucker

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing first does not stop the handler, so the next lines still create and show the new
        ' form.
        Me.Close()
        Dim neu As New Form1
        neu.Show()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Only handler that opens no other form.
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        Dim neu As New futter
        neu.Show()
    End Sub


    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Me.Close()
        Dim neu As New futterwerkstoff
        neu.Show()
    End Sub


    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Me.Close()
        Dim neu As New futterdrucker_1
        neu.Show()

    End Sub


    ''' <summary>
    ''' Does the same as Label2, so clicking either label leads to futterdrucker_1.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Me.Close()
        Dim neu As New futterdrucker_1
        neu.Show()

    End Sub

End Class
