''' <summary>
''' Acts as a navigation screen: each wired button or label click closes this form. Every handler
''' except Button3, which only closes it, then creates a fresh instance of another form (Form1,
''' futter, futterwerkstoff or futterdrucker) and shows it. No data passes between the forms, so
''' each target starts from its own defaults. Label1 and Label31 both lead to futterwerkstoff.
''' </summary>
Public Class futterwerkstoff_1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        Dim neu As New Form1
        neu.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Me.Close()
        Dim neu As New futter
        neu.Show()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Me.Close()
        Dim neu As New futterwerkstoff
        neu.Show()
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        Dim neu As New futterdrucker
        neu.Show()
    End Sub

    Private Sub Label32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
        Dim neu As New futterwerkstoff
        neu.Show()
    End Sub

    Private Sub Label31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label31.Click
        Me.Close()
        Dim neu As New futterwerkstoff
        neu.Show()
    End Sub
End Class
