''' <summary>
''' Click handlers that move between screens: every handler closes this form first, and all but
''' Button3 then create and show a fresh instance of another form, so no state carries over between
''' screens.
''' </summary>
Public Class futterdrucker_1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
        Dim f = New Form1
        f.Show()
    End Sub

    ''' <summary>
    ''' Only handler that opens no follow-up form.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
        Dim f = New futter
        f.Show()
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Me.Close()
        Dim f = New futterdrucker
        f.Show()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Me.Close()
        Dim f = New futterwerkstoff
        f.Show()
    End Sub

    ''' <summary>
    ''' Same target as Label1_Click.
    ''' </summary>
    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        Me.Close()
        Dim f = New futterdrucker
        f.Show()
    End Sub
End Class
