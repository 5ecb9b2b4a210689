''' <summary>
''' Navigation window whose handlers each close this form, then, except for Button3, open a fresh
''' instance of another form. No state is kept between clicks, and each target form is created anew
''' on every click.
''' </summary>
Public Class endbearbeiten

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
        Dim newform As New Form1
        newform.Show()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
        Dim newform As New futter
        newform.Show()
    End Sub

    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        Me.Close()
        Dim newform As New stahlblechring
        newform.Show()
    End Sub

    ''' <summary>
    ''' Clicking the label opens the same stahlblechring form as Button13.
    ''' </summary>
    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click
        Me.Close()
        Dim newform As New stahlblechring
        newform.Show()
    End Sub
End Class
